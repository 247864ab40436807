''' <summary>
''' Location of the landfill or treatment plant. OK inserts the project row (Carrega_BD_Projeto)
''' and takes its code (Carrega_Ler_MAX_COD_ID), which unlocks the other sections of the menu.
''' </summary>
Public Class frmLocalizacaoAterro

    Private Sub frmLocalizacaoAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stores this instance in the shared frm_LocalizacaoAterro, so code outside the form can
        ' reach it.
        frm_LocalizacaoAterro = Me
        ' A Projeto of 1 gives the landfill caption and 2 the effluent-plant caption; any other
        ' value keeps the designer caption.
        If Projeto = 1 Then
            Me.Text = "Características do Aterro Sanitário - Localização"
        ElseIf Projeto = 2 Then
            Me.Text = "Características da Estação de Tratamento de Efluentes - Localização"
        End If
    End Sub

    Private Sub btnProcurar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcurar1.Click
        Procura_Foto(TextBox1, PictureBox1)
        ' Only the file name, without its folder, is kept in imagem1, while the text box keeps the
        ' full path.
        imagem1 = IO.Path.GetFileName(TextBox1.Text)
    End Sub

    Private Sub btnProcurar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcurar2.Click
        Procura_Foto(TextBox2, PictureBox2)
        imagem2 = IO.Path.GetFileName(TextBox2.Text)
    End Sub

    Private Sub Procura_Foto(ByVal caminho As TextBox, ByVal foto As PictureBox)
        OpenFileDialog1.Filter = "JPEGs|*.jpg|Bitmaps|*.bmp"
        ' Cancelling the dialog leaves both the picture and the path text as they were.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            foto.Image = Image.FromFile(OpenFileDialog1.FileName)
            caminho.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The name is the only required field; every other box may be left blank.
        If txtNome.Text = "" Then
            MsgBox("Preencha o nome", MsgBoxStyle.Information, "Biogás")
            txtNome.Focus()
            Exit Sub
        End If
        Nome_ETE = txtNome.Text
        End_ETE = txtEndereco.Text
        Cid_ETE = txtCidade.Text
        Est_ETE = txtEstado.Text
        Bairro_Aterro = txtBairro.Text
        ' The "0" prefix turns an empty box into 0 for CDbl, and "12.5" becomes "012.5", which is
        ' 12.5.
        Area_Aterro = CDbl("0" & txtArea.Text)
        Industria_Aterro = txtIndustria.Text
        Gasoduto_Aterro = txtGasoduto.Text
        Consultor = txtConsultor.Text
        Emp_Consultor = txtEmpConsultor.Text
        ' On failure the form stays open, and no code is read and no step is marked done.
        If Not Carrega_BD_Projeto() Then Exit Sub
        ' Read only after the insert succeeded, so the highest code is that of the new project.
        Carrega_Ler_MAX_COD_ID()
        m_frm_Aterro.lblLocalizacao.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmLocalizacaoAterro_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        m_frm_Aterro.Visible = True
    End Sub
End Class
