''' <summary>
''' The landfill flow (decay sum, the three waste methods) and the power that follows from it.
''' </summary>
Public Class CalculoTests

    <Fact>
    Public Sub Soma_de_decaimento_da_o_valor_do_comentario()
        Novo_Banco()
        Interv_Deposicao = 0
        Interv_Producao = 1
        Ano_Inicial_Deposicao = 2000
        Cons_Media_Deposicao_RS_Anual = 0.05
        Potencial_Geracao_Met = 170
        Fracao_Metano = 100
        Matriz_Lixo_Coletado = New String() {"100000"}
        Chama_expoema()
        Carrega_Matriz_Final()
        Assert.Equal(850, Matriz_Final(0), 6)
        Assert.Equal(850 * Math.Exp(-0.05), Matriz_Final(1), 6)
        Assert.Equal("2001", Matriz_Vazao_Aterro(1, 0))
    End Sub

    ''' <summary>
    ''' Population method through the waste-data screen, then the methane values screen runs the
    ''' calculation and the power screen converts the collected flow.
    ''' </summary>
    <Fact>
    Public Sub Metodo_populacional_da_vazao_e_potencia()
        Novo_Banco()
        Tx_Coleta_biogas = 0.5
        Projeto = 1
        ' Only the closing year, then only part of the population data, are asked for again; a
        ' landfill that opens this year has no daily flow yet.
        Ano_Atual = 2000
        Dim resposta As Timer = Responde_Mensagens()
        Dim incompleto As New frmGeracao_Disposicao_RSD
        incompleto.Show()
        incompleto.RadioButton2.Checked = True
        incompleto.TextBox3.Text = "2005"
        incompleto.btnOK.PerformClick()
        incompleto.TextBox2.Text = "2000"
        incompleto.TextBox12.Text = "100000"
        incompleto.btnOK.PerformClick()
        Assert.True(incompleto.Visible)
        incompleto.CheckBox1.Checked = True
        incompleto.btnOK.PerformClick()
        resposta.Stop()
        Assert.Equal(0.0, FluxoDiarioRDS)

        Ano_Atual = 2010
        ' A second run of the same data gives the same accumulated waste.
        Dim acumulado As String = Nothing
        For vez As Integer = 1 To 2
            Dim rsd As New frmGeracao_Disposicao_RSD
            rsd.Show()
            rsd.RadioButton2.Checked = True
            rsd.TextBox2.Text = "2000"
            rsd.TextBox3.Text = "2005"
            rsd.CheckBox1.Checked = True
            rsd.TextBox12.Text = "100000"
            rsd.btnOK.PerformClick()
            If vez = 2 Then Assert.Equal(acumulado, Matriz_Deposicao_Anual(5))
            acumulado = Matriz_Deposicao_Anual(5)
        Next
        Assert.Equal(3, MetodoCalculoAterro)
        Assert.Equal(20, Interv_Producao)
        Assert.Equal(CDbl(Matriz_Deposicao_Anual(5)) / 6 / 1000, Media_Deposicao_RS_Anual, 6)

        Dim metano As New frmValoresMetano
        metano.Show()
        metano.TextBox1.Text = "0,05"
        metano.TextBox2.Text = "170"
        metano.btnOK.PerformClick()
        Assert.Equal(0, Usa_Populacao)
        Assert.Equal(20, UBound(Matriz_Vazao_75))
        Assert.True(Matriz_Final(5) > 0)
        Assert.Equal(Matriz_Final(5) * 0.5, Matriz_Vazao_75(5), 6)

        Dim potencia As New frmCalcularPotenciaAterro
        potencia.Show()
        Assert.Equal(Matriz_Vazao_75(5) * 35.53 / 31536000.0 * 1000000.0, Matriz_Pot_Aterro(5), 6)
        potencia.Close()
    End Sub

    ''' <summary>
    ''' Known daily flow with growth (frmFluxo's values) builds one row a year; the typed-table
    ''' method uses those rows as given.
    ''' </summary>
    <Fact>
    Public Sub Fluxo_conhecido_monta_a_tabela_por_ano()
        Novo_Banco()
        Ano_Atual = 2003
        Tx_Coleta_biogas = 1
        Dim rsd As New frmGeracao_Disposicao_RSD
        rsd.Show()
        ' "Sim" before the years asks for them and falls back to the population method.
        Dim mensagens As Timer = Responde_Mensagens()
        FluxoDiarioRDS = 0
        ' "Sim" opens frmFluxo as a dialog; the timer answers it as a user would.
        Dim resposta As New Timer With {.Interval = 200}
        AddHandler resposta.Tick, Sub()
                                      For Each f As Form In Application.OpenForms
                                          If TypeOf f Is frmFluxo Then
                                              resposta.Stop()
                                              CType(f, frmFluxo).TextBox1.Text = "10,5"
                                              CType(f, frmFluxo).btnOK.PerformClick()
                                              Exit For
                                          End If
                                      Next
                                  End Sub
        resposta.Start()
        rsd.RadioButton1.Checked = True
        mensagens.Stop()
        Assert.True(rsd.RadioButton2.Checked)
        rsd.TextBox2.Text = "2000"
        rsd.TextBox3.Text = "2002"
        rsd.RadioButton1.Checked = True
        Assert.True(rsd.RadioButton4.Checked)
        rsd.btnOK.PerformClick()
        Assert.Equal(2, MetodoCalculoAterro)
        Assert.Equal(3, Matriz_Fluxo_Anual.Length)
        Assert.Equal(3832500.0, CDbl(Matriz_Fluxo_Anual(2)))
        Assert.Equal(3832500.0 * 3, Resd_Aterrado)

        Dim metano As New frmValoresMetano
        metano.Show()
        metano.TextBox1.Text = "0,05"
        metano.TextBox2.Text = "170"
        metano.btnOK.PerformClick()
        Assert.Equal(1, Usa_Populacao)
        Assert.Equal(0.05 * 170 * 3832500.0 / 1000, Matriz_Vazao_75(0), 6)
    End Sub
End Class
