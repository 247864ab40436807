' Shows computed flow results in a grid and can export them to a new Excel workbook. On load, the
' globals Projeto and Usa_Populacao choose one of three loaders. One fills the population table
' with flow, collected methane, population and waste columns. Another fills the two-column year
' and flow table from Matriz_Final. The third fills that same table from Matriz_Vazao. The load
' step also shows only the export button that reads the table just filled: Button3 for the
' population table and Button1 for the flow table.
Option Strict Off
Option Explicit On

Public Class frmValoresVazao
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Writes the rows of DsVazao1 to the first sheet of a new workbook, with headers in row 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim ObjApp As New Excel.Application
        Dim MyBook As Excel.Workbook
        Dim MySheet As Excel.Worksheet
        Dim MyRange As Excel.Range

        MyBook = ObjApp.Workbooks.Add
        MySheet = CType(MyBook.Worksheets(1), Excel.Worksheet)
        ' Excel is shown before the cells are filled and is not closed here, so the workbook stays
        ' open for the user.
        ObjApp.Visible = True

        'Preencho as Celulas da Planilha
        With MySheet
            ' This width is set on every column of the sheet, not only A and B.
            .Columns.ColumnWidth = 21.71    'Atribui a largura da coluna

            MyRange = .Range("A1")
            MyRange.Value = "Ano"
            MyRange.Font.Bold = True

            MyRange = .Range("B1")
            MyRange.Value = "Vazão (10³ m³/ano)"
            MyRange.Font.Bold = True

            Dim dr As DataRow
            Dim I As Integer

            I = 2
            For Each dr In DsVazao1.Tables(0).Rows
                MyRange = .Range("A" & I.ToString)
                MyRange.Value = dr.Item(0)
                MyRange = .Range("B" & I.ToString)
                MyRange.Value = dr.Item(1)
                I += 1
            Next
        End With
    End Sub

    ''' <summary>
    ''' With Projeto 1 and Usa_Populacao 0, the wide population grid is shown. With any other
    ''' Usa_Populacao, or with Projeto 2, the flow table is shown. Any other Projeto loads nothing
    ''' and leaves the buttons as the designer set them.
    ''' </summary>
    Private Sub frmValoresVazao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Projeto = 1 Then


            If Usa_Populacao = 0 Then
                Button3.Visible = True
                Button1.Visible = False
                Carrega_Data_Set_Populacao()
            Else
                Button3.Visible = False
                Button1.Visible = True
                Carrega_Data_Set_Vazao()
                ' The flow table has two columns, so the grid is narrowed, the close button moved
                ' and the form shrunk. The Projeto 2 branch repeats the same layout.
                DataGrid1.Location = New System.Drawing.Point(128, 48)
                DataGrid1.Size = New System.Drawing.Size(320, 480)
                Button2.Location = New System.Drawing.Point(464, 488)
                Me.ClientSize = New System.Drawing.Size(578, 546)
            End If

        ElseIf Projeto = 2 Then
            Button3.Visible = False
            Button1.Visible = True
            Carrega_Data_Set_Vazao_ETE()
            DataGrid1.Location = New System.Drawing.Point(128, 48)
            DataGrid1.Size = New System.Drawing.Size(320, 480)
            Button2.Location = New System.Drawing.Point(464, 488)
            Me.ClientSize = New System.Drawing.Size(578, 546)
        End If
    End Sub

    ''' <summary>
    ''' Adds Interv_Producao + 1 rows, one per index. The year is the index plus
    ''' Ano_Inicial_Deposicao, so with a start year Y, index 3 gives Y + 3.
    ''' </summary>
    Private Sub Carrega_Data_Set_Populacao()
        Dim I As Integer = 0

        For I = 0 To Interv_Producao
            Dim r As dsPopulacao.Col_PopulacaoRow = CType(DsPopulacao1.Col_Populacao.NewRow, dsPopulacao.Col_PopulacaoRow)
            r.ano = I + Ano_Inicial_Deposicao
            r._Vazão__10__m__ano_ = FormatNumber(Matriz_Final(I), 0)
            ' Collected methane is the flow times Tx_Coleta_biogas. FormatNumber with 0 decimals
            ' stores it as a whole-number string.
            r._Coleta__10__m__ano_ = FormatNumber(Matriz_Final(I) * Tx_Coleta_biogas, 0)
            r.População = FormatNumber(Matriz_Crec_Pop(I), 0)
            ' Waste columns are filled only for the first Interv_Deposicao + 1 indices. Later rows
            ' leave those fields unset.
            If I < Interv_Deposicao + 1 Then
                r._Lixo_Gerado__kg_ = FormatNumber(Matriz_Lixo_Gerado(I), 0)
                r._Lixo_Coletado__kg_ = FormatNumber(Matriz_Lixo_Coletado(I), 0)
                r._Lixo_Acumulado__kg_ = FormatNumber(Matriz_Deposicao_Anual(I), 0)
            End If
            DsPopulacao1.Col_Populacao.Rows.Add(r)
        Next
        With DataGrid1
            .CaptionText = "Vazão de metano ao longo do tempo"
            .DataSource = DsPopulacao1.Tables(0)
        End With

    End Sub


    ''' <summary>
    ''' Uses the same year numbering as the population loader but keeps only the flow, shown with
    ''' two decimals.
    ''' </summary>
    Private Sub Carrega_Data_Set_Vazao()
        Dim I As Integer = 0

        For I = 0 To Interv_Producao
            Dim r As dsVazao.VazaoRow = CType(DsVazao1.Vazao.NewRow, dsVazao.VazaoRow)
            r.Ano = I + Ano_Inicial_Deposicao
            ' The "0#.00" pattern gives at least two integer digits and two decimals, for example
            ' 5.256 becomes "05.26".
            r._Vazão__10__m__ano_ = Format(Matriz_Final(I), "0#.00")
            DsVazao1.Vazao.Rows.Add(r)
        Next
        With DataGrid1
            .CaptionText = "Vazão"
            .DataSource = DsVazao1.Tables(0)
        End With

    End Sub
    ''' <summary>
    ''' The row count comes from numdados. Year and flow are read from columns 0 and 1 of
    ''' Matriz_Vazao rather than derived from the index.
    ''' </summary>
    Private Sub Carrega_Data_Set_Vazao_ETE()
        Dim I As Integer = 0

        For I = 0 To numdados - 1
            Dim r As dsVazao.VazaoRow = CType(DsVazao1.Vazao.NewRow, dsVazao.VazaoRow)
            r.Ano = Matriz_Vazao(I, 0)
            ' CDbl converts the stored value to a number so that the numeric format pattern
            ' applies.
            r._Vazão__10__m__ano_ = Format(CDbl(Matriz_Vazao(I, 1)), "0#.00")
            DsVazao1.Vazao.Rows.Add(r)
        Next
        With DataGrid1
            .CaptionText = "Vazão"
            .DataSource = DsVazao1.Tables(0)
        End With

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Exports DsPopulacao1 to a new workbook with seven headed columns, A through G.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        Dim ObjApp As New Excel.Application
        Dim MyBook As Excel.Workbook
        Dim MySheet As Excel.Worksheet
        Dim MyRange As Excel.Range

        MyBook = ObjApp.Workbooks.Add
        MySheet = CType(MyBook.Worksheets(1), Excel.Worksheet)
        ObjApp.Visible = True

        'Preencho as Celulas da Planilha
        With MySheet
            .Columns.ColumnWidth = 21.71    'Atribui a largura da coluna

            MyRange = .Range("A1")
            MyRange.Value = "Ano"
            MyRange.Font.Bold = True

            MyRange = .Range("B1")
            MyRange.Value = "Vazão (10³ m³/ano)"
            MyRange.Font.Bold = True

            MyRange = .Range("c1")
            MyRange.Value = "Metano coletado (10³ m³/ano)"
            MyRange.Font.Bold = True

            MyRange = .Range("d1")
            MyRange.Value = "População"
            MyRange.Font.Bold = True


            MyRange = .Range("e1")
            MyRange.Value = "Lixo Gerado (kg)"
            MyRange.Font.Bold = True

            MyRange = .Range("f1")
            MyRange.Value = "Lixo Coletado (kg)"
            MyRange.Font.Bold = True

            MyRange = .Range("g1")
            MyRange.Value = "Lixo Acumulado (kg)"
            MyRange.Font.Bold = True

            Dim dr As DataRow
            Dim I As Integer

            I = 2
            ' Item indices 0 to 6 go to columns A to G in order. The sheet therefore follows the
            ' typed table's column order, which must match the headers written above.
            For Each dr In DsPopulacao1.Tables(0).Rows
                MyRange = .Range("A" & I.ToString)
                MyRange.Value = dr.Item(0)
                MyRange = .Range("B" & I.ToString)
                MyRange.Value = dr.Item(1)
                MyRange = .Range("C" & I.ToString)
                MyRange.Value = dr.Item(2)
                MyRange = .Range("D" & I.ToString)
                MyRange.Value = dr.Item(3)
                MyRange = .Range("E" & I.ToString)
                MyRange.Value = dr.Item(4)
                MyRange = .Range("F" & I.ToString)
                MyRange.Value = dr.Item(5)
                MyRange = .Range("g" & I.ToString)
                MyRange.Value = dr.Item(6)

                I += 1
            Next
        End With

    End Sub

End Class
