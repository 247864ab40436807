Imports SoftwareFX.ChartFX.Lite

''' <summary>
''' Flow chart. For a landfill (Projeto 1) it draws the methane generated (Matriz_Final) and
''' collected (Matriz_Vazao_75) per year and leads to the waste data. For an effluent plant
''' (Projeto 2) it builds the twelve months from Q_Total and finds the month of least flow.
''' </summary>
Public Class frmCalcularVazaoAterro

    Private Sub frmCalcularVazaoAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Projeto = 1 Then
            ' OpenData opens two series with UBound + 1 points. Matriz_Final is read with the same
            ' index, so it needs at least as many elements as Matriz_Vazao_75.
            Chart1.OpenData(COD.Values, 2, UBound(Matriz_Vazao_75) + 1)
            For i As Integer = 0 To UBound(Matriz_Vazao_75)
                Chart1.Value(0, i) = Matriz_Final(i)
                Chart1.Value(1, i) = Matriz_Vazao_75(i)
                ' Each point's label is its index plus the first deposition year. For example,
                ' with 2000 and i = 3 the label is " 2003", because Str puts a leading space
                ' before a positive number.
                Chart1.Legend(i) = Str(i + Ano_Inicial_Deposicao)
            Next
            Chart1.CloseData(COD.Values)
            Chart1.SerLeg(0) = "Vazão de metano (10³ m³/ano)"
            Chart1.SerLeg(1) = "Vazão coletada (10³ m³/ano)"
            Chart1.AxisX.Title.Text = "Anos"
        ElseIf Projeto = 2 Then
            btnRSD.Visible = False
            numdados = 12
            ' ReDim without Preserve clears any earlier contents. It builds 12 rows with two
            ' columns: column 0 is the label from Procura_Mes and column 1 is the flow.
            ReDim Matriz_Vazao(numdados - 1, 1)
            Vazao_Min_ETE = Q_Total
            ' The minimum starts at Q_Total and the label of index 0. Every month below receives
            ' the same Q_Total, so the strict < test never replaces it, and the first month's
            ' label is reported.
            Mes_Vazao_Min_ETE = Procura_Mes(0)
            Chart1.OpenData(COD.Values, 1, numdados)
            For i As Integer = 0 To numdados - 1
                Matriz_Vazao(i, 0) = Procura_Mes(i)
                Matriz_Vazao(i, 1) = Q_Total
                If CDbl(Matriz_Vazao(i, 1)) < Vazao_Min_ETE Then
                    Vazao_Min_ETE = CDbl(Matriz_Vazao(i, 1))
                    Mes_Vazao_Min_ETE = Matriz_Vazao(i, 0)
                End If
                Chart1.Value(0, i) = CDbl(Matriz_Vazao(i, 1))
                Chart1.Legend(i) = Matriz_Vazao(i, 0)
            Next
            Chart1.CloseData(COD.Values)
            Chart1.SerLeg(0) = "Vazão de metano (m³ CH4/mês)"
            Chart1.AxisX.Title.Text = "Meses"
            Label1.Text = "Vazão mínima: " & FormatNumber(Vazao_Min_ETE, 2) & " m³ CH4/mês em " & Mes_Vazao_Min_ETE
        End If
        ' These settings run after either branch. For any other Projeto value the chart is never
        ' opened with data.
        Chart1.Gallery = Gallery.Lines
        Chart1.AxisY.Title.Text = "Vazão"
    End Sub

    Private Sub btnRSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRSD.Click
        Dim frm As New frmGeracao_Disposicao_RSD
        ' The waste-data form opens without a dialog. This form then closes, and its Closed
        ' handler shows m_frm_Grafico again.
        frm.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As New frmValoresVazao
        ' This form is shown as a dialog, so this form stays open underneath and waits for it to
        ' close.
        frm.ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        m_frm_Grafico.lblVazao.BackColor = Color.FromArgb(142, 199, 32)
        ' This marks B as done. It sets indice_B to 1 and resets C to H to 0, together with the
        ' green label colour.
        indice_B = 1
        indice_C = 0
        indice_D = 0
        indice_E = 0
        indice_F = 0
        indice_G = 0
        indice_H = 0
        Me.Close()
    End Sub

    Private Sub frmCalcularVazaoAterro_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' This runs however the form closes, whether through OK, the waste button or the window's
        ' close box.
        m_frm_Grafico.Visible = True
    End Sub
End Class
