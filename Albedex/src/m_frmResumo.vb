''' <summary>
''' Summary of the study. Each time it is shown it works out the phase figures and resumo1 to
''' resumo21 (in the order of the Resumo columns that Grava_Resumo writes) and lists them. Its
''' labels open the five charts of frmGrafico_Por_Fase.
''' </summary>
Public Class m_frmResumo

    ''' <summary>
    ''' VisibleChanged also fires when this form hides itself in Mostra_Grafico and Button1_Click.
    ''' The early exit keeps those hides from recalculating and refilling the list.
    ''' </summary>
    Private Sub m_frmResumo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' The phase figures are copies of cost totals from the earlier steps. They are read at
        ' every showing, so changes made in those steps appear the next time the summary opens.
        coleta12 = CUST_DRENOS + CUST_TUBULACAO
        purificacao12 = CUST_PURIFICACAO_H2S + CUST_PURIFICACAO_H2O + CUST_PURIFICACAO_CO2
        compressao12 = CUST_COMPRESSAO_BAIXA
        gasoduto12 = CUST_GASODUTO
        gasometro12 = CUST_GASOMETRO
        queimador12 = CUST_QUEIMADOR
        i_uso_ele = INVESTIMENTO_ELETRICO
        inv_eletrico12 = i_uso_ele
        i_uso_gas = INVESTIMENTO_GAS
        inv_gas12 = i_uso_gas
        consumo_gas = gas_usado
        consumo_ele = sobra

        ' The credit period's recovered methane (10³ m³) and its value, as charts 4 and 5 draw them.
        Dim recuperado As Double = 0
        ' This reads intervalo years from the zero-based index inicio_matriz_credito minus 1, and
        ' each term keeps the share 1 minus Baseline_queima. For example, deposition from 2000
        ' with credits from 2005 for 10 years gives inicio 6 and intervalo 11, so entries 5 to 15
        ' are read. If intervalo is 0 or less, the loop does not run and recuperado stays 0.
        For i As Integer = 0 To intervalo - 1
            recuperado += Matriz_Vazao_75(i + inicio_matriz_credito - 1) * (1 - Baseline_queima)
        Next

        resumo1 = coleta12
        resumo2 = CUST_PURIFICACAO_H2S
        resumo3 = CUST_PURIFICACAO_H2O
        resumo4 = CUST_PURIFICACAO_CO2
        resumo5 = compressao12
        resumo6 = gasoduto12
        resumo7 = gasometro12
        resumo8 = queimador12
        resumo9 = CUSTO_EQUIP_GAS
        resumo10 = CUSTO_EQUIP_ELETRICIDADE
        resumo11 = INVESTIMENTO_ELETRICO
        resumo12 = INVESTIMENTO_GAS
        resumo13 = CUSTO_GERACAO_ELETRICA
        resumo14 = CUSTO_USO_GAS
        ' With recuperado 100 and a price of 10, this gives 100 × 21 × 10 = 21000. The same factor
        ' 21 also multiplies resumo17 in resumo19.
        resumo15 = recuperado * 21 * Valor_Credito_Carbono
        resumo16 = 0
        resumo17 = recuperado * densidade_metano
        resumo18 = recuperado
        resumo19 = resumo17 * 21
        ' Rend is the fraction that m_frmEletricidadePeriodo stores, so P_max 500 with Rend 0.32
        ' gives 160.
        resumo20 = P_max * Rend
        resumo21 = periodo_de_creditos

        ' The names and values pair by index, with 21 entries each. An added figure needs an entry
        ' at the same position in both arrays.
        Dim nomes() As String = {"Coleta (R$)", "Purificação H2S (R$)", "Purificação H2O (R$)", "Purificação CO2 (R$)", _
            "Compressão (R$)", "Gasoduto (R$)", "Gasômetro (R$)", "Queimador (R$)", "Equipamento de gás (R$)", _
            "Equipamento elétrico (R$)", "Investimento elétrico (R$)", "Investimento em gás (R$)", _
            "Custo da geração elétrica (R$)", "Custo do uso do gás (R$)", "Crédito pela queima (R$)", _
            "Crédito pela eletricidade (R$)", "CH4 recuperado (t)", "CH4 recuperado (10³ m³)", "CO2 equivalente (t)", _
            "Potência útil (kW)", "Período de créditos (anos)"}
        Dim valores() As Double = {resumo1, resumo2, resumo3, resumo4, resumo5, resumo6, resumo7, resumo8, resumo9, _
            resumo10, resumo11, resumo12, resumo13, resumo14, resumo15, resumo16, resumo17, resumo18, resumo19, resumo20, resumo21}
        ' The list is cleared first because this handler runs on every showing. Without this, each
        ' return would append another full copy.
        ListBox1.Items.Clear()
        For i As Integer = 0 To nomes.Length - 1
            ListBox1.Items.Add(nomes(i) & ": " & FormatNumber(valores(i), 2))
        Next
    End Sub

    ''' <summary>
    ''' The shared grafico takes the number of the clicked label, from 1 to 5, before the chart form
    ''' is created. The summary is hidden rather than closed, so m_frmIndice can reuse this
    ''' instance.
    ''' </summary>
    Private Sub Mostra_Grafico(ByVal numero As Integer)
        grafico = numero
        Me.Visible = False
        Dim frm As New frmGrafico_Por_Fase
        frm.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Mostra_Grafico(1)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Mostra_Grafico(2)
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Mostra_Grafico(3)
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Mostra_Grafico(4)
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Mostra_Grafico(5)
    End Sub

    ''' <summary>
    ''' indice_H is set unconditionally, so simply leaving the summary marks step H as done.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        indice_H = 1
        Me.Visible = False
        Dim frm As New m_frmIndice
        frm.Show()
    End Sub
End Class
