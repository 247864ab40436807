''' <summary>
''' Carbon credit period and price. The period must lie within the years of the calculation,
''' from Ano_Inicial_Deposicao to Ano_Final_p_Calculo, since the credits read Matriz_Vazao_75.
''' </summary>
Public Class m_frmCredito

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim ano As Integer = Val(TextBox1.Text)
        Dim periodo As Integer = Val(TextBox2.Text)
        If ano < Ano_Inicial_Deposicao Or ano + periodo > Ano_Final_p_Calculo Then
            MsgBox("O período de créditos deve estar entre " & Ano_Inicial_Deposicao & " e " & Ano_Final_p_Calculo, MsgBoxStyle.Information, "Biogás")
            Exit Sub
        End If
        ano_credito = ano
        periodo_de_creditos = periodo
        Valor_Credito_Carbono = CDbl("0" & TextBox3.Text)
        intervalo = periodo_de_creditos + 1
        inicio_matriz_credito = ano_credito - Ano_Inicial_Deposicao + 1
        ano_credito_carbono_final = ano_credito + periodo_de_creditos
        indice_G = 1
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub m_frmCredito_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim frm As New m_frmIndice
        frm.Show()
    End Sub
End Class
