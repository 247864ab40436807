''' <summary>
''' Collects a landfill's yearly waste deposition in one of three ways and writes the results into
''' shared Modprobio fields. The three ways are a year-by-year table typed by the user, a table
''' built from a daily flow grown each year, or a projection from population, generation and
''' collection rates. The radio-button handlers switch the visible panels and fill the tbAterro
''' grid. btnOK then reads that table or the population inputs, sets MetodoCalculoAterro to 1, 2 or
''' 3, and sums waste before the current year into Resd_Aterrado and over all years into
''' Cap_Massica. Valores_ano derives the interval fields from the two year boxes, so it must run
''' before anything reads them; closing the form opens frmValoresMetano.
''' </summary>
Public Class frmGeracao_Disposicao_RSD
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Number of years in the deposition span, recounted by carrega_Grid and Clique_NAO.
    ''' </summary>
    Dim numdados1 As Integer
    Dim conversao_ano As Integer
    Dim fluxo As Double
    ''' <summary>
    ''' Added to dsAterro in Load, so it is the same object as dsAterro.Tables(0), which the
    ''' handlers fill and btnOK reads.
    ''' </summary>
    Dim tbAterro As New DataTable()
    Dim rowNewAterro As DataRow
    Dim dsAterro As New DataSet
    Dim frm_ValoresMetano As New frmValoresMetano

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Validation failures exit early and keep the form open; only a completed branch reaches
    ''' Me.Close, which in turn opens the methane form.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim j, Y As Integer
        ' The totals are reset on every click, so pressing OK again recomputes them rather than
        ' adding to them; the RadioButton4 branch relies on this reset.
        Modprobio.Resd_Aterrado = 0
        Modprobio.Cap_Massica = 0

        Dim y1 As String = String.Empty

        If RadioButton3.Checked = True Then
            Modprobio.MetodoCalculoAterro = 1
            Modprobio.Mudanca_Dado_vermelho = 1
            ' Sized to the row count; an empty table gives ReDim(-1), which in VB is an empty
            ' array, and the loop does not run.
            ReDim Modprobio.Matriz_Fluxo_Anual(tbAterro.Rows.Count - 1)
            For Y = 0 To tbAterro.Rows.Count - 1
                y1 = y1 & tbAterro.Rows(Y)("Ano") & "|" & FormatNumber(tbAterro.Rows(Y)("Fluxo (t/ano)"), 0) & Environment.NewLine

                y1 = tbAterro.Rows(Y)("Ano") & "|" & FormatNumber(tbAterro.Rows(Y)("Fluxo (t/ano)"), 0) & Environment.NewLine

                Modprobio.Matriz_Fluxo_Anual(Y) = tbAterro.Rows(Y)("Fluxo (t/ano)")
                ' Only years before the current one count as already deposited, while Cap_Massica
                ' sums every row. For example, rows of 100, 200 and 300 where only the first is in
                ' a past year give Resd_Aterrado 100 and Cap_Massica 600.
                If tbAterro.Rows(Y)("Ano") < Modprobio.Ano_Atual Then
                    Modprobio.Resd_Aterrado = Modprobio.Resd_Aterrado + CDbl(Modprobio.Matriz_Fluxo_Anual(Y))
                End If

                Modprobio.Cap_Massica = Modprobio.Cap_Massica + CDbl(Modprobio.Matriz_Fluxo_Anual(Y))
            Next
            ' Math.Max keeps an empty table from dividing by zero. Three rows totalling 600 give a
            ' tonel of 200.
            Modprobio.tonel = Modprobio.Cap_Massica / Math.Max(tbAterro.Rows.Count, 1)

        ElseIf RadioButton2.Checked = True Then
            ' Both year boxes are needed because Valores_ano converts them with CInt.
            If TextBox2.Text <> "" And TextBox3.Text <> "" Then
                Modprobio.MetodoCalculoAterro = 3
                Valores_ano()

                Modprobio.Mudanca_Dado_vermelho = 0
                If TextBox11.Text <> "" And TextBox12.Text <> "" And TextBox13.Text <> "" And TextBox14.Text <> "" Then
                    Modprobio.Pop_atend = TextBox12.Text
                    Modprobio.populacao_atendida = Modprobio.Pop_atend
                    Modprobio.Tx_Cres_Pop = TextBox11.Text
                    ' The generation rate is scaled by 1000 here, and the later divisions by 1000
                    ' undo the scaling.
                    Modprobio.Tx_Geracao = TextBox13.Text * 1000
                    Modprobio.Tx_Coleta = TextBox14.Text

                    ' VB bounds are inclusive, so this holds Interv_Producao + 1 years. When the
                    ' closing year is not before the opening year, Interv_Producao is at least
                    ' Interv_Deposicao, so the later loop stays in range.
                    ReDim Modprobio.Matriz_Crec_Pop(Modprobio.Interv_Producao)
                    For Y = 0 To Modprobio.Interv_Producao
                        ' j is the year's offset from the current year. Past years get a negative
                        ' exponent, so their population is projected backwards from the population
                        ' entered now.
                        j = Modprobio.Ano_Inicial_Deposicao + Y - Modprobio.Ano_Atual
                        ' For example, a population of 100000 at a 1.7 percent rate, two years
                        ' after the current one, gives 100000 * 1.017^2, about 103429.
                        Modprobio.Matriz_Crec_Pop(Y) = CStr(Modprobio.Pop_atend * (1 + (Modprobio.Tx_Cres_Pop / 100)) ^ j)
                    Next Y

                    Dim aux As Integer
                    Dim aux1 As Integer
                    ' aux is the number of years between opening and the current year; it spreads
                    ' the daily flow below.
                    aux = Modprobio.Ano_Atual - Modprobio.Ano_Inicial_Deposicao
                    aux1 = Modprobio.Ano_Final_de_Deposicao - Modprobio.Ano_Inicial_Deposicao

                    ReDim Modprobio.Matriz_Lixo_Coletado(Modprobio.Interv_Deposicao)
                    ReDim Modprobio.Matriz_Lixo_Gerado(Modprobio.Interv_Deposicao)
                    ReDim Modprobio.Matriz_Deposicao_Anual(Modprobio.Interv_Deposicao)
                    Modprobio.Resd_Aterrado = 0
                    Modprobio.Cap_Massica = 0
                    Dim k As Integer = 0
                    Modprobio.tonel = 0
                    Modprobio.Media_Deposicao_RS_Anual = 0

                    For Y = 0 To Modprobio.Interv_Deposicao
                        Modprobio.Matriz_Lixo_Gerado(Y) = Modprobio.Matriz_Crec_Pop(Y) * Modprobio.Tx_Geracao
                        Modprobio.Matriz_Lixo_Coletado(Y) = Modprobio.Matriz_Crec_Pop(Y) * Modprobio.Tx_Geracao * (Modprobio.Tx_Coleta / 100)
                        Modprobio.Media_Deposicao_RS_Anual = Modprobio.Media_Deposicao_RS_Anual + Modprobio.Matriz_Lixo_Coletado(Y)
                        ' Each entry holds the running total up to that year, stored as text, not
                        ' that year's amount alone.
                        Modprobio.Matriz_Deposicao_Anual(Y) = CStr(Modprobio.Media_Deposicao_RS_Anual)
                        If Modprobio.Ano_Inicial_Deposicao + Y < Modprobio.Ano_Atual Then ' o ano de início de implantação do aterro não influencia o cáculo... 
                            Modprobio.Resd_Aterrado = Modprobio.Resd_Aterrado + Modprobio.Matriz_Lixo_Coletado(Y)
                        End If
                        Modprobio.Cap_Massica = Modprobio.Cap_Massica + Modprobio.Matriz_Lixo_Coletado(Y)

                        ' Y starts at 0, so every iteration enters this block, and k ends as
                        ' Interv_Deposicao + 1.
                        If Y >= 0 Then
                            Modprobio.tonel = Modprobio.tonel + Modprobio.Matriz_Lixo_Coletado(Y)
                            k += 1
                        End If
                    Next

                    ' This gives the average collected per year, then undoes the scaling. For
                    ' example, a total of 1,000,000 over k = 10 gives 100,000, then 100.
                    Modprobio.tonel = Modprobio.tonel / k
                    Modprobio.tonel = Modprobio.tonel / 1000
                    ' The sum runs over the k years from opening to closing, so it is divided by k.
                    Modprobio.Media_Deposicao_RS_Anual = Modprobio.Media_Deposicao_RS_Anual / k
                    Modprobio.Media_Deposicao_RS_Anual = Modprobio.Media_Deposicao_RS_Anual / 1000
                    Modprobio.FluxoDiarioRDS = Modprobio.Resd_Aterrado
                    Modprobio.FluxoDiarioRDS = Modprobio.FluxoDiarioRDS / (365)
                    ' Daily flow is the waste deposited before the current year, spread over 365
                    ' days and over the years since opening (aux), then divided by 1000 to undo
                    ' the scaling. For example, Resd_Aterrado 36,500,000 with aux 10 gives
                    ' 36,500,000 / 365 / 10 / 1000 = 10. If the opening year is the current year or
                    ' later, nothing is deposited yet and the flow stays 0.
                    If aux > 0 Then Modprobio.FluxoDiarioRDS = Modprobio.FluxoDiarioRDS / (aux)
                    Modprobio.FluxoDiarioRDS = Modprobio.FluxoDiarioRDS / 1000
                Else
                    MsgBox("Informe os dados populacionais")
                    TextBox11.Focus()
                    Exit Sub
                End If

            Else
                MsgBox("Informe os anos de abertura e fechamento.", MsgBoxStyle.Information, "Biogás")
                TextBox2.Focus()
                Exit Sub
            End If

        ElseIf RadioButton4.Checked = True Then
            Modprobio.MetodoCalculoAterro = 2
            Modprobio.Mudanca_Dado_vermelho = 1
            Valores_ano()
            ReDim Modprobio.Matriz_Fluxo_Anual(tbAterro.Rows.Count - 1)
            For j = 0 To tbAterro.Rows.Count - 1
                Modprobio.Matriz_Fluxo_Anual(j) = tbAterro.Rows(j)("Fluxo (t/ano)")
                If tbAterro.Rows(j)("Ano") < Modprobio.Ano_Atual Then
                    Modprobio.Resd_Aterrado = Modprobio.Resd_Aterrado + CDbl(Modprobio.Matriz_Fluxo_Anual(j))
                End If
                Modprobio.Cap_Massica = Modprobio.Cap_Massica + CDbl(Modprobio.Matriz_Fluxo_Anual(j))
            Next
        End If
        Me.Close()
    End Sub

    Private Sub btncancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancelar.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' After four digits, focus moves on to the closing year.
        If Len(TextBox2.Text) = 4 Then
            TextBox3.Focus()
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Len(TextBox3.Text) = 4 Then
            TextBox11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Switches to the population panel and hides every table control, unchecking both table
    ''' options.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        GroupBox4.Visible = True
        GroupBox3.Visible = False
        txtFluxoDiarioRDS.Visible = False
        Label1.Visible = False
        Label7.Visible = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton3.Visible = False
        RadioButton4.Visible = False
        dtgAterro.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck. The flow test below runs either way.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        GroupBox4.Visible = False
        If RadioButton1.Checked = True Then
            ' The table built from the flow needs both years, so without them this falls back as
            ' frmFluxo's Cancel does.
            If TextBox2.Text = "" Or TextBox3.Text = "" Then
                MsgBox("Informe os anos de abertura e fechamento.", MsgBoxStyle.Information, "Biogás")
                Modprobio.FluxoDiarioRDS = 0
            Else
                Dim frm_Fluxo As New frmFluxo

                ' frmFluxo is modal, so FluxoDiarioRDS is read only after it closes. A zero result
                ' sends the user back to the population method.
                frm_Fluxo.ShowDialog()
                frm_Fluxo.Dispose()
                RadioButton4.Refresh()
            End If
        End If
        If Modprobio.FluxoDiarioRDS = 0 Then
            RadioButton2.Checked = True
        Else
            ' The table is emptied, and checking RadioButton4 then rebuilds it from the flow. That
            ' handler fires only if RadioButton4 was unchecked.
            dsAterro.Tables(0).Rows.Clear()
            GroupBox3.Visible = True
            RadioButton3.Visible = True
            RadioButton4.Checked = True
            RadioButton4.Visible = True
            dtgAterro.Visible = True
            RadioButton4.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Empties the grid and shows the controls for typing one row at a time, with a year list
    ''' refilled from the current year fields.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        dsAterro.Tables(0).Rows.Clear()
        Label1.Visible = True
        Label7.Visible = True
        txtFluxoDiarioRDS.Visible = True
        ComboBox1.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        carrega_Ano()

    End Sub

    ''' <summary>
    ''' When Ano_Dados_Conhecidos lies between the opening and closing years, the two loops together
    ''' count closing - opening + 1 years. conversao_ano holds Estimativa_RSD scaled to a year and
    ''' rounded to Integer.
    ''' </summary>
    Private Sub carrega_Grid()
        numdados1 = 0
        For i As Integer = Modprobio.Ano_Inicial_Deposicao To Modprobio.Ano_Dados_Conhecidos
            numdados1 += 1
        Next i
        conversao_ano = Modprobio.Estimativa_RSD * 365

        For i As Integer = Modprobio.Ano_Dados_Conhecidos + 1 To Modprobio.Ano_Final_de_Deposicao
            numdados1 += 1
        Next i
    End Sub

    Private Sub carrega_Ano()
        ComboBox1.Items.Clear()
        ' The range is inclusive at both ends. Setting SelectedIndex raises SelectedIndexChanged,
        ' which moves focus to the value box.
        For i As Integer = Modprobio.Ano_Inicial_Deposicao To Modprobio.Ano_Final_de_Deposicao
            ComboBox1.Items.Add(i)
        Next
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The calculation horizon runs at least 15 years past closing, or as long past closing as the
    ''' deposition span if that span is longer. Opening at year Y and closing at Y+10 gives a
    ''' horizon of Y+25 and intervals of 10 and 25. Closing at Y+20 gives a horizon of Y+40 and an
    ''' Interv_Producao of 40.
    ''' </summary>
    Private Sub Valores_ano()

        Modprobio.Ano_Inicial_Deposicao = CInt(TextBox2.Text)
        Modprobio.Ano_Final_de_Deposicao = CInt(TextBox3.Text)


        If Modprobio.Ano_Final_de_Deposicao - Modprobio.Ano_Inicial_Deposicao < 15 Then
            Modprobio.Ano_Final_p_Calculo = Modprobio.Ano_Final_de_Deposicao + 15
        Else
            Modprobio.Ano_Final_p_Calculo = Modprobio.Ano_Final_de_Deposicao + (Modprobio.Ano_Final_de_Deposicao - Modprobio.Ano_Inicial_Deposicao)
        End If
        Modprobio.Interv_Deposicao = Modprobio.Ano_Final_de_Deposicao - Modprobio.Ano_Inicial_Deposicao
        Modprobio.Interv_Producao = Modprobio.Ano_Final_p_Calculo - Modprobio.Ano_Inicial_Deposicao

    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck. It builds one row per year from opening to closing out of
    ''' FluxoDiarioRDS.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        Label1.Visible = False
        Label7.Visible = False
        txtFluxoDiarioRDS.Visible = False
        ComboBox1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        dsAterro.Tables(0).Rows.Clear()
        Valores_ano()

        Dim anos As Integer = Modprobio.Ano_Final_de_Deposicao - Modprobio.Ano_Inicial_Deposicao
        For cont1 As Integer = 0 To anos
            Dim tonelAnoFluxo As Integer = Modprobio.Ano_Inicial_Deposicao + cont1 - Modprobio.Ano_Atual
            ' Set to the same value on each pass: the daily flow times 365, without growth.
            Modprobio.tonel = Modprobio.FluxoDiarioRDS * 365

            ' The rate is applied as a fraction, unlike Tx_Cres_Pop, which is divided by 100. A
            ' daily flow of 10 at a rate of 0.02, one year after the current year, gives 10 * 365
            ' * 1000 * 1.02 = 3,723,000.
            Dim fluxo As Double = (Modprobio.FluxoDiarioRDS) * 365 * 1000 * ((1 + Modprobio.Taxa_crescimento_fluxo) ^ tonelAnoFluxo)

            rowNewAterro = dsAterro.Tables(0).NewRow
            rowNewAterro("Ano") = Modprobio.Ano_Inicial_Deposicao + cont1
            rowNewAterro("Fluxo (t/ano)") = FormatNumber(fluxo, 0)
            dsAterro.Tables(0).Rows.Add(rowNewAterro)
            ' Each added row is committed at once, so the table keeps no pending changes.
            dsAterro.AcceptChanges()
        Next

        dtgAterro.Visible = True

    End Sub

    ''' <summary>
    ''' Runs from RadioButton4's Click, which fires after its CheckedChanged, so the table is
    ''' already built. It hides the manual-entry controls and refreshes the year fields.
    ''' </summary>
    Private Sub Clique_NAO()
        Label1.Visible = False
        Label7.Visible = False
        txtFluxoDiarioRDS.Visible = False
        ComboBox1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Valores_ano()
        ' Years are appended to whatever ComboBox1 already holds. carrega_Ano is the path that
        ' clears the list first.
        For j As Integer = Modprobio.Ano_Inicial_Deposicao To Modprobio.Ano_Dados_Conhecidos
            ComboBox1.Items.Add(j)
        Next

        numdados1 = 0

        For i As Integer = Modprobio.Ano_Inicial_Deposicao To Modprobio.Ano_Final_de_Deposicao
            numdados1 += 1
        Next i
    End Sub

    ''' <summary>
    ''' Every other handler uses dsAterro.Tables(0), so these columns must exist before any radio
    ''' button or button event runs.
    ''' </summary>
    Private Sub frmGeracao_Disposicao_RSD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox3.Visible = False
        dsAterro.Tables.Add(tbAterro)
        dsAterro.Tables(0).Columns.Add("Ano", GetType(Integer))
        dsAterro.Tables(0).Columns.Add("Fluxo (t/ano)", GetType(Double))
        dtgAterro.DataSource = dsAterro.Tables(0)

    End Sub

    ''' <summary>
    ''' Adds the chosen year with the typed value, or 0 when the box is empty. The same year can be
    ''' added more than once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        rowNewAterro = dsAterro.Tables(0).NewRow

        rowNewAterro("Ano") = ComboBox1.Text

        If txtFluxoDiarioRDS.Text = "" Then
            txtFluxoDiarioRDS.Text = 0
            rowNewAterro("Fluxo (t/ano)") = 0
        Else
            rowNewAterro("Fluxo (t/ano)") = txtFluxoDiarioRDS.Text
        End If
        dsAterro.Tables(0).Rows.Add(rowNewAterro)
        dsAterro.AcceptChanges()
        txtFluxoDiarioRDS.Text = ""
        ComboBox1.Focus()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        txtFluxoDiarioRDS.Focus()
    End Sub

    ''' <summary>
    ''' Blocks letters, punctuation, symbols and spaces. This leaves digits and control keys such as
    ''' Backspace.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub txtFluxoDiarioRDS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluxoDiarioRDS.TextChanged
    End Sub

    ''' <summary>
    ''' Because commas, periods and minus signs count as punctuation, only whole non-negative
    ''' numbers can be typed here.
    ''' </summary>
    Private Sub txtFluxoDiarioRDS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFluxoDiarioRDS.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The comparison is between strings, which matches numeric order for two four-digit years.
    ''' </summary>
    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        If TextBox3.Text < TextBox2.Text Then
            MessageBox.Show("Entre com um valor válido", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBox3.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        Clique_NAO()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' CurrentRowIndex is -1 when the grid has no current row.
        If dtgAterro.CurrentRowIndex = -1 Then
            MsgBox("Todas as linhas foram excluidas", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Button1 allows repeated years, so the selected row is taken from the grid's view, not
        ' looked up by its year.
        dsAterro.Tables(0).Rows.Remove(dsAterro.Tables(0).DefaultView(dtgAterro.CurrentRowIndex).Row)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        dsAterro.Tables(0).Rows.Clear()
        ' Resets the year list to the first year after the table is emptied.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Fills default rates as comma-decimal text. The population box is left for the user,
            ' hence the focus move; unchecking leaves the values as they are.
            TextBox11.Text = "1,7"
            TextBox13.Text = "0,1825"
            TextBox14.Text = "88"
        End If
        TextBox12.Focus()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Runs however the form closes, whether by OK, Cancel or the title bar. Each time it shows a
    ''' new, non-modal frmValoresMetano.
    ''' </summary>
    Private Sub frmGeracao_Disposicao_RSD_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim frm_ValoresMetano As New frmValoresMetano
        frm_ValoresMetano.Show()

    End Sub

End Class
