''' <summary>
''' The unit's externa needs of electricity (kW) and heat (m³ CH4/mês), which the gas screen reads.
''' </summary>
Public Class frmUsoExterno

    Private Sub frmUsoExterno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the current shared values, so reopening this form edits them rather than starting
        ' from blank.
        TextBox1.Text = Necessidade_Ext_Ele
        TextBox2.Text = Necessidade_Ext_Calor
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The "0" prefix makes a blank box 0, and "150" becomes "0150", which is 150.
        Necessidade_Ext_Ele = CDbl("0" & TextBox1.Text)
        Necessidade_Ext_Calor = CDbl("0" & TextBox2.Text)
        ' Marks the same label that the comment and internal-needs screens mark.
        m_frm_Aterro.lblGerenciamento.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmUsoExterno_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The parent is shown again on any close.
        m_frm_Aterro.Visible = True
    End Sub
End Class
