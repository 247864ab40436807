''' <summary>
''' Methane values of the decay calculation: k, L0 and the methane fraction. OK runs the
''' calculation for the method the waste-data screen chose and shows the flow chart.
''' </summary>
Public Class frmValoresMetano

    Private Sub frmValoresMetano_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox3.Text = Fracao_Metano
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If MetodoCalculoAterro = 0 Then
            MsgBox("Informe antes os dados de resíduos", MsgBoxStyle.Information, "Biogás")
            Exit Sub
        End If
        Cons_Media_Deposicao_RS_Anual = CDbl(TextBox1.Text)
        Potencial_Geracao_Met = CDbl(TextBox2.Text)
        Fracao_Metano = CInt(TextBox3.Text)
        Chama_expoema()
        Select Case MetodoCalculoAterro
            Case 1
                Matriz_Fluxo_Aterro = Matriz_Fluxo_Anual
                Carrega_Matriz_Final1()
            Case 2
                Carrega_Matriz_Final2()
            Case 3
                Carrega_Matriz_Final()
        End Select
        If MetodoCalculoAterro = 3 Then
            Usa_Populacao = 0
        Else
            Usa_Populacao = 1
        End If
        ' The collected flow is the generated flow times the collection efficiency of frmBaseline.
        ReDim Matriz_Vazao_75(Interv_Producao)
        For i As Integer = 0 To Interv_Producao
            Matriz_Vazao_75(i) = Matriz_Final(i) * Tx_Coleta_biogas
        Next
        Dim frm As New frmCalcularVazaoAterro
        frm.Show()
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        m_frm_Grafico.Visible = True
        Me.Close()
    End Sub
End Class
