''' <summary>
''' Known daily waste flow (t/dia) and its yearly growth (%), from which the waste-data screen
''' builds its table. Cancel leaves FluxoDiarioRDS at 0, so that screen falls back to the
''' population method.
''' </summary>
Public Class frmFluxo

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        FluxoDiarioRDS = CDbl("0" & TextBox1.Text)
        Taxa_crescimento_fluxo = CDbl("0" & TextBox2.Text) / 100
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        FluxoDiarioRDS = 0
        Me.Close()
    End Sub
End Class
