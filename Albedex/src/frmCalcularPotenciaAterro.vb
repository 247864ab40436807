' Computes available power per period from module-level project values, stores it in the shared
' array Matriz_Pot_Aterro and charts it when the form loads. Projeto 1 gives one value per year
' from Matriz_Vazao_75 and exposes Button1 for a values dialog, while Projeto 2 gives one constant
' value per month from Vazao_Min_ETE and shows it in Label1. Confirming with btnOK recolours a
' label on m_frm_Grafico and sets the indice flags, and any close makes m_frm_Grafico visible
' again.
Partial Public Class frmCalcularPotenciaAterro
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Chamada necessária para o Windows Form Designer.
        InitializeComponent()

        'Adicione qualquer inicialização depois da chamada InitializeComponent()

    End Sub

    Protected da As System.Data.OleDb.OleDbDataAdapter
    Protected cbd As System.Data.OleDb.OleDbCommandBuilder
    Protected dsPictures As System.Data.DataSet
    Protected didPreviouslyConnect As Boolean = False
    Protected connectionString As String = Modprobio.sConnection


    Private Sub frmCalcularPotenciaAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Projeto = 1 Then

            Button1.Visible = True
            Label1.Visible = False

            ' ReDim to Interv_Producao yields Interv_Producao + 1 elements (indices 0 to
            ' Interv_Producao), the same count PlotarGrafico opens in the chart.
            ReDim Matriz_Pot_Aterro(Interv_Producao)
            For i As Integer = 0 To Interv_Producao
                ' Result is flow times the heating value divided by the seconds in a year, then
                ' times 1e6. For example, a flow of 1000 gives about 1126.6.
                Matriz_Pot_Aterro(i) = ((Matriz_Vazao_75(i) * poder_calorifico) / Seg_Ano) * (10 ^ 6)
            Next
            PlotarGrafico()

        ElseIf Projeto = 2 Then

            Label1.Visible = True
            Button1.Visible = False

            ReDim Matriz_Pot_Aterro(numdados - 1)
            For i As Integer = 0 To numdados - 1
                ' The value does not depend on i, so every month gets the same power; for example,
                ' if Vazao_Min_ETE times poder_calorifico is 1736.64, each element is 1736.64 *
                ' 1000 / 1736640 = 1.
                Matriz_Pot_Aterro(i) = (Vazao_Min_ETE * poder_calorifico) * (10 ^ 3) / (1.73664 * (10 ^ 6))
            Next

            PlotarGrafico_ETE()

            ' Element 0 stands for all months because they are equal, so numdados must be at least
            ' 1.
            Label1.Text = "Potência disponível:  " & FormatNumber(Matriz_Pot_Aterro(0), 2) & " kW"

        End If

    End Sub

    Private Sub PlotarGrafico()

        'Preenche o gráfico de biogás

        Chart1.OpenData(SoftwareFX.ChartFX.Lite.COD.Values + SoftwareFX.ChartFX.Lite.COD.XValues, 1, Interv_Producao + 1)

        For i As Integer = 0 To Interv_Producao
            ' Values are rounded to whole numbers before charting.
            Chart1.Value(0, i) = FormatNumber(Matriz_Pot_Aterro(i), 0)
            ' Index i is labelled as Ano_Inicial_Deposicao plus i, and Str adds a leading space to
            ' positive numbers.
            Chart1.Legend(i) = Str(i + Ano_Inicial_Deposicao)
        Next i

        Chart1.CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
        Chart1.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Lines 'ver tipo
        Chart1.ToolBar = True

        Chart1.AxisY.LabelsFormat.Decimals = 0
        Chart1.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.Lite.AxisFormat.Number

        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)

        Chart1.AxisY.Title.Text = "Potência (kW)"
        Chart1.AxisX.Title.Text = "Anos"

        Chart1.SerLeg(0) = "Potência disponível (kW/mês)"

    End Sub

    Private Sub PlotarGrafico_ETE()

        ' The array is bound directly, so the series has numdados points.
        Chart1.DataSource = Matriz_Pot_Aterro

        Chart1.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Lines
        Chart1.ToolBar = True


        Chart1.AxisY.LabelsFormat.Decimals = 1


        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        Chart1.AxisY.Title.Text = "Potência (kW)"
        Chart1.AxisX.Title.Text = "Meses"

        Chart1.SerLeg(0) = "Potência disponível (kW/mês)"

        For i As Integer = 0 To numdados - 1
            ' Labels come from the first column of Matriz_Vazao, so it needs at least numdados
            ' rows.
            Chart1.Legend(i) = Matriz_Vazao(i, 0)
        Next i

    End Sub


    Private Sub frmCalcularPotenciaAterro_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs on every close, including the one from btnOK.
        m_frm_Grafico.Visible = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        m_frm_Grafico.lblPotencia.BackColor = Color.FromArgb(142, 199, 32)
        ' Marks step C as done and clears D through H.
        indice_C = 1
        indice_D = 0
        indice_E = 0
        indice_F = 0
        indice_G = 0
        indice_H = 0

        Me.Close()

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A new dialog instance is shown modally on each click.
        Dim Val_Pot_Aterro As New frmValores_Pot_Aterro
        Val_Pot_Aterro.ShowDialog()
    End Sub


End Class
