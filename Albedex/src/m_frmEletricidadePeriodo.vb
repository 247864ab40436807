''' <summary>
''' Years of electricity generation and the engine efficiency (Rend, typed as a percentage).
''' </summary>
Public Class m_frmEletricidadePeriodo

    ''' <summary>
    ''' Val reads the years, so text that is not a number gives 0. The "0" prefix turns an empty
    ''' efficiency box into 0, and a typed 32 is stored as Rend 0.32.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ano_inicial = Val(TextBox1.Text)
        ano_final = Val(TextBox2.Text)
        Rend = CDbl("0" & TextBox3.Text) / 100
        ' This uses the green that the index uses for finished steps.
        m_frm_EstimaUsoEnergetico.lblEletricidadePeriodo.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' OK and Cancel both end here and bring the same energy-use menu instance back into view.
    ''' </summary>
    Private Sub m_frmEletricidadePeriodo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        m_frm_EstimaUsoEnergetico.Visible = True
    End Sub
End Class
