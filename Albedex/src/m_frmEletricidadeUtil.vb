''' <summary>
''' Use of the electricity that the gas left for it (conversao, from m_frmGas) yields at the
''' engine efficiency: internal and external needs and a sale, refused when more than available.
''' </summary>
Public Class m_frmEletricidadeUtil

    ''' <summary>
    ''' The available figure is conversao times Rend, so conversao 1000 with Rend 0.32 shows 320,00.
    ''' btnCalcular checks the ticked uses against this same product.
    ''' </summary>
    Private Sub m_frmEletricidadeUtil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblInterna.Text = FormatNumber(Necessidade_Int_Ele, 0)
        lblExterna.Text = FormatNumber(Necessidade_Ext_Ele, 0)
        lblDisponivel.Text = FormatNumber(conversao * Rend, 2)
    End Sub

    ''' <summary>
    ''' Each ticked box adds its amount and each unticked one adds 0. For example, needs of 200 and
    ''' 150 with no sale total 350, which is more than 320 available. That case shows the message
    ''' and leaves before lblUsada or btnOK change.
    ''' </summary>
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        If CheckBox1.Checked Then Bio_ele_int = Necessidade_Int_Ele Else Bio_ele_int = 0
        If CheckBox2.Checked Then Bio_ele_ext = Necessidade_Ext_Ele Else Bio_ele_ext = 0
        If CheckBox3.Checked Then Bio_ele_venda = CDbl("0" & TextBox1.Text) Else Bio_ele_venda = 0
        eletricidade_usada = Bio_ele_int + Bio_ele_ext + Bio_ele_venda
        If eletricidade_usada > conversao * Rend Then
            MsgBox("Quantidade utilizada maior que disponível", vbInformation, "Biogás")
            Exit Sub
        End If
        lblUsada.Text = "Eletricidade utilizada (kW) " & FormatNumber(eletricidade_usada, 2)
        ' btnOK stays disabled until a calculation fits within the available electricity, so
        ' indice_E cannot be set before then.
        btnOK.Enabled = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' This marks the step done on the shared menu form and in indice_E, which the index later
        ' reads.
        m_frm_EstimaUsoEnergetico.lblEletricidadeUtil.BackColor = Color.FromArgb(142, 199, 32)
        indice_E = 1
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' OK and Cancel both return to the shared energy-use menu.
    ''' </summary>
    Private Sub m_frmEletricidadeUtil_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        m_frm_EstimaUsoEnergetico.Visible = True
    End Sub
End Class
