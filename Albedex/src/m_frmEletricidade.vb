''' <summary>
''' Final use of the electricity: monthly consumption, price and the gas its generation takes.
''' </summary>
Public Class m_frmEletricidade

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Utilizacao_Consumo_ELE = CDbl("0" & TextBox1.Text)
        Utilizacao_Preco_ELE = CDbl("0" & TextBox2.Text)
        Utilizacao_Consumo_ELE_Gas = CDbl("0" & TextBox3.Text)
        indice_F = 1
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub m_frmEletricidade_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim Form As New m_frmIndice
        Form.Show()
    End Sub
End Class
