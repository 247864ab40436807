''' <summary>
''' Asked before the flow screen: the share of biogas collected and the share already flared in
''' the baseline, both typed as percentages and kept as fractions.
''' </summary>
Public Class frmBaseline

    Private Sub frmBaseline_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Tx_Coleta_biogas * 100
        TextBox2.Text = Baseline_queima * 100
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Tx_Coleta_biogas = CDbl("0" & TextBox1.Text) / 100
        Baseline_queima = CDbl("0" & TextBox2.Text) / 100
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class
