' Holds the program's shared state as module-level fields, together with the routines that fill
' that state from a Jet database file in the startup folder and write it back. Main loads unit
' costs and consumption constants from four single-row tables, caches the state and municipality
' lists, and then runs the main window; forms and calculations exchange data through these
' globals. The landfill calculation builds a deposit-year by production-year matrix of decaying
' methane generation, sums each production year, and scales the result into Matriz_Final and
' Matriz_Vazao_Aterro, which the save routines later read. Saving a project first inserts the
' header row, then reads the highest Codigo_Unid into Num_Cod_Projeto, which every other insert
' here uses as its key. Every insert binds its parameters through OleDb by position, so the order
' of Parameters.Add must follow the placeholder order in its SQL.
Imports System.Data.OleDb

Module Modprobio
    Public CurrentForm As Form
    Public Projeto As Integer
    ''' <summary>
    ''' Set to the application startup folder by Main; the database path in sConnection is built
    ''' from the same folder.
    ''' </summary>
    Public endereco_bd As String
    Public ano_inicial As Integer
    Public ano_final As Integer
    Public MetodoCalculoETE As Integer
    Public iMes_i As Integer
    Public iMes_f As Integer
    Public iAno_i As Integer
    Public iAno_f As Integer
    Public numdados As Integer
    Public RendimentoETE As Double
    Public Vazao_Calc As Double
    Public Q_Total As Double
    Public Potencia_Fornecida_ETE As Double
    Public Nome_ETE As String
    Public End_ETE As String
    Public Est_ETE As String
    Public Cid_ETE As String
    Public Fot_Nome_ETE As String
    Public Fot_Mun_ETE As String
    Public Geren_ETE As String
    Public imagem1 As String
    Public imagem2 As String
    Public Num_Cod_Projeto As Integer
    Public numero_Cont_ETE As Integer
    Public num_fot_ete As Integer
    Public Tratamento_Anaerobio_Projeto As String
    Public Carga_Organica_Projeto As Double
    Public Carga_Organica_Projeto_Unidade As String
    Public Vazao_Projeto As Double
    Public Eficiencia_Tratamento As Integer
    Public DBOe As Integer
    Public DBOs As Integer
    Public MFEM As Double
    Public Fet As Double
    Public Dias_Func_Ete As Double
    Public linhas_Axgrid As Integer
    ''' <summary>
    ''' Decimal unit costs read by Carrega_Constantes_Reaproveitamento from columns of the same
    ''' names; with no initializer they stay 0 if that table has no row.
    ''' </summary>
    Public uni_H2o As Decimal
    Public uni_H2s As Decimal
    Public uni_Co2 As Decimal
    ''' <summary>
    ''' Filled by Carrega_Constantes_Eletricidade from the Const_Eletricidade columns that carry a
    ''' uni_ prefix, such as uni_grupo_nacional into grupo_nacional.
    ''' </summary>
    Public grupo_nacional As Double
    Public grupo_diesel As Double
    Public gas_importado As Double
    Public micro_turbina As Double
    Public turbina_gas As Double
    ''' <summary>
    ''' Paired ad_/novo_ values read by Carrega_Constantes_Gas from Const_Gas columns of the same
    ''' names; they remain 0 when that table is empty.
    ''' </summary>
    Public ad_coccao As Integer
    Public novo_coccao As Integer
    Public ad_caldeira As Integer
    Public novo_caldeira As Integer
    Public ad_veicular As Integer
    Public novo_veicular As Integer
    Public ad_iluminacao As Integer
    Public novo_iluminacao As Integer
    Public ad_chorume As Integer
    Public novo_chorume As Integer
    Public Const Conversao_DBO_Metano As Double = 0.25
    Public Const densidade_metano As Double = 0.67 'Kg/m3
    Public Const poder_calorifico As Double = 35.53 'Mj/m3
    Public Const Seg_Hora As Integer = 3600
    ''' <summary>
    ''' Equals 365 × 24 × Seg_Hora, that is 365 × 86400 = 31,536,000.
    ''' </summary>
    Public Const Seg_Ano As Integer = 31536000
    ''' <summary>
    ''' A fraction, not a percentage: Carrega__Banco_Potencia_Aterro multiplies power by it
    ''' directly, while Grava_Const stores it times 100, so 0.3 is saved as 30.
    ''' </summary>
    Public Rend As Double
    Public Numero_quateirao As Integer
    ''' <summary>
    ''' Household and appliance figures are loaded by Carrega_Constantes from the Configuracao
    ''' table; with no initializer they stay 0 when that table has no row.
    ''' </summary>
    Public Pot_Residencia As Integer
    Public Pot_Comercio As Integer
    Public GLP_Residencia As Integer
    Public GLP_Comercio As Integer
    Public Pot_Geladeira As Integer
    Public Pot_Microondas As Integer
    Public Pot_Fluorescente As Integer
    Public Pot_Incandescente As Integer
    Public Pot_Ar_Parede As Integer
    Public Pot_Ar_Split As Integer
    Public Pot_Ventilador As Integer
    Public Pot_Chuveiro As Integer
    Public Pot_Torneira As Integer
    Public Pot_Aquecedor As Integer
    Public Pot_Aerador As Integer
    Public Ano_Atual As Integer
    ''' <summary>
    ''' Used as (1 - Baseline_queima) in Grava_Carbono, so 0.2 credits 80% of each year's flow.
    ''' </summary>
    Public Baseline_queima As Double
    Public Baseline_eletricidade As Double
    ''' <summary>
    ''' Kept as a fraction; Grava_Const writes it times 100, so 0.75 is stored as 75.
    ''' </summary>
    Public Tx_Coleta_biogas As Double
    Public Necessidade_Int_Ele As Double
    Public Necessidade_Ext_Ele As Double
    Public Necessidade_Int_Calor As Double
    Public Necessidade_Ext_Calor As Double
    Public dreno_uso As Double
    Public vend_exc_ele As Integer
    Public Potencia_Util As Integer
    Public gas_disponivel As Integer
    Public gas_Coccao As Integer
    Public Vazao_Min_ETE As Double
    Public Mes_Vazao_Min_ETE As String
    Public gas_usado As Double
    Public eletricidade_usada As Double
    Public vazao_por_dreno As Double
    Public eletricidade As Double
    Public Utilizacao_Consumo_GAS As Double
    Public Utilizacao_Preco_Gas As Double
    Public Utilizacao_Consumo_ELE As Double
    Public Utilizacao_Preco_ELE As Double
    Public Utilizacao_Consumo_ELE_Gas As Double
    Public num_dreno_usado As Double
    Public TOTAL_GAS_USADO As Double
    Public Valor_Credito_Carbono As Double
    Public vazao_hora As Double
    Public grafico As Integer
    Public gas_venda As Integer
    Public ele_venda As Integer
    Public CUST_DRENOS As Double
    Public CUST_TUBULACAO As Double
    Public CUST_GASODUTO As Double
    Public CUST_PURIFICACAO_H2O As Double
    Public CUST_PURIFICACAO_H2S As Double
    Public CUST_PURIFICACAO_CO2 As Double
    Public CUST_GASOMETRO As Double
    Public CUST_COMPRESSAO_BAIXA As Double
    Public CUST_QUEIMADOR As Double
    Public CUSTO_USO_GAS As Double
    Public CUSTO_GERACAO_ELETRICA As Double
    Public INVESTIMENTO_ELETRICO As Double
    Public INVESTIMENTO_GAS As Double
    Public CUSTO_EQUIP_GAS As Double
    Public CUSTO_EQUIP_ELETRICIDADE As Double
    Public P_max As Double
    Public Vazao_max As Double
    Public energia_total As Integer
    Public saldo_energia As Integer
    Public nec_int_ele As Integer
    Public nec_ext_ele As Integer
    Public nec_int_calor As Integer
    Public nec_ext_calor As Integer
    Public P_util_max As Double
    Public Energia_Util_max As Double
    Public sobra As Double
    Public constante_graf As Double
    Public conversao As Double
    Public frm_LocalizacaoAterro As frmLocalizacaoAterro
    Public frm_ContatoAterro As frmContatoAterro
    Public frm_RegistroFotoAterro As frmRegistoFotoAterro
    Public frm_CalcularPotenciaAterro As frmCalcularPotenciaAterro
    Public frm_Config_Aterro As frmConfig_Aterro
    Public frm_ValoresMetano As frmValoresMetano
    Public frm_Valores_Vazao_Aterro As frmValoresVazao
    Public frm_Entrada As frmEntrada
    Public Ano_Inicial_Deposicao As Integer
    Public Ano_Final_de_Deposicao As Integer
    Public Ano_Final_p_Calculo As Integer
    ''' <summary>
    ''' Ano_Inicial_Deposicao is added to each production index to label the rows of
    ''' Matriz_Vazao_Aterro, so index 5 with a start of 1990 is labelled 1995.
    ''' </summary>
    Public Taxa_de_Crescimento As Double
    Public Pop_atend As Double
    Public populacao_atendida As Double
    Public Tx_Geracao As Double
    Public Tx_Coleta As Double
    Public Tx_Cres_Pop As Double
    ''' <summary>
    ''' Both intervals are inclusive upper bounds for the matrix loops: 0 To Interv_Deposicao gives
    ''' Interv_Deposicao + 1 deposit years, and 0 To Interv_Producao gives Interv_Producao + 1
    ''' production years.
    ''' </summary>
    Public Interv_Deposicao As Integer
    Public Interv_Producao As Integer
    ''' <summary>
    ''' Serves both as the decay rate in the exponent built by Chama_expoema and as a multiplier of
    ''' each matrix cell in Carrega_Matriz_Final*.
    ''' </summary>
    Public Cons_Media_Deposicao_RS_Anual As Double
    Public Potencial_Geracao_Met As Double
    Public Media_Deposicao_RS_Anual As Double
    Public num_fot_Aterro As Integer
    Public Nome_Aterro As String
    Public End_Aterro As String
    Public Est_Aterro As String
    Public Cid_Aterro As String
    Public Rendimento_Motor As Double
    Public Area_Aterro As Integer
    Public Bairro_Aterro As String
    Public Industria_Aterro As String
    Public Gasoduto_Aterro As String
    ''' <summary>
    ''' Grava_Const stores num_dreno_usado in Num_Dreno, not this field.
    ''' </summary>
    Public num_dreno As Double
    Public num_dreno_real As Double
    Public num_dreno_ideal As Double
    Public FluxoDiarioRDS As Double
    Public MetodoCalculoAterro As Integer
    Public Estimativa_RSD As Integer
    Public Usa_Populacao As Integer
    Public Consultor As String
    Public Emp_Consultor As String
    Public Tam_Tubulacao As Integer
    Public Resd_Aterrado As Double
    Public Cap_Massica As Double
    Public Ano_Dados_Conhecidos As Integer
    Public RSD As Integer
    ''' <summary>
    ''' resumo1 through resumo21 are written by Grava_Resumo, in order, to the Resumo columns from
    ''' coleta to periodo.
    ''' </summary>
    Public resumo1 As Double
    Public resumo2 As Double
    Public resumo3 As Double
    Public resumo4 As Double
    Public resumo5 As Double
    Public resumo6 As Double
    Public resumo7 As Double
    Public resumo8 As Double
    Public resumo9 As Double
    Public resumo10 As Double
    Public resumo11 As Double
    Public resumo12 As Double
    Public resumo13 As Double
    Public resumo14 As Double
    Public resumo15 As Double
    Public resumo16 As Double
    Public resumo17 As Double
    Public resumo18 As Double
    Public resumo19 As Double
    Public resumo20 As Double
    Public resumo21 As Double
    Public total_consumo As Double
    Public Total_ele_gas As Double
    Public TOTAL_INVESTIDO As Double
    Public consumo_gas As Double
    Public consumo_ele As Double
    Public i_uso_gas As Double
    Public i_uso_ele As Double
    ''' <summary>
    ''' These values become the Grafico_Analise columns coleta through uso_gas in
    ''' Grava_Grafico_Analise.
    ''' </summary>
    Public coleta12 As Double
    Public purificacao12 As Double
    Public compressao12 As Double
    Public gasoduto12 As Double
    Public gasometro12 As Double
    Public queimador12 As Double
    Public inv_eletrico12 As Double
    Public inv_gas12 As Double
    ''' <summary>
    ''' ano_credito labels the first row written by Grava_Carbono, and inicio_matriz_credito is the
    ''' 1-based position in Matriz_Vazao_75 that supplies that row.
    ''' </summary>
    Public ano_credito As Integer
    Public inicio_matriz_credito As Integer
    Public xx As Double
    Public pot As Double
    Public Bio_ele_int As Double
    Public Bio_ele_ext As Double
    Public Bio_ele_venda As Double
    Public Bio_gas_int As Double
    Public Bio_gas_ext As Double
    Public Bio_gas_venda As Double
    Public Taxa_crescimento_fluxo As Double
    Public matriz_parcial() As Double
    Public primeiro As Integer
    Public ano_credito_carbono_final As Integer
    Public resultado_credito_carbono As Double
    Public periodo_de_creditos As Integer
    Public eficiencia_queima As Double
    Public indice_A As Integer
    Public indice_B As Integer
    Public indice_C As Integer
    Public indice_D As Integer
    Public indice_E As Integer
    Public indice_F As Integer
    Public indice_G As Integer
    Public indice_H As Integer
    Public indice_I As Integer
    Public tonel As Double
    Public total_parcial As Integer
    ''' <summary>
    ''' Jet 4.0 provider string for resol.mdb in the executable's folder, evaluated once when the
    ''' module initializes; each routine opens its own connection from it.
    ''' </summary>
    Public sConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.Windows.Forms.Application.StartupPath + "\resol.mdb"
    ''' <summary>
    ''' Shared connection used only by the two data adapters in Main; the other routines here create
    ''' their own connections.
    ''' </summary>
    Public conexao As New OleDb.OleDbConnection(sConnection)
    ''' <summary>
    ''' These form instances are created in the module's initializer, which runs before Main's first
    ''' line, so their constructors run before any constants are loaded from the database.
    ''' </summary>
    Public m_frm_Aterro As New m_frmAterro()
    Public m_frm_Grafico As New m_frmGrafico
    Public m_frm_Reaproveitamento As New m_frmReaproveitamento
    Public m_frm_Gravar As New m_frmGravar
    Public m_frm_Projetos_Salvos As New m_frmProjetos_Salvos
    Public m_frm_NomeProjeto1 As New m_frm_NomeProjeto
    Public m_frm_EstimaUsoEnergetico As New m_frmEstimaUsoEnergetico
    Public m_frm_Gas As New m_frmGas
    Public m_frm_EletricidadePeriodo As New m_frmEletricidadePeriodo
    Public m_frm_EletricidadeUtil As New m_frmEletricidadeUtil
    Public frm_UsoFinal As New frmUsoFinal

    Public frm_Sobre As New frmSobre()

    Public frm_Isencao As New frmIsencao()

    Public Projeto_Gravado As Integer = 0

    Public frm_Principal As New frmPrincipal
    Public m_frm_Utilizacao As New m_frmUtilizacao
    Public m_frm_Eletricidade As New m_frmEletricidade
    Public m_frm_Credito As New m_frmCredito
    Public m_frm_Resumo As New m_frmResumo
    Public frm_Baseline As New frmBaseline
    Public Matriz_DadosETE(10, 10) As String
    ''' <summary>
    ''' Column 0 holds the month text and column 1 the flow for Carrega__Banco_Vazao_ETE; each
    ''' Carrega_Matriz_Final* routine replaces it with an empty array through ReDim.
    ''' </summary>
    Public Matriz_Vazao(10, 10) As String
    ''' <summary>
    ''' Row counts for the primary, secondary and tertiary treatment arrays; each count controls one
    ''' Carrega__Banco_Tipo_Tratamento_* loop.
    ''' </summary>
    Public num_Trat(2) As Integer
    ''' <summary>
    ''' Declared with one row; columns 0, 1 and 2 hold Tipo, Capacidade and Potencia, and num_Trat
    ''' gives how many rows are filled.
    ''' </summary>
    Public Tratamentos_primarios(0, 2) As String
    Public Tratamentos_secundarios(0, 2) As String
    Public Tratamentos_terciarios(0, 2) As String
    ''' <summary>
    ''' One row of nine text columns per contact, written in column order as name, role, email,
    ''' street, city, state, postal code, office phone and mobile phone.
    ''' </summary>
    Public Contato_ETE(0, 8) As String
    Public Contato_Aterro(0, 8) As String
    ''' <summary>
    ''' Only columns 0 (file name) and 1 (caption) are saved by carrega_banco_Registro_Fotografico;
    ''' the (1, 7) declaration leaves room for two rows.
    ''' </summary>
    Public Matriz_Foto_ETE(1, 7) As String
    Public Matriz_Foto_ETE_Viz(1, 7) As String
    Public A(10) As Double
    ''' <summary>
    ''' Defaults that Carrega_Constantes_Reaproveitamento overwrites when Const_Reaproveitamento has
    ''' a row.
    ''' </summary>
    Public uni_Transporte As Integer = 245
    Public uni_Queimador As Integer = 195000
    Public uni_Gasometro As Integer = 90
    Public uni_Compressao As Integer = 500
    Public uni_Dreno As Integer = 300
    Public uni_Tubulacao As Integer = 100
    Public Diametro_Dreno As Integer = 50
    Public PI_Aterro As Double = 3.14159265
    Public JS_MMBTUh As Double = 3.4121
    Public Mudanca_Dado_vermelho As Integer = 0
    ''' <summary>
    ''' A percentage; the matrix routines divide it by 100, so the default 100 leaves generation
    ''' unchanged.
    ''' </summary>
    Public Fracao_Metano As Integer = 100
    ''' <summary>
    ''' Number of rows Grava_Carbono writes; at 0 it writes none.
    ''' </summary>
    Public intervalo As Integer = 0
    Public potencia_valida(10) As String
    Public frm_Gerenciamento As New frmGerenciamento
    Public frm_ComentarioGerenciamento As New frmComentarioGerenciamento
    Public frm_UsoInterno As New frmUsoInterno
    Public frm_UsoExterno As New frmUsoExterno
    ''' <summary>
    ''' These arrays hold numbers as text, and the calculations convert them back with CDbl; a bound
    ''' of (10) gives 11 elements, indices 0 to 10.
    ''' </summary>
    Public Matriz_Crec_Pop(10) As String
    Public Matriz_Exponencial(10) As String
    Public Matriz_Lixo_Coletado(10) As String
    Public Matriz_Fluxo_Anual(10) As String
    Public Matriz_Lixo_Gerado(10) As String
    Public Matriz_Deposicao_Anual(10) As String
    ''' <summary>
    ''' Generation per deposit year (first index) and production year (second index); it is rebuilt
    ''' by ReDim on every calculation, so earlier results never add up across runs.
    ''' </summary>
    Public Matriz_Interm(10, 10) As Double
    Public Matriz_Interm2(10) As Double
    ''' <summary>
    ''' Per-production-year result equal to the column sum of Matriz_Interm divided by 1000.
    ''' </summary>
    Public Matriz_Final(100) As Double
    ''' <summary>
    ''' Read by Grava_Carbono at index i + inicio_matriz_credito - 1, so it must cover every index
    ''' that loop reaches.
    ''' </summary>
    Public Matriz_Vazao_75(10) As Double
    ''' <summary>
    ''' Indexed like the rows of Matriz_Vazao_Aterro; Carrega__Banco_Potencia_Aterro pairs element i
    ''' with the year in row i.
    ''' </summary>
    Public Matriz_Pot_Aterro(10) As Double
    Public Matriz_Foto_Aterro(1, 7) As String
    Public Matriz_Foto_ETE_Aterro(1, 7) As String
    ''' <summary>
    ''' Never resized, so its 101 rows limit Interv_Producao to at most 100 in the routines that
    ''' fill and save it; column 0 is the year and column 1 the flow.
    ''' </summary>
    Public Matriz_Vazao_Aterro(100, 1) As String
    Public Matriz_Fluxo_Aterro(10) As String
    ''' <summary>
    ''' Filled in Main with the Estados and Municipios tables, both linked by Codigo_UF.
    ''' </summary>
    Public dsProducts1 As New DataSet()
    Public dsProducts2 As New DataSet()

#Region "Subs & Funcs"
    ''' <summary>
    ''' Start of the program: loads the constants and the state and municipality lists, then runs the
    ''' main window until it closes.
    ''' </summary>
    Public Sub Main()
        endereco_bd = Application.StartupPath
        ' Taken from the system clock once at startup.
        Ano_Atual = Now.Year
        ' All four constant loads finish before the first window opens, so forms that read these
        ' globals see database values rather than initializer defaults.
        Carrega_Constantes()
        Carrega_Constantes_Reaproveitamento()
        Carrega_Constantes_Gas()
        Carrega_Constantes_Eletricidade()
        ' Fill opens and closes conexao on its own because the connection is closed at that point.
        Dim Estados As New OleDb.OleDbDataAdapter("SELECT Codigo_UF, Sigla FROM Estados ORDER BY Sigla", conexao)
        Estados.Fill(dsProducts1, "Estados")
        Dim Municipios As New OleDb.OleDbDataAdapter("SELECT Codigo_UF, Nome_Municipio FROM Municipios ORDER BY Nome_Municipio", conexao)
        Municipios.Fill(dsProducts2, "Municipios")
        ' Blocks until frm_Principal closes, which ends the application.
        Application.Run(frm_Principal)
    End Sub

    ''' <summary>
    ''' Copies the first row of Configuracao into the Pot_/GLP_ globals; further rows are ignored,
    ''' an empty table leaves the fields unchanged, and a null column fails when converted to
    ''' Integer.
    ''' </summary>
    Public Sub Carrega_Constantes()

        Dim csql As New OleDb.OleDbConnection(sConnection)
        Dim strSQL As String
        strSQL = "SELECT * FROM Configuracao"
        Dim cmd As New OleDb.OleDbCommand(strSQL, csql)
        csql.Open()
        Dim ler As OleDb.OleDbDataReader
        ler = cmd.ExecuteReader()
        If ler.Read Then
            Numero_quateirao = ler("Numero_quateirao")
            Pot_Residencia = ler("Pot_Residencia")
            Pot_Comercio = ler("Pot_Comercio")
            GLP_Residencia = ler("GLP_Residencia")
            GLP_Comercio = ler("GLP_Comercio")
            Pot_Geladeira = ler("Pot_Geladeira")
            Pot_Microondas = ler("Pot_Microondas")
            Pot_Fluorescente = ler("Pot_Fluorescente")
            Pot_Incandescente = ler("Pot_Incandescente")
            Pot_Ar_Parede = ler("Pot_Ar_Parede")
            Pot_Ar_Split = ler("Pot_Ar_Split")
            Pot_Ventilador = ler("Pot_Ventilador")
            Pot_Chuveiro = ler("Pot_Chuveiro")
            Pot_Torneira = ler("Pot_Torneira")
            Pot_Aquecedor = ler("Pot_Aquecedor")
            Pot_Aerador = ler("Pot_Aerador")
        End If
        csql.Close()
    End Sub

    ''' <summary>
    ''' Precomputes e^(-k·n) for n from 0 to Interv_Producao into Matriz_Exponencial, so the
    ''' Carrega_Matriz_Final* routines need it to run first with the same k and interval.
    ''' </summary>
    Public Sub Chama_expoema()
        ReDim Matriz_Exponencial(Interv_Producao)
        Dim k As Integer
        For k = 0 To Interv_Producao
            ' With k = 0.05 and n = 10 the entry is e^-0.5 ≈ 0.6065; because the array holds
            ' strings, the number is stored as text.
            Matriz_Exponencial(k) = 2.71828182845905 ^ (-Cons_Media_Deposicao_RS_Anual * k)
        Next k
    End Sub

    ''' <summary>
    ''' Reads one row of unit costs; when the table is empty the Integer fields keep their
    ''' initializer values (uni_Dreno 300, uni_Queimador 195000 and so on) and the Decimal ones stay
    ''' 0.
    ''' </summary>
    Public Sub Carrega_Constantes_Reaproveitamento()

        Dim csql As New OleDb.OleDbConnection(sConnection)
        Dim strSQL As String
        strSQL = "SELECT * FROM Const_Reaproveitamento"
        Dim cmd As New OleDb.OleDbCommand(strSQL, csql)
        csql.Open()
        Dim ler As OleDb.OleDbDataReader
        ler = cmd.ExecuteReader()
        If ler.Read Then
            uni_Dreno = ler("uni_Dreno")
            uni_Tubulacao = ler("uni_Tubulacao")
            uni_Compressao = ler("uni_Compressao")
            uni_Gasometro = ler("uni_Gasometro")
            uni_Queimador = ler("uni_Queimador")
            uni_Transporte = ler("uni_Transporte")
            uni_H2o = ler("uni_H2o")
            uni_H2s = ler("uni_H2s")
            uni_Co2 = ler("uni_Co2")
        End If
        csql.Close()
    End Sub

    ''' <summary>
    ''' Copies the first Const_Gas row into the ad_/novo_ globals; any further rows are ignored.
    ''' </summary>
    Public Sub Carrega_Constantes_Gas()

        Dim csql As New OleDb.OleDbConnection(sConnection)
        Dim strSQL As String
        strSQL = "SELECT * FROM Const_Gas"
        Dim cmd As New OleDb.OleDbCommand(strSQL, csql)
        csql.Open()
        Dim ler As OleDb.OleDbDataReader
        ler = cmd.ExecuteReader()
        If ler.Read Then
            ad_coccao = ler("ad_coccao")
            novo_coccao = ler("novo_coccao")
            ad_caldeira = ler("ad_caldeira")
            novo_caldeira = ler("novo_caldeira")
            ad_veicular = ler("ad_veicular")
            novo_veicular = ler("novo_veicular")
            ad_iluminacao = ler("ad_iluminacao")
            novo_iluminacao = ler("novo_iluminacao")
            ad_chorume = ler("ad_chorume")
            novo_chorume = ler("novo_chorume")
        End If
        csql.Close()
    End Sub

    ''' <summary>
    ''' Copies the first Const_Eletricidade row, mapping each uni_-prefixed column to the field of
    ''' the same name without the prefix.
    ''' </summary>
    Public Sub Carrega_Constantes_Eletricidade()

        Dim csql As New OleDb.OleDbConnection(sConnection)
        Dim strSQL As String
        strSQL = "SELECT * FROM Const_Eletricidade"
        Dim cmd As New OleDb.OleDbCommand(strSQL, csql)
        csql.Open()
        Dim ler As OleDb.OleDbDataReader
        ler = cmd.ExecuteReader()
        If ler.Read Then
            grupo_nacional = ler("uni_grupo_nacional")
            grupo_diesel = ler("uni_grupo_diesel")
            gas_importado = ler("uni_gas_importado")
            micro_turbina = ler("uni_micro_turbina")
            turbina_gas = ler("uni_turbina_gas")
        End If
        csql.Close()
    End Sub

    ''' <summary>
    ''' Maps a zero-based month index to its Portuguese name, so 0 gives "Janeiro" and 11 gives
    ''' "Dezembro"; any other value leaves the untyped return as Nothing.
    ''' </summary>
    Public Function Procura_Mes(ByVal Mes As Integer)
        Select Case Mes
            Case 0
                Procura_Mes = "Janeiro"
            Case 1
                Procura_Mes = "Fevereiro"
            Case 2
                Procura_Mes = "Março"
            Case 3
                Procura_Mes = "Abril"
            Case 4
                Procura_Mes = "Maio"
            Case 5
                Procura_Mes = "Junho"
            Case 6
                Procura_Mes = "Julho"
            Case 7
                Procura_Mes = "Agosto"
            Case 8
                Procura_Mes = "Setembro"
            Case 9
                Procura_Mes = "Outubro"
            Case 10
                Procura_Mes = "Novembro"
            Case 11
                Procura_Mes = "Dezembro"
        End Select
    End Function

    ''' <summary>
    ''' Formats a date while it is typed: it appends "/" after 2 and 5 trimmed characters, so "12"
    ''' becomes "12/" and "12/05" becomes "12/05/". It sets no return value and works only through
    ''' the TextBox.
    ''' </summary>
    Public Function Data(ByVal Campo As TextBox) As String
        If Len(Campo.Text.Trim) = 2 Or Len(Campo.Text.Trim) = 5 Then
            Campo.Text = Campo.Text & "/"
            ' Assigning Text moves the caret to the start, so it is put back at the end to keep
            ' typing after the separator.
            Campo.SelectionStart = Len(Campo.Text)
        ElseIf Len(Campo.Text.Trim) = 9 Then
            ' At 9 trimmed characters the entry counts as complete and focus moves to the next
            ' control through a simulated Tab key.
            SendKeys.Send("{Tab}")
        End If
    End Function

    ''' <summary>
    ''' Inserts the postal-code hyphen after 5 characters ("12345" becomes "12345-") and moves on
    ''' with Tab at 8 trimmed characters, with the same caret handling as Data.
    ''' </summary>
    Public Function CEP(ByVal Campo As TextBox) As String
        If Len(Campo.Text.Trim) = 5 Then
            Campo.Text = Campo.Text & "-"
            Campo.SelectionStart = Len(Campo.Text)
        ElseIf Len(Campo.Text.Trim) = 8 Then
            SendKeys.Send("{Tab}")
        End If
    End Function

    ''' <summary>
    ''' Adds a space after a 3-character prefix and a hyphen at 8 trimmed characters, so "123 4567"
    ''' becomes "123 4567-"; at 12 trimmed characters focus moves on with Tab.
    ''' </summary>
    Public Function Telefone(ByVal Campo As TextBox) As String
        If Len(Campo.Text.Trim) = 3 Then
            Campo.Text = Campo.Text & " "
            Campo.SelectionStart = Len(Campo.Text)
        End If
        ' Runs as a separate If after the space check, so one call can add at most one space and
        ' then test the same text again for the hyphen.
        If Len(Campo.Text.Trim) = 8 Then
            Campo.Text = Campo.Text & "-"
            Campo.SelectionStart = Len(Campo.Text)
        ElseIf Len(Campo.Text.Trim) = 12 Then
            SendKeys.Send("{Tab}")
        End If
    End Function

    ''' <summary>
    ''' Variant of the landfill flow calculation: deposits 20 or more years old take the last
    ''' Matriz_Fluxo_Aterro value times 1000 without the methane-fraction factor, and younger
    ''' deposits use Matriz_Fluxo_Anual like Carrega_Matriz_Final2. Chama_expoema must have run
    ''' first.
    ''' </summary>
    Public Sub Carrega_Matriz_Final1()
        Dim Ano_Atual As Double
        Dim Ano_Deposicao As Double
        Dim Inv_ano As Double
        Dim i As Double
        ' ReDim without Preserve zeroes the whole matrix, including the cells where production
        ' comes before deposition.
        ReDim Matriz_Interm(Interv_Deposicao, Interv_Producao)
        For Ano_Atual = 0 To Interv_Producao Step 1
            For Ano_Deposicao = 0 To Interv_Deposicao Step 1
                ' Waste cannot produce gas before the year it is deposited, so only cells whose
                ' production year is at or after the deposit year receive a value.
                If Ano_Atual - Ano_Deposicao >= 0 Then
                    Inv_ano = Ano_Atual - Ano_Deposicao
                    ' Index 0 is reset to 1 = e^0, the same value Chama_expoema already stored
                    ' there.
                    If Inv_ano = 0 Then
                        Matriz_Exponencial(Inv_ano) = 1
                    End If
                    ' The test is on age: Inv_ano = 20 takes this branch, while 19 takes the
                    ' Matriz_Fluxo_Anual branch.
                    If Inv_ano > 19 Then
                        Matriz_Interm(Ano_Deposicao, Ano_Atual) = (Cons_Media_Deposicao_RS_Anual * Potencial_Geracao_Met * (Matriz_Fluxo_Aterro(Interv_Deposicao) * 1000) * CDbl(Matriz_Exponencial(Inv_ano)))
                    Else
                        ' Cell value is k × (Fracao_Metano/100) × Potencial_Geracao_Met ×
                        ' deposit-year flow × e^(-k·age).
                        Matriz_Interm(Ano_Deposicao, Ano_Atual) = (Cons_Media_Deposicao_RS_Anual * (Fracao_Metano / 100) * Potencial_Geracao_Met * CDbl(Matriz_Fluxo_Anual(Ano_Deposicao)) * CDbl(Matriz_Exponencial(Inv_ano)))
                    End If
                Else
                    ' Sets the cells where production comes before deposition to zero explicitly.
                    Matriz_Interm(Ano_Deposicao, Ano_Atual) = 0
                End If
            Next
        Next

        ' After the loop Ano_Atual equals Interv_Producao + 1, so the new zeroed array has room
        ' for every production index used below.
        ReDim Matriz_Interm2(Ano_Atual)
        For Ano_Atual = 0 To Interv_Producao Step 1
            For Ano_Deposicao = 0 To Interv_Deposicao Step 1
                ' Each production year sums the contributions of all deposit years.
                Matriz_Interm2(Ano_Atual) += Matriz_Interm(Ano_Deposicao, Ano_Atual)
            Next

        Next

        ' Empties Matriz_Vazao with the new bounds, so any monthly ETE flows held there before
        ' this call are lost.
        ReDim Matriz_Vazao(Interv_Producao, 1)
        ReDim Matriz_Final(Interv_Producao)
        For i = 0 To Interv_Producao
            ' Dividing by 1,000,000 and then multiplying by 1000 divides by 1000 overall: a sum of
            ' 5000 gives 5.
            Matriz_Final(i) = (Matriz_Interm2(i) / 1000000)
            Matriz_Final(i) *= 1000
            ' Writes into the fixed 101-row Matriz_Vazao_Aterro, which is not resized here; i is a
            ' Double, so year and flow are stored as the text of those numbers.
            Matriz_Vazao_Aterro(i, 0) = (i + Ano_Inicial_Deposicao)
            Matriz_Vazao_Aterro(i, 1) = Matriz_Final(i)
        Next

    End Sub

    ''' <summary>
    ''' Landfill flow from collected waste: each cell is k × L0 × (Fracao_Metano/100) ×
    ''' Matriz_Lixo_Coletado(deposit year) × e^(-k·age). Chama_expoema must run first, and
    ''' Matriz_Lixo_Coletado needs Interv_Deposicao + 1 entries.
    ''' </summary>
    Public Sub Carrega_Matriz_Final()
        Dim Ano_Atual As Double
        Dim Ano_Deposicao As Double
        Dim Inv_ano As Double
        Dim i As Double

        ReDim Matriz_Interm(Interv_Deposicao, Interv_Producao)
        For Ano_Atual = 0 To Interv_Producao Step 1
            For Ano_Deposicao = 0 To Interv_Deposicao Step 1
                If Ano_Atual - Ano_Deposicao >= 0 Then
                    Inv_ano = Ano_Atual - Ano_Deposicao
                    If Inv_ano = 0 Then
                        Matriz_Exponencial(Inv_ano) = 1
                    End If
                    ' Example with k = 0.05, Potencial_Geracao_Met = 100, Fracao_Metano = 100 and
                    ' 1000 collected: age 0 gives 5000, age 1 gives 5000 × e^-0.05 ≈ 4756.1, which
                    ' becomes 5 and about 4.76 in Matriz_Final.
                    Matriz_Interm(Ano_Deposicao, Ano_Atual) = Cons_Media_Deposicao_RS_Anual * Potencial_Geracao_Met * (Fracao_Metano / 100) * CDbl(Matriz_Lixo_Coletado(Ano_Deposicao)) * CDbl(Matriz_Exponencial(Inv_ano))
                Else
                    Matriz_Interm(Ano_Deposicao, Ano_Atual) = 0
                End If
            Next
        Next

        ReDim Matriz_Interm2(Ano_Atual)
        For Ano_Atual = 0 To Interv_Producao Step 1
            For Ano_Deposicao = 0 To Interv_Deposicao Step 1
                Matriz_Interm2(Ano_Atual) += Matriz_Interm(Ano_Deposicao, Ano_Atual)
            Next

        Next

        ReDim Matriz_Vazao(Interv_Producao, 1)
        ReDim Matriz_Final(Interv_Producao)
        For i = 0 To Interv_Producao
            Matriz_Final(i) = (Matriz_Interm2(i) / 1000000)
            Matriz_Final(i) *= 1000
            Matriz_Vazao_Aterro(i, 0) = (i + Ano_Inicial_Deposicao)
            Matriz_Vazao_Aterro(i, 1) = Matriz_Final(i)
        Next

    End Sub

    ''' <summary>
    ''' Same calculation as Carrega_Matriz_Final, but the per-deposit-year quantity comes from
    ''' Matriz_Fluxo_Anual instead of Matriz_Lixo_Coletado.
    ''' </summary>
    Public Sub Carrega_Matriz_Final2()
        Dim Ano_Deposicao As Double
        Dim Ano_Atual As Double
        Dim Inv_ano As Double
        Dim i As Double

        ReDim Matriz_Interm(Interv_Deposicao, Interv_Producao)
        For Ano_Atual = 0 To Interv_Producao Step 1
            For Ano_Deposicao = 0 To Interv_Deposicao Step 1
                If Ano_Atual - Ano_Deposicao >= 0 Then
                    Inv_ano = Ano_Atual - Ano_Deposicao
                    If Inv_ano = 0 Then
                        Matriz_Exponencial(Inv_ano) = 1
                    End If
                    ' The factors are multiplied in a different order from Carrega_Matriz_Final,
                    ' which leaves the product the same apart from floating-point rounding.
                    Matriz_Interm(Ano_Deposicao, Ano_Atual) = Cons_Media_Deposicao_RS_Anual * (Fracao_Metano / 100) * Potencial_Geracao_Met * CDbl(Matriz_Fluxo_Anual(Ano_Deposicao)) * CDbl(Matriz_Exponencial(Inv_ano))
                Else
                    Matriz_Interm(Ano_Deposicao, Ano_Atual) = 0
                End If
            Next
        Next

        ReDim Matriz_Interm2(Ano_Atual)
        For Ano_Atual = 0 To Interv_Producao Step 1
            For Ano_Deposicao = 0 To Interv_Deposicao Step 1
                Matriz_Interm2(Ano_Atual) += Matriz_Interm(Ano_Deposicao, Ano_Atual)
            Next

        Next

        ReDim Matriz_Vazao(Interv_Producao, 1)
        ReDim Matriz_Final(Interv_Producao)
        For i = 0 To Interv_Producao
            Matriz_Final(i) = (Matriz_Interm2(i) / 1000000)
            Matriz_Final(i) *= 1000
            Matriz_Vazao_Aterro(i, 0) = (i + Ano_Inicial_Deposicao)
            Matriz_Vazao_Aterro(i, 1) = Matriz_Final(i)
        Next

    End Sub

    ''' <summary>
    ''' Inserts the project header row and tells whether it was written. Images are written in
    ''' their own encoding (RawFormat). When imagem1 or imagem2 is empty, the matching stream stays
    ''' empty and an empty byte array is stored.
    ''' </summary>
    Public Function Carrega_BD_Projeto() As Boolean
        ' The arrays end up empty unless the matching picture is saved, so the Binary parameters
        ' always receive an array.
        Dim Pic_Unidade(), Pic_Municipio() As Byte
        Dim stream As New IO.MemoryStream
        ' Saving requires frm_LocalizacaoAterro and the image in its PictureBox to exist whenever
        ' the stored name is non-empty.
        If imagem2 <> "" Then
            frm_LocalizacaoAterro.PictureBox2.Image.Save(stream, frm_LocalizacaoAterro.PictureBox2.Image.RawFormat)
        End If

        ' ToArray is taken before Close, while the stream still holds the image bytes.
        Pic_Unidade = stream.ToArray()

        stream.Close()

        Dim stream2 As New IO.MemoryStream
        If imagem1 <> "" Then
            frm_LocalizacaoAterro.PictureBox1.Image.Save(stream2, frm_LocalizacaoAterro.PictureBox1.Image.RawFormat)
        End If

        Pic_Municipio = stream2.ToArray()

        stream2.Close()

        Dim strSQL As String
        ' The OleDb provider binds parameters by position rather than by name, so the Add calls
        ' below must follow this column order.
        strSQL = "INSERT INTO Projeto(" & _
              "Nome,Endereco,Cidade,Estado,Foto_Unidade,Pic_Unidade,Foto_Municipio,Pic_Municipio,Area,Bairro,Industria,Gasoduto" & _
              ") " & _
              "VALUES (@Nome,@Endereco,@Cidade,@Estado,@Foto_Unidade,@Pic_Unidade,@Foto_Municipio,@Pic_Municipio,@Area,@Bairro,@Industria,@Gasoduto)"
        Dim connect As New OleDb.OleDbConnection(sConnection)
        Dim cmd As New OleDb.OleDbCommand(strSQL, connect)
        Try
            Dim Nome As New OleDb.OleDbParameter("@Nome", OleDb.OleDbType.Char, 80)
            Nome.Value = Nome_ETE
            cmd.Parameters.Add(Nome)

            Dim end_Unid As New OleDb.OleDbParameter("@Endereco", OleDb.OleDbType.Char, 80)
            end_Unid.Value = End_ETE
            cmd.Parameters.Add(end_Unid)

            Dim cidade As New OleDb.OleDbParameter("@Cidade", OleDb.OleDbType.Char, 50)
            cidade.Value = Cid_ETE
            cmd.Parameters.Add(cidade)

            Dim estado As New OleDb.OleDbParameter("@Estado", OleDb.OleDbType.Char, 2)
            estado.Value = Est_ETE
            cmd.Parameters.Add(estado)

            Dim Foto_Unidade As New OleDb.OleDbParameter("@Foto_Unidade", OleDb.OleDbType.Char)
            Foto_Unidade.Value = imagem2
            cmd.Parameters.Add(Foto_Unidade)

            ' The image bytes go into Pic_Unidade, directly after their file name in Foto_Unidade,
            ' matching the column order.
            cmd.Parameters.Add(New OleDb.OleDbParameter("@Pic_Unidade", OleDb.OleDbType.Binary)).Value = Pic_Unidade

            Dim Foto_Municipio As New OleDb.OleDbParameter("@Foto_Municipio", OleDb.OleDbType.Char)
            Foto_Municipio.Value = imagem1
            cmd.Parameters.Add(Foto_Municipio)

            cmd.Parameters.Add(New OleDb.OleDbParameter("@Pic_Municipio", OleDb.OleDbType.Binary)).Value = Pic_Municipio

            Dim Area As New OleDb.OleDbParameter("@Area", OleDb.OleDbType.Numeric)
            Area.Value = Area_Aterro
            cmd.Parameters.Add(Area)

            Dim Bairro As New OleDb.OleDbParameter("@Bairro", OleDb.OleDbType.Char)
            Bairro.Value = Bairro_Aterro
            cmd.Parameters.Add(Bairro)

            Dim Industria As New OleDb.OleDbParameter("@Industria", OleDb.OleDbType.Char)
            Industria.Value = Industria_Aterro
            cmd.Parameters.Add(Industria)

            Dim Gasoduto As New OleDb.OleDbParameter("@Gasoduto", OleDb.OleDbType.Char)
            Gasoduto.Value = Gasoduto_Aterro
            cmd.Parameters.Add(Gasoduto)

            Dim Num_Drenos As New OleDb.OleDbParameter("@Num_Dreno", OleDb.OleDbType.Char)
            Num_Drenos.Value = num_dreno
            cmd.Parameters.Add(Num_Drenos)

            ' The connection opens only after every parameter is attached; a failure before this
            ' point still reaches the Catch.
            connect.Open()

            cmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            ' Any failure is shown to the user and not rethrown; the caller stops on False.
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ' Finally closes the connection on both the True and the False paths; Close on a
            ' connection that never opened does nothing.
            connect.Close()
        End Try

    End Function

    ''' <summary>
    ''' Sets Num_Cod_Projeto to the highest Codigo_Unid, which is the header row just inserted only
    ''' when no other insert into Projeto happened in between; it must run after Carrega_BD_Projeto
    ''' and before the child-table inserts.
    ''' </summary>
    Public Sub Carrega_Ler_MAX_COD_ID()
        Dim strSQL As String
        strSQL = "select max(Codigo_Unid) from projeto"
        Dim connect As New OleDb.OleDbConnection(sConnection)
        Dim cmd As New OleDb.OleDbCommand(strSQL, connect)
        connect.Open()
        Dim ler As OleDb.OleDbDataReader
        ler = cmd.ExecuteReader
        ' MAX returns a single row; on an empty Projeto table that value is null, and assigning it
        ' to the Integer field fails.
        While ler.Read()
            Num_Cod_Projeto = ler(0)
        End While
        ler.Close()
        connect.Close()
    End Sub

    ''' <summary>
    ''' Inserts one Contato row for each of the first numero_Cont_ETE rows of Contato_ETE, each
    ''' through its own connection opened and closed per row; a count of 0 writes nothing.
    ''' </summary>
    Public Sub carrega_banco_Contato()
        'carregando o banco de dados da ETE endindo na tabela contato
        Dim i As Integer
        Dim cmd As OleDb.OleDbCommand
        Dim A As OleDb.OleDbParameter
        Dim B As OleDb.OleDbParameter
        Dim C As OleDb.OleDbParameter
        Dim D As OleDb.OleDbParameter
        Dim E As OleDb.OleDbParameter
        Dim F As OleDb.OleDbParameter
        Dim G As OleDb.OleDbParameter
        Dim H As OleDb.OleDbParameter
        Dim J As OleDb.OleDbParameter
        Dim K As OleDb.OleDbParameter

        Dim strSQL As String
        Dim csql As OleDb.OleDbConnection
        For i = 0 To numero_Cont_ETE - 1 Step 1
            strSQL = "INSERT INTO Contato(" & _
                    "Codigo_Unid,Cont_Nome,Cont_Cargo,Cont_Email,Cont_Rua,Cont_Cidade,Cont_Estado,Cont_Cep,Cont_Tel_Comercial,Cont_Tel_Celular" & _
                    ")" & _
                    "VALUES (@Codigo_Unid,@Cont_Nome,@Cont_Cargo,@Cont_Email,@Cont_Rua,@Cont_Cidade,@Cont_Estado,@Cont_Cep,@Cont_Tel_Comercial,@Cont_Tel_Celular)"
            csql = New OleDb.OleDbConnection(sConnection)
            cmd = New OleDb.OleDbCommand(strSQL, csql)

            ' The letters are out of alphabetical order, but the Add calls follow the SQL column
            ' order, which positional binding requires.
            A = New OleDb.OleDbParameter("@Codigo_Unid", OleDb.OleDbType.Integer, 4)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            F = New OleDb.OleDbParameter("@Cont_Nome", OleDb.OleDbType.Char, 50)
            F.Value = Contato_ETE(i, 0)
            cmd.Parameters.Add(F)

            B = New OleDb.OleDbParameter("@Cont_Cargo", OleDb.OleDbType.Char, 50)
            B.Value = Contato_ETE(i, 1)
            cmd.Parameters.Add(B)

            E = New OleDb.OleDbParameter("@Cont_Email", OleDb.OleDbType.Char, 50)
            E.Value = Contato_ETE(i, 2)
            cmd.Parameters.Add(E)

            G = New OleDb.OleDbParameter("@Cont_Rua", OleDb.OleDbType.Char, 100)
            G.Value = Contato_ETE(i, 3)
            cmd.Parameters.Add(G)

            D = New OleDb.OleDbParameter("@Cont_Cidade", OleDb.OleDbType.Char, 50)
            D.Value = Contato_ETE(i, 4)
            cmd.Parameters.Add(D)

            H = New OleDb.OleDbParameter("@Cont_Estado", OleDb.OleDbType.Char, 20)
            H.Value = Contato_ETE(i, 5)
            cmd.Parameters.Add(H)

            C = New OleDb.OleDbParameter("@Cont_Cep", OleDb.OleDbType.Char, 20)
            C.Value = Contato_ETE(i, 6)
            cmd.Parameters.Add(C)

            J = New OleDb.OleDbParameter("@Cont_Tel_Comercial", OleDb.OleDbType.Char, 30)
            J.Value = Contato_ETE(i, 7)
            cmd.Parameters.Add(J)

            K = New OleDb.OleDbParameter("@Cont_Tel_Celular", OleDb.OleDbType.Char, 30)
            K.Value = Contato_ETE(i, 8)
            cmd.Parameters.Add(K)


            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next
    End Sub


    ''' <summary>
    ''' Writes one Foto row for each of the first num_fot_ete rows of Matriz_Foto_ETE, keyed by
    ''' Num_Cod_Projeto; only the file name and caption columns are used.
    ''' </summary>
    Public Sub carrega_banco_Registro_Fotografico()
        'carregando o banco de dados da Foto_ETE
        Dim i As Integer

        Dim cmd As OleDb.OleDbCommand
        Dim A As OleDb.OleDbParameter
        Dim B As OleDb.OleDbParameter
        Dim C As OleDb.OleDbParameter
        Dim strSQL As String
        Dim csql As OleDb.OleDbConnection
        For i = 0 To num_fot_ete - 1 Step 1
            strSQL = "INSERT INTO Foto(" & _
                    "Codigo_Unid,Foto,Legenda) VALUES (@Codigo_Unid,@Foto,@Legenda)"

            csql = New OleDb.OleDbConnection(sConnection)
            cmd = New OleDb.OleDbCommand(strSQL, csql)
            A = New OleDb.OleDbParameter("@Codigo_Unid", OleDb.OleDbType.Integer, 4)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            B = New OleDb.OleDbParameter("@Foto", OleDb.OleDbType.Char, 50)
            B.Value = Matriz_Foto_ETE(i, 0)
            cmd.Parameters.Add(B)

            C = New OleDb.OleDbParameter("@Legenda", OleDb.OleDbType.Char, 50)
            C.Value = Matriz_Foto_ETE(i, 1)
            cmd.Parameters.Add(C)



            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next
    End Sub

    ''' <summary>
    ''' Writes num_Trat(0) rows from Tratamentos_primarios with the fixed label "Primário"; the
    ''' secondary and tertiary routines repeat this with their own array and label.
    ''' </summary>
    Public Sub Carrega__Banco_Tipo_Tratamento_Primario()
        'carregando o banco de dados da ETE endindo na tabela contato
        Dim i As Integer
        Dim cmd As OleDb.OleDbCommand
        Dim A As OleDb.OleDbParameter
        Dim B As OleDb.OleDbParameter
        Dim C As OleDb.OleDbParameter
        Dim D As OleDb.OleDbParameter
        Dim E As OleDb.OleDbParameter
        Dim strSQL As String
        Dim csql As OleDb.OleDbConnection
        For i = 0 To num_Trat(0) - 1 Step 1
            strSQL = "INSERT INTO Tipo_Tratamento(" & _
                    "Cod_Unid,Tratamento,Tipo,Capacidade,Potencia)VALUES (@Cod_Unid,@Tratamento,@Tipo,@Capacidade,@Potencia)"
            csql = New OleDb.OleDbConnection(sConnection)
            cmd = New OleDb.OleDbCommand(strSQL, csql)
            A = New OleDb.OleDbParameter("@Cod_Unid", OleDb.OleDbType.Integer, 4)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            C = New OleDb.OleDbParameter("@Tratamento", OleDb.OleDbType.Char, 20)
            ' The level label is a constant, and it is how rows of the three levels are told apart
            ' in the shared Tipo_Tratamento table.
            C.Value = "Primário"
            cmd.Parameters.Add(C)

            D = New OleDb.OleDbParameter("@Tipo", OleDb.OleDbType.Char, 100)
            D.Value = Tratamentos_primarios(i, 0)
            cmd.Parameters.Add(D)


            B = New OleDb.OleDbParameter("@Capacidade", OleDb.OleDbType.Char, 20)
            B.Value = Tratamentos_primarios(i, 1)
            cmd.Parameters.Add(B)

            E = New OleDb.OleDbParameter("@Potencia", OleDb.OleDbType.Char, 100)
            E.Value = Tratamentos_primarios(i, 2)
            cmd.Parameters.Add(E)

            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next
    End Sub

    ''' <summary>
    ''' Uses num_Trat(1) and Tratamentos_secundarios, labelled "Secundário".
    ''' </summary>
    Public Sub Carrega__Banco_Tipo_Tratamento_Segundario()
        'carregando o banco de dados da ETE endindo na tabela contato
        Dim i As Integer
        Dim cmd As OleDb.OleDbCommand
        Dim A As OleDb.OleDbParameter
        Dim B As OleDb.OleDbParameter
        Dim C As OleDb.OleDbParameter
        Dim D As OleDb.OleDbParameter
        Dim E As OleDb.OleDbParameter
        Dim strSQL As String
        Dim csql As OleDb.OleDbConnection
        For i = 0 To num_Trat(1) - 1 Step 1
            strSQL = "INSERT INTO Tipo_Tratamento(" & _
                    "Cod_Unid,Tratamento,Tipo,Capacidade,Potencia)VALUES (@Cod_Unid,@Tratamento,@Tipo,@Capacidade,@Potencia)"
            csql = New OleDb.OleDbConnection(sConnection)
            cmd = New OleDb.OleDbCommand(strSQL, csql)
            A = New OleDb.OleDbParameter("@Cod_Unid", OleDb.OleDbType.Integer, 4)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            C = New OleDb.OleDbParameter("@Tratamento", OleDb.OleDbType.Char, 20)
            C.Value = "Secundário"
            cmd.Parameters.Add(C)

            D = New OleDb.OleDbParameter("@Tipo", OleDb.OleDbType.Char, 100)
            D.Value = Tratamentos_secundarios(i, 0)
            cmd.Parameters.Add(D)


            B = New OleDb.OleDbParameter("@Capacidade", OleDb.OleDbType.Char, 20)
            B.Value = Tratamentos_secundarios(i, 1)
            cmd.Parameters.Add(B)

            E = New OleDb.OleDbParameter("@Potencia", OleDb.OleDbType.Char, 100)
            E.Value = Tratamentos_secundarios(i, 2)
            cmd.Parameters.Add(E)

            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next
    End Sub

    ''' <summary>
    ''' Uses num_Trat(2) and Tratamentos_terciarios, labelled "Terciário".
    ''' </summary>
    Public Sub Carrega__Banco_Tipo_Tratamento_Terciario()
        'carregando o banco de dados da ETE endindo na tabela contato
        Dim i As Integer
        Dim cmd As OleDb.OleDbCommand
        Dim A As OleDb.OleDbParameter
        Dim B As OleDb.OleDbParameter
        Dim C As OleDb.OleDbParameter
        Dim D As OleDb.OleDbParameter
        Dim E As OleDb.OleDbParameter
        Dim strSQL As String
        Dim csql As OleDb.OleDbConnection
        For i = 0 To num_Trat(2) - 1 Step 1
            strSQL = "INSERT INTO Tipo_Tratamento(" & _
                    "Cod_Unid,Tratamento,Tipo,Capacidade,Potencia) VALUES (@Cod_Unid,@Tratamento,@Tipo,@Capacidade,@Potencia)"
            csql = New OleDb.OleDbConnection(sConnection)
            cmd = New OleDb.OleDbCommand(strSQL, csql)
            A = New OleDb.OleDbParameter("@Cod_Unid", OleDb.OleDbType.Integer, 4)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            C = New OleDb.OleDbParameter("@Tratamento", OleDb.OleDbType.Char, 20)
            C.Value = "Terciário"
            cmd.Parameters.Add(C)

            D = New OleDb.OleDbParameter("@Tipo", OleDb.OleDbType.Char, 100)
            D.Value = Tratamentos_terciarios(i, 0)
            cmd.Parameters.Add(D)


            B = New OleDb.OleDbParameter("@Capacidade", OleDb.OleDbType.Char, 20)
            B.Value = Tratamentos_terciarios(i, 1)
            cmd.Parameters.Add(B)

            E = New OleDb.OleDbParameter("@Potencia", OleDb.OleDbType.Char, 100)
            E.Value = Tratamentos_terciarios(i, 2)
            cmd.Parameters.Add(E)

            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next
    End Sub

    ''' <summary>
    ''' Writes numdados monthly flows from Matriz_Vazao, so Matriz_Vazao must still hold them, with
    ''' at least numdados rows, when this runs.
    ''' </summary>
    Public Sub Carrega__Banco_Vazao_ETE()

        Dim i As Integer
        Dim cmd As OleDb.OleDbCommand
        Dim A As OleDb.OleDbParameter
        Dim B As OleDb.OleDbParameter
        Dim C As OleDb.OleDbParameter
        Dim strSQL As String
        Dim csql As OleDb.OleDbConnection
        For i = 0 To numdados - 1 Step 1
            strSQL = "INSERT INTO Vazao_ETE(" & _
                    "Cod_Unid,Mes,Vazao) VALUES (@Cod_Unid,@Mes,@Vazao)"
            csql = New OleDb.OleDbConnection(sConnection)
            cmd = New OleDb.OleDbCommand(strSQL, csql)
            A = New OleDb.OleDbParameter("@Cod_Unid", OleDb.OleDbType.Integer, 4)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            B = New OleDb.OleDbParameter("@Mes", OleDb.OleDbType.Char, 30)
            B.Value = Matriz_Vazao(i, 0)
            cmd.Parameters.Add(B)

            ' The flow is text in the array; the provider converts it to a Decimal value when the
            ' command runs.
            C = New OleDb.OleDbParameter("@Vazao", OleDb.OleDbType.Decimal, 9)
            C.Value = Matriz_Vazao(i, 1)
            cmd.Parameters.Add(C)
            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next
    End Sub

    ''' <summary>
    ''' Writes Interv_Producao + 1 rows from Matriz_Vazao_Aterro on a single connection, opened once
    ''' before the loop, rather than one connection per row.
    ''' </summary>
    Public Sub Carrega__Banco_Vazao_Aterro()

        Dim Cn As New OleDbConnection(sConnection)
        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim Y As OleDbParameter
        Dim X As OleDbParameter
        Dim Z As OleDbParameter
        Dim W As OleDbParameter

        Dim strSQL As String

        Cn.Open()
        For i = 0 To Interv_Producao Step 1
            strSQL = "INSERT INTO Vazao_Aterro(" & _
                    "Cod_Unid,Ano,Vazao,Vazao_H) VALUES (@Cod_Unid,@Ano,@Vazao,@Vazao_H)"
            cmd = New OleDbCommand(strSQL, Cn)
            X = New OleDbParameter("@Cod_Unid", OleDbType.Integer, 4)
            X.Value = Num_Cod_Projeto
            cmd.Parameters.Add(X)

            Y = New OleDbParameter("@Ano", OleDbType.Numeric)
            ' Column 0 holds the year, placed there by the Carrega_Matriz_Final* routines.
            Y.Value = Matriz_Vazao_Aterro(i, 0)
            cmd.Parameters.Add(Y)

            Z = New OleDbParameter("@Vazao", OleDbType.Char)
            Z.Value = Matriz_Vazao_Aterro(i, 1)
            cmd.Parameters.Add(Z)

            W = New OleDbParameter("@Vazao_H", OleDbType.Char)
            ' The second figure is the flow divided by 8.76, so 876 is saved as 100.
            W.Value = CDbl(Matriz_Vazao_Aterro(i, 1)) / 8.76
            cmd.Parameters.Add(W)
            cmd.ExecuteNonQuery()
        Next
        Cn.Close()
    End Sub

    ''' <summary>
    ''' Writes one Potencia_Aterro row per production year, pairing Matriz_Pot_Aterro(i) with the
    ''' year in Matriz_Vazao_Aterro(i, 0).
    ''' </summary>
    Public Sub Carrega__Banco_Potencia_Aterro()

        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim Y As OleDbParameter
        Dim X As OleDbParameter
        Dim Z As OleDbParameter
        Dim K As OleDbParameter
        Dim W As OleDbParameter
        Dim strSQL As String
        Dim csql As OleDbConnection
        For i = 0 To Interv_Producao Step 1
            strSQL = "INSERT INTO Potencia_Aterro(" & _
                    "Cod_Unid,Ano,Potencia_Fornecida,Potencia_Util,Potencia_Btu) VALUES (@Cod_Unid,@Ano,@Potencia_Fornecida,@Potencia_Util,@Potencia_Btu)"
            csql = New OleDbConnection(sConnection)
            cmd = New OleDbCommand(strSQL, csql)
            X = New OleDbParameter("@Cod_Unid", OleDbType.Integer, 4)
            X.Value = Num_Cod_Projeto
            cmd.Parameters.Add(X)

            Y = New OleDbParameter("@Ano", OleDbType.Integer, 4)
            Y.Value = Matriz_Vazao_Aterro(i, 0)
            cmd.Parameters.Add(Y)

            K = New OleDbParameter("@Potencia_Fornecida", OleDbType.Char)
            ' The "0#.00" pattern gives two decimals and at least two integer digits, so 5.678
            ' becomes "05.68".
            K.Value = Format(Matriz_Pot_Aterro(i), "0#.00")
            cmd.Parameters.Add(K)

            Z = New OleDbParameter("@Potencia_Util", OleDbType.Char)
            ' The usable power is the supplied power times Rend, so 100 with Rend 0.3 gives
            ' "30.00".
            Z.Value = Format(Matriz_Pot_Aterro(i) * Rend, "0#.00")
            cmd.Parameters.Add(Z)

            W = New OleDbParameter("@Potencia_Btu", OleDbType.Char)
            ' JS_MMBTUh is 3.4121, so 100 becomes 341.21. Unlike the two figures above, this one is
            ' not formatted.
            W.Value = Matriz_Pot_Aterro(i) * JS_MMBTUh
            cmd.Parameters.Add(W)
            csql.Open()
            cmd.ExecuteNonQuery()
            csql.Close()
        Next

    End Sub

    ''' <summary>
    ''' Inserts one Constantes row holding the project's inputs and results. Any error is only shown
    ''' in a message box, so callers cannot tell whether the row was written.
    ''' </summary>
    Public Sub Grava_Const()

        Try
            Dim cmd As OleDbCommand
            Dim C As OleDbParameter
            Dim D As OleDbParameter
            Dim E As OleDbParameter
            Dim F As OleDbParameter
            Dim G As OleDbParameter
            Dim H As OleDbParameter
            Dim I As OleDbParameter
            Dim J As OleDbParameter
            Dim K As OleDbParameter
            Dim L As OleDbParameter
            Dim M As OleDbParameter
            Dim N As OleDbParameter
            Dim O As OleDbParameter
            Dim P As OleDbParameter
            Dim Q As OleDbParameter
            Dim R As OleDbParameter
            Dim S As OleDbParameter
            Dim T As OleDbParameter
            Dim U As OleDbParameter
            Dim V As OleDbParameter
            Dim W As OleDbParameter
            Dim X As OleDbParameter
            Dim Y As OleDbParameter
            Dim Z As OleDbParameter
            Dim AA As OleDbParameter
            Dim AB As OleDbParameter
            Dim AC As OleDbParameter
            Dim AD As OleDbParameter
            Dim AE As OleDbParameter
            Dim AF As OleDbParameter
            Dim AG As OleDbParameter
            Dim AH As OleDbParameter
            Dim strSQL As String
            strSQL = "INSERT INTO Constantes(" & _
                    "Cod_Unid,Ano_Inicial,Ano_Final,Ano_Final_Calculo,Emp_Consultor,Consultor,Diametro,Tam_Tubulacao,Fluxo_Residuo,Resd_Aterrado,Cap_Massica,Num_Dreno,Potencial_Geracao_Met,Cons_Media_Deposicao_RS_Anual,Fracao_Metano,Pop_atend,Tx_Cres_Pop,Tx_Geracao,Tx_Coleta,Tx_Eficiencia_coleta,Bio_ele_int, Bio_ele_ext, Bio_ele_venda, Bio_gas_int, Bio_gas_ext, Bio_gas_venda,Utilizacao_Consumo_ELE_Gas,ano_inicial_car,ano_final_car,ano_final_energia_eletricia,Valor_Credito_Carbono,rend) VALUES (@Cod_Unid,@Ano_Inicial,@Ano_Final,@Ano_Final_Calculo,@Emp_Consultor,@Consultor,@Diametro,@Tam_Tubulacao,@Fluxo_Residuo,@Resd_Aterrado,@Cap_Massica,@Num_Dreno,@Potencial_Geracao_Met,@Cons_Media_Deposicao_RS_Anual,@Fracao_Metano,@Pop_atend,@Tx_Cres_Pop,@Tx_Geracao,@Tx_Coleta,@Tx_Eficiencia_coleta,@Bio_ele_int,@Bio_ele_ext,@Bio_ele_venda,@Bio_gas_int,@Bio_gas_ext,@Bio_gas_venda,@Utilizacao_Consumo_ELE_Gas,@ano_inicial_car,@ano_final_car,@ano_final_energia_eletricia,@Valor_Credito_Carbono,@rend)"
            Dim connect As New OleDbConnection(sConnection)
            cmd = New OleDbCommand(strSQL, connect)


            ' Single-letter parameter names are arbitrary; the Add order matches the 32 columns of
            ' the INSERT, and the trailing spaces in some names below do not matter because
            ' binding is positional.
            P = New OleDbParameter("@Cod_Unid", OleDbType.Double)
            P.Value = Num_Cod_Projeto
            cmd.Parameters.Add(P)

            G = New OleDbParameter("@Ano_Inicial", OleDbType.Double)
            G.Value = Ano_Inicial_Deposicao
            cmd.Parameters.Add(G)

            C = New OleDbParameter("@Ano_Final", OleDbType.Double)
            C.Value = Ano_Final_de_Deposicao
            cmd.Parameters.Add(C)

            D = New OleDbParameter("@Ano_Final_Calculo", OleDbType.Double)
            D.Value = Ano_Final_p_Calculo
            cmd.Parameters.Add(D)

            T = New OleDbParameter("@Emp_Consultor", OleDbType.Char, 100)
            T.Value = Emp_Consultor
            cmd.Parameters.Add(T)

            R = New OleDbParameter("@Consultor", OleDbType.Char, 100)
            R.Value = Consultor
            cmd.Parameters.Add(R)

            S = New OleDbParameter("@Diametro", OleDbType.Double)
            S.Value = Diametro_Dreno
            cmd.Parameters.Add(S)

            AB = New OleDbParameter("@Tam_Tubulacao", OleDbType.Double)
            ' FormatNumber rounds to zero decimals and returns text with the current culture's
            ' digit grouping, which the provider then converts to a Double.
            AB.Value = FormatNumber(Tam_Tubulacao, 0)
            cmd.Parameters.Add(AB)

            U = New OleDbParameter("@Fluxo_Residuo", OleDbType.Double)
            U.Value = FluxoDiarioRDS
            cmd.Parameters.Add(U)

            AA = New OleDbParameter("@Resd_Aterrado", OleDbType.Double)
            AA.Value = Resd_Aterrado
            cmd.Parameters.Add(AA)

            O = New OleDbParameter("@Cap_Massica", OleDbType.Double)
            O.Value = Cap_Massica
            cmd.Parameters.Add(O)

            W = New OleDbParameter("@Num_Dreno", OleDbType.Double)
            W.Value = num_dreno_usado
            cmd.Parameters.Add(W)

            Y = New OleDbParameter("@Potencial_Geracao_Met", OleDbType.Double)
            Y.Value = Potencial_Geracao_Met
            cmd.Parameters.Add(Y)


            Q = New OleDbParameter("@Cons_Media_Deposicao_RS_Anual", OleDbType.Double)
            Q.Value = Cons_Media_Deposicao_RS_Anual
            cmd.Parameters.Add(Q)

            V = New OleDbParameter("@Fracao_Metano", OleDbType.Double)
            V.Value = Fracao_Metano
            cmd.Parameters.Add(V)

            X = New OleDbParameter("@Pop_atend", OleDbType.Double)
            X.Value = FormatNumber(populacao_atendida, 0)
            cmd.Parameters.Add(X)

            AD = New OleDbParameter("@Tx_Cres_Pop", OleDbType.Decimal)
            AD.Value = Tx_Cres_Pop
            cmd.Parameters.Add(AD)

            AF = New OleDbParameter("@Tx_Geracao", OleDbType.Double)
            AF.Value = FormatNumber(Tx_Geracao, 0)
            cmd.Parameters.Add(AF)

            AC = New OleDbParameter("@Tx_Coleta", OleDbType.Double)
            AC.Value = Tx_Coleta
            cmd.Parameters.Add(AC)

            AE = New OleDbParameter("@Tx_Eficiencia_coleta", OleDbType.Double)
            ' Fraction to percentage: 0.75 is stored as 75.
            AE.Value = Tx_Coleta_biogas * 100
            cmd.Parameters.Add(AE)


            J = New OleDbParameter("@Bio_ele_int", OleDbType.Double)
            J.Value = Bio_ele_int
            cmd.Parameters.Add(J)

            I = New OleDbParameter("@Bio_ele_ext", OleDbType.Double)
            I.Value = Bio_ele_ext
            cmd.Parameters.Add(I)

            K = New OleDbParameter("@Bio_ele_venda", OleDbType.Double)
            K.Value = Bio_ele_venda
            cmd.Parameters.Add(K)

            M = New OleDbParameter("@Bio_gas_int", OleDbType.Double)
            M.Value = Bio_gas_int
            cmd.Parameters.Add(M)

            L = New OleDbParameter("@Bio_gas_ext", OleDbType.Double)
            L.Value = Bio_gas_ext
            cmd.Parameters.Add(L)

            N = New OleDbParameter("@Bio_gas_venda", OleDbType.Double)
            N.Value = Bio_gas_venda
            cmd.Parameters.Add(N)

            AG = New OleDbParameter("@Utilizacao_Consumo_ELE_Gas ", OleDbType.Double)
            AG.Value = Utilizacao_Consumo_ELE_Gas
            cmd.Parameters.Add(AG)

            H = New OleDbParameter("@ano_inicial_car ", OleDbType.Double)
            H.Value = ano_inicial
            cmd.Parameters.Add(H)

            E = New OleDbParameter("@ano_final_car ", OleDbType.Double)
            E.Value = ano_credito_carbono_final
            cmd.Parameters.Add(E)

            F = New OleDbParameter("@ano_final_energia_eletricia ", OleDbType.Double)
            F.Value = ano_final
            cmd.Parameters.Add(F)

            AH = New OleDbParameter("@Valor_Credito_Carbono ", OleDbType.Double)
            AH.Value = Valor_Credito_Carbono
            cmd.Parameters.Add(AH)

            Z = New OleDbParameter("@rend ", OleDbType.Double)
            ' Rend 0.32 is stored as 32.
            Z.Value = Rend * 100
            cmd.Parameters.Add(Z)

            connect.Open()
            cmd.ExecuteNonQuery()
            connect.Close()
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves resumo1 to resumo21 in order as one Resumo row keyed by Num_Cod_Projeto; errors appear
    ''' only in a message box.
    ''' </summary>
    Public Sub Grava_Resumo()
        Try
            Dim strSQL As String
            strSQL = "INSERT INTO Resumo(" & _
                     "Cod,coleta,h2s,h2o,co2,compressao,gasoduto,gasometro,queimador,equip_gas,equip_ele,inv_ele,inv_gas,custo_ele,custo_gas,credito_queima,credito_ele,total_ch4_t,total_ch4_m,total_co2,pot_util,periodo) VALUES (@Cod,@coleta,@h2s,@h2o,@co2,@compressao,@gasoduto,@gasometro,@queimador,@equip_gas,@equip_ele,@inv_ele,@inv_gas,@custo_ele,@custo_gas,@credito_queima,@credito_ele,@total_ch4_t,@total_ch4_m,@total_co2,@pot_util,@periodo)"
            Dim connect As New OleDbConnection(sConnection)
            Dim cmd As New OleDbCommand(strSQL, connect)
            Dim ap As OleDbParameter
            Dim p As OleDbParameter
            Dim o As OleDbParameter
            Dim n As OleDbParameter
            Dim m As OleDbParameter
            Dim l As OleDbParameter
            Dim k As OleDbParameter
            Dim j As OleDbParameter
            Dim i As OleDbParameter
            Dim h As OleDbParameter
            Dim g As OleDbParameter
            Dim f As OleDbParameter
            Dim c As OleDbParameter
            Dim q As OleDbParameter
            Dim r As OleDbParameter
            Dim s As OleDbParameter
            Dim t As OleDbParameter
            Dim u As OleDbParameter
            Dim v As OleDbParameter
            Dim w As OleDbParameter
            Dim x As OleDbParameter
            Dim y As OleDbParameter


            ' The parameter names are arbitrary, but the Add order follows the column list, from
            ' Cod through periodo.
            p = New OleDbParameter("@Cod", OleDbType.Double)
            p.Value = Num_Cod_Projeto
            cmd.Parameters.Add(p)

            ap = New OleDbParameter("@coleta", OleDbType.Double)
            ap.Value = resumo1
            cmd.Parameters.Add(ap)

            y = New OleDbParameter("@h2s", OleDbType.Double)
            y.Value = resumo2
            cmd.Parameters.Add(y)

            o = New OleDbParameter("@h2o", OleDbType.Double)
            o.Value = resumo3
            cmd.Parameters.Add(o)

            c = New OleDbParameter("@co2", OleDbType.Double)
            c.Value = resumo4
            cmd.Parameters.Add(c)

            f = New OleDbParameter("@compressao", OleDbType.Double)
            f.Value = resumo5
            cmd.Parameters.Add(f)

            m = New OleDbParameter("@gasoduto", OleDbType.Double)
            m.Value = resumo6
            cmd.Parameters.Add(m)

            n = New OleDbParameter("@gasometro", OleDbType.Double)
            n.Value = resumo7
            cmd.Parameters.Add(n)

            u = New OleDbParameter("@queimador", OleDbType.Double)
            u.Value = resumo8
            cmd.Parameters.Add(u)

            l = New OleDbParameter("@equip_gas", OleDbType.Double)
            l.Value = resumo9
            cmd.Parameters.Add(l)

            k = New OleDbParameter("@equip_ele", OleDbType.Double)
            k.Value = resumo10
            cmd.Parameters.Add(k)

            q = New OleDbParameter("@inv_ele", OleDbType.Double)
            q.Value = resumo11
            cmd.Parameters.Add(q)

            r = New OleDbParameter("@inv_gas", OleDbType.Double)
            r.Value = resumo12
            cmd.Parameters.Add(r)

            i = New OleDbParameter("@custo_ele", OleDbType.Double)
            i.Value = resumo13
            cmd.Parameters.Add(i)

            j = New OleDbParameter("@custo_gas", OleDbType.Double)
            j.Value = resumo14
            cmd.Parameters.Add(j)

            h = New OleDbParameter("@credito_queima", OleDbType.Double)
            h.Value = resumo15
            cmd.Parameters.Add(h)

            g = New OleDbParameter("@credito_ele", OleDbType.Double)
            g.Value = resumo16
            cmd.Parameters.Add(g)

            w = New OleDbParameter("@total_ch4_t", OleDbType.Double)
            w.Value = resumo17
            cmd.Parameters.Add(w)


            v = New OleDbParameter("@total_ch4_m", OleDbType.Double)
            v.Value = resumo18
            cmd.Parameters.Add(v)

            x = New OleDbParameter("@total_co2", OleDbType.Double)
            x.Value = resumo19
            cmd.Parameters.Add(x)

            t = New OleDbParameter("@pot_util", OleDbType.Double)
            t.Value = resumo20
            cmd.Parameters.Add(t)

            s = New OleDbParameter("@periodo", OleDbType.Double)
            s.Value = resumo21
            cmd.Parameters.Add(s)
            connect.Open()
            cmd.ExecuteNonQuery()
            connect.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the totals and cost breakdown used by the analysis chart as one Grafico_Analise row;
    ''' errors appear only in a message box.
    ''' </summary>
    Public Sub Grava_Grafico_Analise()
        Try
            Dim cmd As OleDbCommand
            Dim A As OleDbParameter
            Dim D As OleDbParameter
            Dim E As OleDbParameter
            Dim F As OleDbParameter
            Dim G As OleDbParameter
            Dim H As OleDbParameter
            Dim I As OleDbParameter
            Dim J As OleDbParameter
            Dim K As OleDbParameter
            Dim l As OleDbParameter
            Dim m As OleDbParameter
            Dim n As OleDbParameter
            Dim o As OleDbParameter

            Dim strSQL As String
            strSQL = "INSERT INTO Grafico_Analise(Cod,m_CH4_ele,m_CH4_gas,inv_ele,inv_gas,coleta,purificacao,compressao,gasoduto,gasometro,queimador,uso_ele,uso_gas) VALUES (@Cod,@m_CH4_ele,@m_CH4_gas,@inv_ele,@inv_gas,@coleta,@purificacao,@compressao,@gasoduto,@gasometro,@queimador,@uso_ele,@uso_gas)"
            Dim connect As New OleDbConnection(sConnection)
            cmd = New OleDbCommand(strSQL, connect)


            ' Num_Cod_Projeto is sent through a Char parameter, so the key is passed as text.
            A = New OleDbParameter("@Cod", OleDbType.Char)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            j = New OleDbParameter("@m_CH4_ele", OleDbType.Double)
            j.Value = consumo_ele
            cmd.Parameters.Add(j)

            k = New OleDbParameter("@m_CH4_gas", OleDbType.Double)
            k.Value = consumo_gas
            cmd.Parameters.Add(k)

            h = New OleDbParameter("@inv_ele", OleDbType.Double)
            h.Value = i_uso_ele
            cmd.Parameters.Add(h)

            i = New OleDbParameter("@inv_gas", OleDbType.Double)
            i.Value = i_uso_gas
            cmd.Parameters.Add(i)

            D = New OleDbParameter("@coleta", OleDbType.Double)
            D.Value = coleta12
            cmd.Parameters.Add(D)

            l = New OleDbParameter("@purificacao", OleDbType.Double)
            l.Value = purificacao12
            cmd.Parameters.Add(l)

            e = New OleDbParameter("@compressao", OleDbType.Double)
            e.Value = compressao12
            cmd.Parameters.Add(e)

            F = New OleDbParameter("@gasoduto", OleDbType.Double)
            F.Value = gasoduto12
            cmd.Parameters.Add(F)

            G = New OleDbParameter("@gasometro", OleDbType.Double)
            G.Value = gasometro12
            cmd.Parameters.Add(G)

            m = New OleDbParameter("@queimador", OleDbType.Double)
            m.Value = queimador12
            cmd.Parameters.Add(m)

            n = New OleDbParameter("@uso_ele", OleDbType.Double)
            n.Value = inv_eletrico12
            cmd.Parameters.Add(n)

            o = New OleDbParameter("@uso_gas", OleDbType.Double)
            o.Value = inv_gas12
            cmd.Parameters.Add(o)



            connect.Open()
            cmd.ExecuteNonQuery()
            connect.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes intervalo rows of yearly carbon-credit figures on one connection, opened before the
    ''' loop and closed after it.
    ''' </summary>
    Public Sub Grava_Carbono()

        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim A As OleDbParameter
        Dim B As OleDbParameter
        Dim C As OleDbParameter
        Dim D As OleDbParameter
        Dim strSQL As String
        Dim conex As New OleDbConnection(sConnection)
        conex.Open()
        ' Nothing is written while intervalo is 0.
        For i = 0 To intervalo - 1 Step 1
            strSQL = "INSERT INTO Carbono_Grafico(" & _
                    "Cod,Ano,Reais,Vazao" & _
                    ") " & _
                    "VALUES (@Cod,@Ano,@Reais,@Vazao)"
            cmd = New OleDbCommand(strSQL, conex)
            A = New OleDbParameter("@Cod", OleDbType.Char)
            A.Value = Num_Cod_Projeto
            cmd.Parameters.Add(A)

            B = New OleDbParameter("@Ano", OleDbType.Char)
            ' The first row is labelled ano_credito and each following row one year later.
            B.Value = i + ano_credito
            cmd.Parameters.Add(B)

            C = New OleDbParameter("@Reais", OleDbType.Char)
            ' Example: a flow of 100 with Baseline_queima 0.2 and Valor_Credito_Carbono 10 gives
            ' 100 × 0.8 × 21 × 10 = 16800; with inicio_matriz_credito 3, row 0 reads index 2.
            C.Value = Matriz_Vazao_75(i + inicio_matriz_credito - 1) * (1 - Baseline_queima) * 21 * Valor_Credito_Carbono
            cmd.Parameters.Add(C)

            D = New OleDbParameter("@Vazao", OleDbType.Char)
            ' The same credited flow as above without the 21 and price factors, so the example
            ' gives 80.
            D.Value = Matriz_Vazao_75(i + inicio_matriz_credito - 1) * (1 - Baseline_queima)
            cmd.Parameters.Add(D)
            cmd.ExecuteNonQuery()
        Next
        conex.Close()
    End Sub

#End Region

End Module
