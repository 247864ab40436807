''' <summary>
''' Management needs, energy use and final use: each screen's OK keeps its figures for the save.
''' </summary>
Public Class UsoTests

    <Fact>
    Public Sub Gerenciamento_guarda_comentario_e_necessidades()
        Novo_Banco()
        Dim comentario As New frmComentarioGerenciamento
        comentario.Show()
        comentario.TextBox1.Text = "Operado pela prefeitura"
        comentario.btnOK.PerformClick()
        Dim interno As New frmUsoInterno
        interno.Show()
        interno.TextBox1.Text = "12,5"
        interno.TextBox2.Text = "500"
        interno.btnOK.PerformClick()
        Dim externo As New frmUsoExterno
        externo.Show()
        externo.TextBox1.Text = "30"
        externo.btnCancelar.PerformClick()
        Assert.Equal("Operado pela prefeitura", Geren_ETE)
        Assert.Equal(12.5, Necessidade_Int_Ele)
        Assert.Equal(500, Necessidade_Int_Calor)
        Assert.Equal(0, Necessidade_Ext_Ele)
    End Sub

    ''' <summary>
    ''' The gas used is the heat needs chosen plus the sale; the sale box keeps a figure that a
    ''' second Calcular reads the same.
    ''' </summary>
    <Fact>
    Public Sub Gas_usado_soma_necessidades_e_venda()
        Novo_Banco()
        Projeto = 2
        Vazao_Min_ETE = 5000
        Necessidade_Int_Calor = 800
        Necessidade_Ext_Calor = 10000
        Dim gas As New m_frmGas
        gas.Show()
        gas.CheckBox8.Checked = True
        gas.CheckBox9.Checked = True
        gas.TextBox16.Text = "1000"
        gas.btnCalcular.PerformClick()
        gas.btnCalcular.PerformClick()
        Assert.Equal(1800, gas_usado)
        Assert.Equal(3200, sobra)
        ' A sale no longer chosen leaves the gas to electricity.
        gas.CheckBox9.Checked = False
        gas.btnCalcular.PerformClick()
        Assert.Equal(4200, sobra)
        ' More than the plant gives is refused and cannot be confirmed.
        gas.CheckBox7.Checked = True
        Dim resposta As Timer = Responde_Mensagens()
        gas.btnCalcular.PerformClick()
        resposta.Stop()
        Assert.False(gas.btnOK.Enabled)
        Assert.Equal(0, Bio_gas_ext)
        Assert.Equal(800, gas_usado)
        gas.Hide()

        ' Landfill: the peak is the largest year, the first one included.
        Projeto = 1
        Interv_Producao = 3
        Matriz_Vazao_75 = New Double() {12, 6, 3, 5}
        Dim aterro As New m_frmGas
        aterro.Show()
        Assert.Equal(12, Vazao_max)
        aterro.Hide()
    End Sub

    ''' <summary>
    ''' The electricity left by the gas use, at the engine efficiency, bounds what can be used.
    ''' </summary>
    <Fact>
    Public Sub Eletricidade_util_usa_o_rendimento_do_periodo()
        Novo_Banco()
        conversao = 1000
        Necessidade_Int_Ele = 100
        Dim periodo As New m_frmEletricidadePeriodo
        periodo.Show()
        periodo.TextBox1.Text = "2010"
        periodo.TextBox2.Text = "2020"
        periodo.TextBox3.Text = "32,5"
        periodo.btnOK.PerformClick()
        Assert.Equal(0.325, Rend, 6)
        Assert.Equal(2020, ano_final)
        Dim util As New m_frmEletricidadeUtil
        util.Show()
        util.CheckBox1.Checked = True
        util.CheckBox3.Checked = True
        util.TextBox1.Text = "150,5"
        util.btnCalcular.PerformClick()
        Assert.True(util.btnOK.Enabled)
        util.btnOK.PerformClick()
        Assert.Equal(250.5, eletricidade_usada)
        Assert.Equal(150.5, Bio_ele_venda)
        Assert.Equal(1, indice_E)
    End Sub

    <Fact>
    Public Sub Uso_final_guarda_consumos_e_precos()
        Novo_Banco()
        indice_F = 0
        Dim eletricidade As New m_frmEletricidade
        eletricidade.Show()
        eletricidade.TextBox1.Text = "5000"
        eletricidade.TextBox2.Text = "0,45"
        eletricidade.TextBox3.Text = "1100,25"
        eletricidade.btnOK.PerformClick()
        Assert.Equal(0.45, Utilizacao_Preco_ELE, 6)
        Assert.Equal(1100.25, Utilizacao_Consumo_ELE_Gas)
        Assert.Equal(1, indice_F)
        For Each f As Form In Application.OpenForms
            If TypeOf f Is m_frmIndice Then f.Hide()
        Next
    End Sub
End Class
