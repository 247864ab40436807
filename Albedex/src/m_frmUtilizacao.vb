''' <summary>
''' Final use of the gas: monthly consumption and price.
''' </summary>
Public Class m_frmUtilizacao

    ''' <summary>
    ''' The "0" prefix makes empty boxes read as 0. indice_F is the same flag that m_frmEletricidade
    ''' sets, so saving either form marks step F done.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Utilizacao_Consumo_GAS = CDbl("0" & TextBox1.Text)
        Utilizacao_Preco_Gas = CDbl("0" & TextBox2.Text)
        indice_F = 1
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both OK and Cancel close the form, and either one opens a new index.
    ''' </summary>
    Private Sub m_frmUtilizacao_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim Form As New m_frmIndice
        Form.Show()
    End Sub
End Class
