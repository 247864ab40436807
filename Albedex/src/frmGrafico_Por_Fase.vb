' Draws one of five ChartFX Lite charts (investment by phase, gas versus electric investment, gas
' versus electricity use, recovered quantity, carbon credit value) in Chart1, chosen by the value
' of grafico when the form loads. Each plot routine follows the same order: OpenData, write points
' and legends, CloseData, then set chart style and Label1's caption. Each routine also paints a
' different label on m_frm_Resumo with the colour (142, 199, 32). Closing this form, by Button1 or
' otherwise, sets m_frm_Resumo visible.
Imports SoftwareFX.ChartFX.Lite

Public Class frmGrafico_Por_Fase
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmGrafico_Por_Fase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the values 1 to 5 are handled; any other value of grafico leaves Chart1 with no
        ' data written and Label1 unchanged.
        If grafico = 1 Then
            PlotarGrafico_Investimento_Por_Fase()
        ElseIf grafico = 2 Then
            PlotarGrafico_Investimento_EleXGas()
        ElseIf grafico = 3 Then
            PlotarGrafico_divisao_uso()
        ElseIf grafico = 4 Then
            PlotarGrafico_Quantidade_Recuperada()
        ElseIf grafico = 5 Then
            PlotarGrafico_credito_carbono()
        End If
    End Sub
    Private Sub PlotarGrafico_credito_carbono()
        ' Points may only be written with Value and Legend between OpenData and CloseData, so this
        ' call must come before the loop.
        Chart1.OpenData(COD.Values, 1, periodo_de_creditos)

        For i As Integer = 0 To periodo_de_creditos
            ' Point i reads Matriz_Vazao_75 at i + inicio_matriz_credito - 1, so with
            ' inicio_matriz_credito = 5 the first bar takes element 4. The value is the flow times
            ' (1 - Baseline_queima), times the constant 21, times Valor_Credito_Carbono: for a
            ' flow of 1000, a Baseline_queima of 0.2 and a price of 10, that is 1000 × 0.8 × 21 ×
            ' 10 = 168000.
            Chart1.Value(0, i) = Matriz_Vazao_75(i + inicio_matriz_credito - 1) * (1 - Baseline_queima) * 21 * Valor_Credito_Carbono
            ' The X label counts on from ano_credito, so the first bar is labelled ano_credito
            ' itself and each later bar one more.
            Chart1.Legend(i) = (i + ano_credito)
        Next

        Chart1.CloseData(COD.Series)

        Chart1.Gallery = Gallery.Bar
        Chart1.ToolBar = True
        ' Zero decimals on the Y axis, so credit values show as whole numbers.
        Chart1.AxisY.LabelsFormat.Decimals = 0
        Chart1.AxisY.LabelsFormat.Format = AxisFormat.Number
        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        Chart1.AxisY.Title.Text = "Reais (R$)"
        Chart1.AxisX.Title.Text = "Ano"
        Chart1.SerLeg(0) = "Preço (R$)"
        Chart1.PointLabels = False
        Chart1.LegendBox = False
        Label1.Text = "Crédito de Carbono disponível (R$)"
        Chart1.PointLabels = False
        ' Marks Label4 on the summary form for this chart.
        m_frm_Resumo.Label4.BackColor = Color.FromArgb(142, 199, 32)
    End Sub
    Private Sub PlotarGrafico_Quantidade_Recuperada()
        Chart1.OpenData(COD.Values, 1, periodo_de_creditos)

        For i As Integer = 0 To periodo_de_creditos
            ' Same index and baseline factor as the carbon credit chart, without the constant 21
            ' and the price, so the two charts stay aligned year by year.
            Chart1.Value(0, i) = Matriz_Vazao_75(i + inicio_matriz_credito - 1) * (1 - Baseline_queima)

            Chart1.Legend(i) = (i + ano_credito)
        Next

        Chart1.CloseData(COD.Series)

        Chart1.Gallery = Gallery.Bar
        Chart1.ToolBar = True
        Chart1.AxisY.LabelsFormat.Decimals = 0
        Chart1.AxisY.LabelsFormat.Format = AxisFormat.Number
        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        Chart1.AxisY.Title.Text = "Vazão (10³ m³CH4/ano)"
        Chart1.AxisX.Title.Text = "Ano"
        Chart1.SerLeg(0) = "Vazão (m³CH4/ano)"
        Chart1.PointLabels = False
        Chart1.LegendBox = False
        Label1.Text = "Quantidade recuperada"
        Chart1.PointLabels = False
        ' Marks Label19 on the summary form for this chart.
        m_frm_Resumo.Label19.BackColor = Color.FromArgb(142, 199, 32)
    End Sub


    Private Sub PlotarGrafico_divisao_uso()
        Chart1.OpenData(COD.Values, 1, 1)

        ' FormatNumber rounds to one decimal as text and CDbl reads it back, so 12.345 is plotted
        ' as 12.3; both steps use the current culture's number format.
        Chart1.Value(0, 0) = CDbl(FormatNumber(consumo_gas, 1))
        Chart1.Legend(0) = "GÁS"

        Chart1.Value(0, 1) = CDbl(FormatNumber(consumo_ele, 1))
        Chart1.Legend(1) = "ELETRICIDADE"

        Chart1.CloseData(COD.Series)

        ' As a pie, the two slices show gas and electricity consumption as shares of their sum
        ' rather than as absolute values.
        Chart1.Gallery = Gallery.Pie
        Chart1.ToolBar = True
        Chart1.AxisY.LabelsFormat.Decimals = 1
        Chart1.AxisY.LabelsFormat.Format = AxisFormat.Number
        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        Chart1.AxisY.Title.Text = "Usos"
        Chart1.AxisX.Title.Text = "Porcentagem"
        Chart1.SerLeg(0) = "GÁS"
        Chart1.SerLeg(1) = "ELETRICIDADE"
        Label1.Text = "% m³CH4"
        Chart1.LegendBox = True
        Chart1.Chart3D = True
        ' Marks Label18 on the summary form for this chart.
        m_frm_Resumo.Label18.BackColor = Color.FromArgb(142, 199, 32)
    End Sub
    Private Sub PlotarGrafico_Investimento_EleXGas()

        Chart1.OpenData(COD.Values, 1, 1)

        ' Rounded to one decimal through text, as in the usage chart.
        Chart1.Value(0, 0) = CDbl(FormatNumber(i_uso_gas, 1))
        Chart1.Legend(0) = "Uso gás"

        Chart1.Value(0, 1) = CDbl(FormatNumber(i_uso_ele, 1))
        Chart1.Legend(1) = "Uso elétrico"

        Chart1.CloseData(COD.Series)

        Chart1.Gallery = Gallery.Pie
        Chart1.ToolBar = True
        Chart1.AxisY.LabelsFormat.Decimals = 1
        Chart1.AxisY.LabelsFormat.Format = AxisFormat.Number
        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        Chart1.AxisY.Title.Text = "Usos"
        Chart1.AxisX.Title.Text = "Porcentagem"
        Chart1.SerLeg(0) = "Uso gás"
        Chart1.SerLeg(1) = "Uso elétrico"
        Label1.Text = "Investimento entre eletricidade e gás"
        Chart1.LegendBox = True
        Chart1.Chart3D = True
        ' Marks Label2 on the summary form for this chart.
        m_frm_Resumo.Label2.BackColor = Color.FromArgb(142, 199, 32)
    End Sub

    Private Sub PlotarGrafico_Investimento_Por_Fase()
        Chart1.OpenData(COD.Values, 1, 7)

        ' Points 0 to 7 hold the eight investment phases in fixed order, and SerLeg below repeats
        ' the same names at the same indices.
        Chart1.Value(0, 0) = CDbl(FormatNumber(coleta12, 1))
        Chart1.Legend(0) = "Coleta"

        Chart1.Value(0, 1) = CDbl(FormatNumber(purificacao12, 1))
        Chart1.Legend(1) = "Purificação"

        Chart1.Value(0, 2) = CDbl(FormatNumber(compressao12, 1))
        Chart1.Legend(2) = "Compressão"

        Chart1.Value(0, 3) = CDbl(FormatNumber(gasoduto12, 1))
        Chart1.Legend(3) = "Gasoduto"

        Chart1.Value(0, 4) = CDbl(FormatNumber(gasometro12, 1))
        Chart1.Legend(4) = "Gasômetro"

        Chart1.Value(0, 5) = CDbl(FormatNumber(queimador12, 1))
        Chart1.Legend(5) = "Queimador"

        Chart1.Value(0, 6) = CDbl(FormatNumber(inv_eletrico12, 1))
        Chart1.Legend(6) = "Uso elétrico"

        Chart1.Value(0, 7) = CDbl(FormatNumber(inv_gas12, 1))
        Chart1.Legend(7) = "Uso gás"

        Chart1.CloseData(COD.Series)

        Chart1.Gallery = Gallery.Pie
        Chart1.ToolBar = True
        Chart1.AxisY.LabelsFormat.Decimals = 1
        Chart1.AxisY.LabelsFormat.Format = AxisFormat.Number
        Chart1.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
        Chart1.AxisY.Title.Text = "Etapas"
        Chart1.AxisX.Title.Text = "Porcentagem"
        Chart1.SerLeg(0) = "Coleta"
        Chart1.SerLeg(1) = "Purificação"
        Chart1.SerLeg(2) = "Compressão"
        Chart1.SerLeg(3) = "Gasoduto"
        Chart1.SerLeg(4) = "Gasômetro"
        Chart1.SerLeg(5) = "Queimador"
        Chart1.SerLeg(6) = "Uso elétrico"
        Chart1.SerLeg(7) = "Uso gás"
        Label1.Text = "Investimeto por fase de recuperação"
        Chart1.Chart3D = True
        ' Marks Label3 on the summary form for this chart.
        m_frm_Resumo.Label3.BackColor = Color.FromArgb(142, 199, 32)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frmGrafico_Por_Fase_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs on every close, whether from Button1 or the window's own close box, so the summary
        ' form is shown in either case.
        m_frm_Resumo.Visible = True
    End Sub
End Class
