Imports System.IO

''' <summary>
''' Características (location, photos), the constants screen, recovery costs, credit, summary
''' and the save with its report.
''' </summary>
Public Class ProjetoTests

    <Fact>
    Public Sub Localizacao_grava_o_projeto_e_libera_as_secoes()
        Novo_Banco()
        Dim frm As New frmLocalizacaoAterro
        frm.Show()
        frm.txtNome.Text = "Aterro A"
        frm.txtArea.Text = "5000"
        frm.btnOK.PerformClick()
        ' Both sides are widened to Long so the check does not depend on the integer type that the
        ' query returns.
        Assert.Equal(CLng(Num_Cod_Projeto), CLng(Consulta("SELECT Codigo_Unid FROM Projeto WHERE Nome = 'Aterro A'")))
        Assert.Equal(5000, Area_Aterro)
        ' After the section is saved, the location label on the main form turns this green.
        Assert.Equal(Color.FromArgb(142, 199, 32), m_frm_Aterro.lblLocalizacao.BackColor)
    End Sub

    <Fact>
    Public Sub Registro_fotografico_grava_e_apaga()
        Novo_Banco()
        ' The photo row is saved under Num_Cod 4, the key that the queries below filter on.
        Num_Cod_Projeto = 4
        ' A real 8 by 8 bitmap is written to the temp folder so that Image.FromFile and the save
        ' have a file to read.
        Dim foto As String = Path.Combine(Path.GetTempPath(), "albedex_foto.bmp")
        Using b As New Bitmap(8, 8)
            b.Save(foto, Imaging.ImageFormat.Bmp)
        End Using
        Dim frm As New frmRegistoFotoAterro
        frm.Show()
        frm.PictureBox2.Image = Image.FromFile(foto)
        frm.lblFilePath.Text = foto
        frm.txtLegenda.Text = "Entrada"
        frm.btnSave.PerformClick()
        Assert.Equal("Entrada", Consulta("SELECT Legenda FROM Registro_Foto_Aterro WHERE Num_Cod = 4"))
        ' Only the file name is stored, without the temp folder path.
        Assert.Equal("albedex_foto.bmp", Consulta("SELECT FileName FROM Registro_Foto_Aterro WHERE Num_Cod = 4"))
        frm.lstPictures.SelectedIndex = 0
        frm.btnDelete.PerformClick()
        ' COUNT(*) comes back as a Long, so the expected value must be 0L for the equality to
        ' hold.
        Assert.Equal(0L, Consulta("SELECT COUNT(*) FROM Registro_Foto_Aterro"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Configuracoes_gravam_e_recarregam_as_constantes()
        Novo_Banco()
        Dim frm As New frmConfig_Aterro
        frm.Show()
        frm.TextBox14.Text = "350"
        frm.TextBox23.Text = "1200,5"
        frm.txtNumero_Quarteirao.Text = "7"
        frm.btnOK.PerformClick()
        ' uni_Dreno is cleared first, so the check after reloading shows that 350 came from the
        ' database.
        uni_Dreno = 0
        Carrega_Constantes_Reaproveitamento()
        Carrega_Constantes_Eletricidade()
        Carrega_Constantes()
        Assert.Equal(350, uni_Dreno)
        Assert.Equal(1200.5, grupo_nacional)
        Assert.Equal(7, Numero_quateirao)
        Assert.Equal(1L, Consulta("SELECT COUNT(*) FROM Const_Gas"))
    End Sub

    ''' <summary>
    ''' The drains follow from the area when the menu is shown, and the collection cost row is
    ''' saved through the data adapter.
    ''' </summary>
    <Fact>
    Public Sub Reaproveitamento_calcula_drenos_e_grava_a_coleta()
        Novo_Banco()
        Projeto = 1
        Area_Aterro = 100000
        Num_Cod_Projeto = 9
        ' The area and uni_Dreno are set before Show because the menu derives the drain count and
        ' the piping length from them when it is shown.
        uni_Dreno = 350
        m_frm_Reaproveitamento.Show()
        Assert.Equal(50, num_dreno_usado)
        Assert.Equal(2500, Tam_Tubulacao)
        Dim coleta As New m_frmColeta
        coleta.Show()
        coleta.TextBox4.Text = "300"
        ' An empty piping price counts as zero, which gives the parcial_tubulacao of 0 below.
        coleta.TextBox8.Text = ""
        coleta.btnCalcular.PerformClick()
        coleta.Button1.PerformClick()
        ' 15000 is the 50 drains at the price of 300.
        Assert.Equal(15000.0, CDbl(Consulta("SELECT parcial_dreno FROM dscoleta WHERE cod = 9")))
        Assert.Equal(300.0, CDbl(Consulta("SELECT preco_dreno FROM dscoleta WHERE cod = 9")))
        Assert.Equal(0.0, CDbl(Consulta("SELECT parcial_tubulacao FROM dscoleta WHERE cod = 9")))
        Dim gasometro As New m_frmGasometro
        gasometro.Show()
        gasometro.TextBox17.Text = "12"
        ' uni_Gasometro still counts when set after Show, because Calcular reads it on each click.
        uni_Gasometro = 1500
        gasometro.CheckBox21.Checked = True
        gasometro.btnCalcular.PerformClick()
        ' With CheckBox21 checked, the unit cost is uni_Gasometro: 12 × 1500 = 18000.
        Assert.Equal(18000.0, CUST_GASOMETRO)
        gasometro.CheckBox21.Checked = False
        gasometro.TextBox34.Text = "350"
        gasometro.btnCalcular.PerformClick()
        gasometro.btnOK.PerformClick()
        ' Unchecked, the price typed in TextBox34 applies instead: 12 × 350 = 4200.
        Assert.Equal(4200.0, CUST_GASOMETRO)
        Assert.Equal(12.0, CDbl(Consulta("SELECT Volume_Gaso FROM dsGasometro WHERE Cod = 9")))
        m_frm_Reaproveitamento.Hide()
    End Sub

    <Fact>
    Public Sub Credito_e_resumo_somam_o_periodo()
        Novo_Banco()
        Ano_Inicial_Deposicao = 2000
        Ano_Final_p_Calculo = 2005
        Baseline_queima = 0.2
        Matriz_Vazao_75 = New Double() {0, 100, 200, 300, 0, 0}
        Dim credito As New m_frmCredito
        credito.Show()
        credito.TextBox1.Text = "2001"
        credito.TextBox2.Text = "2"
        credito.TextBox3.Text = "10"
        credito.btnOK.PerformClick()
        Assert.Equal(2, inicio_matriz_credito)
        Assert.Equal(3, intervalo)
        Assert.Equal(2003, ano_credito_carbono_final)
        m_frm_Resumo.Show()
        ' 600 is 100 + 200 + 300, the flows at indices 1 to 3 (2001 to 2003), times 1 −
        ' Baseline_queima.
        Assert.Equal(600 * 0.8, resumo18, 6)
        ' This is the same figure times 21 and times the 10 typed in TextBox3.
        Assert.Equal(600 * 0.8 * 21 * 10, resumo15, 6)
        m_frm_Resumo.Hide()
        Num_Cod_Projeto = 3
        Grava_Carbono()
        ' Three rows are expected, the same count as the credit interval.
        Assert.Equal(3L, Consulta("SELECT COUNT(*) FROM Carbono_Grafico WHERE Cod = 3"))
    End Sub

    ''' <summary>
    ''' Saving writes the project's rows; the report gets the logon and every parameter.
    ''' </summary>
    <Fact>
    Public Sub Gravar_escreve_as_tabelas_e_o_relatorio_mostra_os_parametros()
        Novo_Banco()
        Num_Cod_Projeto = 6
        numero_Cont_ETE = 1
        ' Contato_ETE is sized 2 by 9, and only row 0 is filled, which matches numero_Cont_ETE =
        ' 1.
        Contato_ETE = New String(1, 8) {}
        Contato_ETE(0, 0) = "Ana"
        Interv_Producao = 1
        Matriz_Vazao_Aterro(0, 0) = 2000 : Matriz_Vazao_Aterro(0, 1) = 876
        Matriz_Vazao_Aterro(1, 0) = 2001 : Matriz_Vazao_Aterro(1, 1) = 438
        Matriz_Pot_Aterro = New Double() {100, 50}
        carrega_banco_Contato()
        Carrega__Banco_Vazao_Aterro()
        Carrega__Banco_Potencia_Aterro()
        Grava_Const()
        Grava_Grafico_Analise()
        Grava_Resumo()
        Assert.Equal("Ana", Consulta("SELECT Cont_Nome FROM Contato WHERE Codigo_Unid = 6"))
        Assert.Equal(100.0, CDbl(Consulta("SELECT Vazao_H FROM Vazao_Aterro WHERE Cod_Unid = 6 AND Ano = 2000")))
        ' The comma is replaced so the stored text compares the same whatever decimal mark was
        ' written.
        Assert.Equal("341.21", CStr(Consulta("SELECT Potencia_Btu FROM Potencia_Aterro WHERE Cod_Unid = 6 AND Ano = 2000")).Replace(",", "."))
        ' Each entry completes a query such as SELECT COUNT(*) FROM Resumo WHERE Cod = 6.
        For Each tabela As String In New String() {"Constantes WHERE Cod_Unid", "Grafico_Analise WHERE Cod", "Resumo WHERE Cod"}
            Assert.Equal(1L, Consulta("SELECT COUNT(*) FROM " & tabela & " = 6"))
        Next
        Dim relatorio As New frmRelatorioAterro
        relatorio.Show()
        ' The viewer's text lists each parameter as name = value and each table as name: server,
        ' so the Projeto table's server must be the resol.mdb path beside the program.
        Assert.Contains("@eletricidade_grafico = 6", relatorio.CrystalReportViewer1.Text)
        Assert.Contains("Projeto: " & Application.StartupPath & "\resol.mdb", relatorio.CrystalReportViewer1.Text)
        relatorio.Close()
    End Sub
End Class
