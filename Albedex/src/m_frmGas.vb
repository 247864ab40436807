''' <summary>
''' Shows how much methane is available for one of two project kinds and lets the user split it
''' between internal heat, external heat and sale, leaving the rest for electricity. Load reads
''' shared module-level values (Projeto, the flow figures, the heat needs) and fills the labels. It
''' also keeps gas_m3 and the two heat needs for the calculation. btnCalcular checks the split
''' against that supply and writes the accepted amounts and remainder back to shared variables. OK
''' is enabled only after a passing calculation, and every way of closing shows
''' m_frm_EstimaUsoEnergetico again.
''' </summary>
Public Class m_frmGas

    Private gas_m3 As Integer

    ''' <summary>
    ''' For Projeto 1 the supply is the peak yearly flow over the production interval, turned into
    ''' monthly m³. For Projeto 2 it is Vazao_Min_ETE, which is already monthly. Any other Projeto
    ''' value leaves the labels unset.
    ''' </summary>
    Private Sub m_frmGas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Ano_Max_Vazao As Integer
        If Projeto = 1 Then
            ReDim Matriz_Vazao(Interv_Producao, 1)
            For j As Int32 = 0 To Interv_Producao
                ' Index 0 starts the running maximum, which each later year is compared with; the
                ' year is the index offset by Ano_Inicial_Deposicao.
                If j = 0 OrElse Matriz_Vazao_75(j) > Vazao_max Then Vazao_max = Matriz_Vazao_75(j) : Ano_Max_Vazao = j + Ano_Inicial_Deposicao
            Next
            'Potência elétrica disponível
            P_max = ((Vazao_max * poder_calorifico) / Seg_Ano) * 1000000
            Label6.Text = Format(Vazao_max, "#.00") & " 10³ m³ CH4/ano "
            Label10.Text = Format(P_max, "#.00") & " kW "
            Label11.Text = "Ocorre no ano " & FormatNumber(Ano_Max_Vazao & " ", 0)
            nec_int_calor = Necessidade_Int_Calor
            nec_ext_calor = Necessidade_Ext_Calor

            Label1.Text = FormatNumber(nec_int_calor, 0)
            Label2.Text = FormatNumber(nec_ext_calor, 0)

            ' Example: Vazao_max 120 (10³ m³/year) gives 120 * 1000 / 12 = 10000 m³/month. Because
            ' gas_m3 is an Integer, any fraction is rounded. btnCalcular checks against this
            ' value.
            gas_m3 = Vazao_max * 1000 / 12

            Label32.Text = "Total (m³ CH4/mês) " & FormatNumber(gas_m3, 0)
            gas_disponivel = Vazao_max * 1000 / 12
        ElseIf Projeto = 2 Then
            nec_int_calor = Necessidade_Int_Calor
            nec_ext_calor = Necessidade_Ext_Calor
            'Potência elétrica disponível
            P_max = ((Vazao_Min_ETE * poder_calorifico) * 1000) / 1736640

            Label6.Text = Format(Vazao_Min_ETE, "#.00") & " m³ CH4/mês "
            Label10.Text = Format(P_max, "#.00") & " kW "
            Label11.Text = "Ocorre em: " & (Mes_Vazao_Min_ETE)
            Label32.Text = "Total (m³ CH4/mês) " & FormatNumber(Vazao_Min_ETE, 0)

            Label1.Text = FormatNumber(nec_int_calor, 0)
            Label2.Text = FormatNumber(nec_ext_calor, 0)
        End If

    End Sub

    ''' <summary>
    ''' Closed runs after OK, after Button2 or when the window itself is closed, so the parent
    ''' always becomes visible again.
    ''' </summary>
    Private Sub m_frmGas_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        m_frm_EstimaUsoEnergetico.Visible = True
    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        Dim int_gas As Integer
        Dim ext_gas As Integer

        ' An unchecked box adds zero. The heat figures come from the values copied at load.
        If CheckBox8.Checked Then
            int_gas = nec_int_calor
        Else
            int_gas = 0
        End If

        If CheckBox7.Checked = True Then
            ext_gas = nec_ext_calor
        Else
            ext_gas = 0
        End If

        If CheckBox9.Checked Then
            ' Val reads only the leading number, so text with no number counts as zero sale.
            gas_venda = Val(TextBox16.Text)
        Else
            gas_venda = 0
        End If

        'disponibilidade
        If Projeto = 1 Then
            ' Example: with gas_m3 10000, using 4000 + 3000 + 3500 = 10500 is rejected, and OK
            ' stays disabled.
            If int_gas + ext_gas + gas_venda > gas_m3 Then
                MsgBox("Quantidade utilizada maior que disponível", vbInformation, "Biogás")
                btnOK.Enabled = False
                Exit Sub
            End If
        ElseIf Projeto = 2 Then
            If int_gas + ext_gas + gas_venda > Vazao_Min_ETE Then
                MsgBox("Quantidade utilizada maior que disponível", vbInformation, "Biogás")
                btnOK.Enabled = False
                Exit Sub
            End If
        End If

        ' Assigned only once the supply check passes, so a rejected use is not kept.
        gas_usado = int_gas + ext_gas + gas_venda
        Bio_gas_int = int_gas
        Bio_gas_ext = ext_gas
        Bio_gas_venda = gas_venda

        'Em mês
        If Projeto = 1 Then
            ' Example: 10000 - (4000 + 3000 + 2000) leaves sobra 1000 m³/month for electric use.
            sobra = gas_m3 - (int_gas + ext_gas + gas_venda)

            lblGas_Usado.Text = "Gás utilizado (m³ CH4/mês) " & FormatNumber(gas_usado, 0)
            lblSobra.Text = "Gás disponível para uso elétrico (m³ CH4/mês) " & FormatNumber(sobra, 0)

            ' sobra_mes turns the monthly remainder back into 10³ m³/year: 1000 * 12 / 1000 = 12.
            ' constante_graf is then Vazao_max - 12, the part of the peak flow that is used.
            Dim sobra_mes As Double = sobra * 12 / 1000
            'Conversão de gás/m³/mês =>10³m³CH¨/ano
            conversao = sobra * 0.013531288343558281
            'constante do gráfico
            constante_graf = Vazao_max - sobra_mes

        ElseIf Projeto = 2 Then
            ' This supply is already monthly, so no yearly conversion is done. conversao applies
            ' the formula Load uses for P_max, but to the remainder.
            sobra = Vazao_Min_ETE - (int_gas + ext_gas + gas_venda)
            lblSobra.Text = FormatNumber(sobra, 0)
            conversao = sobra * poder_calorifico * 1000 / 1736640
            lblGas_Usado.Text = "Gás utilizado (m³ CH4/mês) " & FormatNumber(gas_usado, 0)
            lblSobra.Text = "Gás disponível para uso elétrico (m³ CH4/mês) " & FormatNumber(sobra, 0)
        End If

        ' Writes the parsed sale back with no grouping separators, so the box shows the amount
        ' that was used.
        TextBox16.Text = FormatNumber(gas_venda, 0, , , TriState.False)

        ' OK becomes available only while the last calculation passes the supply check.
        btnOK.Enabled = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Colors the parent's gas label. Closing then runs the Closed handler, which shows the
        ' parent.
        m_frm_EstimaUsoEnergetico.lblGas.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checking sale moves the cursor to the amount box.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            TextBox16.Focus()
        End If
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub
End Class
