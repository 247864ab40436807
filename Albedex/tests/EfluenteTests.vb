''' <summary>
''' Effluent plant: load by material, the monthly flow it gives and the power from the least month.
''' </summary>
Public Class EfluenteTests

    <Fact>
    Public Sub Carga_por_material_da_vazao_mensal_e_potencia()
        Novo_Banco()
        Projeto = 2
        Dim frm As New frmCalculoEfluente
        frm.Show()
        frm.TextBox43.Text = "2020"
        frm.TextBox44.Text = "2030"
        frm.RadioButton2.Checked = True
        frm.CheckBox1.Checked = True
        frm.TextBox4.Text = "100"
        frm.CheckBox8.Checked = True
        ' The comma is the decimal mark here, so the test needs a culture that reads "10,5" as
        ' 10.5.
        frm.TextBox2.Text = "10,5"
        ' A source with no quantity counts as 0.
        frm.CheckBox2.Checked = True
        frm.CheckBox9.Checked = True
        frm.CheckBox5.Checked = True
        frm.TextBox26.Text = "1000"
        frm.CheckBox14.Checked = True
        frm.Button2.PerformClick()
        Assert.Equal(FormatNumber(69930 / 67, 3), frm.TextBox6.Text)
        Assert.Equal(FormatNumber(0, 3), frm.TextBox7.Text)
        Assert.Equal(FormatNumber(270000 / 67, 3), frm.TextBox22.Text)
        frm.Button1.PerformClick()
        ' Button1 adds the three loads into Q_Total: (69930 + 0 + 270000) / 67 = 339930 / 67,
        ' compared after the same three-decimal rounding that the boxes show.
        Assert.Equal(CDbl(FormatNumber(339930 / 67, 3)), Q_Total)
        Assert.Equal(2020, ano_inicial)

        Dim vazao As New frmCalcularVazaoAterro
        vazao.Show()
        ' The flow form fills twelve monthly rows, and December is the row at index 11.
        Assert.Equal(12, numdados)
        Assert.Equal("Dezembro", Matriz_Vazao(11, 0))
        Assert.Equal(Q_Total, Vazao_Min_ETE)
        Assert.Equal("Janeiro", Mes_Vazao_Min_ETE)
        vazao.Close()
        Dim tabela As New frmValoresVazao
        tabela.Show()
        ' The table's first row holds the flow as text in the "0#.00" format, so the comparison is
        ' between strings.
        Assert.Equal(Format(Q_Total, "0#.00"), tabela.DsVazao1.Vazao.Rows(0)(1))
        tabela.Close()

        Dim potencia As New frmCalcularPotenciaAterro
        potencia.Show()
        ' December's power is Q_Total times 35.53 times 1000 over 1736640, matched to six decimal
        ' places.
        Assert.Equal(Q_Total * 35.53 * 1000 / 1736640, Matriz_Pot_Aterro(11), 6)
        potencia.Close()

        ' A total below one is still a total.
        Dim pequena As New frmCalculoEfluente
        pequena.Show()
        pequena.TextBox43.Text = "2020"
        pequena.TextBox44.Text = "2030"
        pequena.RadioButton2.Checked = True
        pequena.CheckBox1.Checked = True
        pequena.TextBox4.Text = "1"
        pequena.CheckBox8.Checked = True
        pequena.TextBox2.Text = "0,1"
        pequena.Button2.PerformClick()
        ' The timer starts before Button1 because that click shows a message for the timer to
        ' answer, and it stops right after.
        Dim resposta As Timer = Responde_Mensagens()
        pequena.Button1.PerformClick()
        resposta.Stop()
        ' 6.66 / 67 is about 0.099, which is below one, and it still becomes Q_Total.
        Assert.Equal(CDbl(FormatNumber(6.66 / 67, 3)), Q_Total)
    End Sub

    <Fact>
    Public Sub Carga_organica_usa_os_valores_padrao()
        Novo_Banco()
        Dim frm As New frmCalculoEfluente
        frm.Show()
        frm.RadioButton4.Checked = True
        frm.CheckBox23.Checked = True
        frm.TextBox85.Text = "100"
        frm.TextBox81.Text = "2"
        frm.Button4.PerformClick()
        ' Only the quantity and one factor are typed, so the other inputs take the form's
        ' defaults, which give 1455.22.
        Assert.Equal(FormatNumber(1455.22, 2), frm.TextBox57.Text)
    End Sub
End Class
