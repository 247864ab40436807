''' <summary>
''' Shown after "save and name": the saved project's name and code.
''' </summary>
Public Class m_frm_NomeProjeto

    Private Sub m_frm_NomeProjeto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblNome.Text = "Nome: " & Nome_ETE
        lblCodigo.Text = "Código: " & Num_Cod_Projeto
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub m_frm_NomeProjeto_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CurrentForm = New frmPrincipal
        CurrentForm.Show()
    End Sub
End Class
