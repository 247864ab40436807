' Collects the value that a biogas-from-effluent estimate starts from, by one of three methods
' picked with RadioButton1, RadioButton2 or RadioButton4, each showing its own group box.
' RadioButton2 sums up to eight sources, each a quantity times three factors times 30/67; Button2
' writes the sum to TextBox37. RadioButton4 uses Button4 to write an estimate to TextBox57.
' Button1 checks the start and end years and the chosen method's value, writes Q_Total,
' ano_inicial, ano_final and the indice flags, then closes the form. Button2 or Button4 must run
' before Button1 for their methods. Any close of the form opens m_frmIndice.
Imports System.Data.OleDb
Partial Public Class frmCalculoEfluente
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Per-source loads from the last Button2 click; every click reassigns all eight before they
    ''' are summed, so no stale value from an earlier click reaches the total.
    ''' </summary>
    Dim ct1, ct2, ct3, ct4, ct5, ct6, ct7, ct8 As Double

    ''' <summary>
    ''' Sets the shared startup path and selects the first method.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        endereco_bd = Application.StartupPath
        ' When this changes the checked state, RadioButton1_CheckedChanged runs and leaves only
        ' GroupBox2 visible.
        RadioButton1.Checked = True
        TextBox43.Focus()

    End Sub


    ''' <summary>
    ''' Shows and empties TextBox1 but changes no group box; Button1 has no branch for RadioButton3,
    ''' so with it checked Button1 only sets the flags and closes.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            TextBox1.Visible = True
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each radio handler acts only on the button being checked and sets all three group boxes
    ''' itself, so the handler of the button being unchecked can do nothing.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            TextBox43.Focus()
            GroupBox2.Visible = True
            GroupBox3.Visible = False
            GroupBox6.Visible = False
        End If


    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            GroupBox2.Visible = False
            GroupBox3.Visible = True
            GroupBox6.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Confirms the chosen method. On any failed check it shows a message and stays open; otherwise
    ''' it writes Q_Total and both years and closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The indice flags are assigned before any check, so they keep these values even when a
        ' check below fails and the form stays open.
        indice_B = 1

        indice_C = 0
        indice_D = 0
        indice_E = 0
        indice_F = 0
        indice_G = 0
        indice_H = 0

        ' Each method has its own If. When none of RadioButton1, 2 or 4 is checked, no check runs
        ' and the form closes with Q_Total and the years left unchanged.
        If RadioButton1.Checked = True Then
            If TextBox43.Text = "" Then
                MsgBox("Preencha o ano inicial", 64, "Biogás - Efluentes")
                TextBox43.Focus()
                Exit Sub
            End If

            If TextBox44.Text = "" Then
                MsgBox("Preencha o ano final", 64, "Biogás - Efluentes")
                TextBox44.Focus()
                Exit Sub
            End If
            If TextBox1.Text = "" Then
                MsgBox("Preencha a vazão", 64, "Biogás - Efluentes")

                TextBox1.Focus()
                Exit Sub
            End If
            ' TextBox1's KeyPress filter lets a decimal comma through, and CDbl reads it by the
            ' current culture. The year boxes take only digits, so CInt gets a plain number such
            ' as "2020".
            Q_Total = CDbl(TextBox1.Text)
            ano_inicial = CInt(TextBox43.Text)
            ano_final = CInt(TextBox44.Text)

        End If
        If RadioButton2.Checked = True Then
            If TextBox43.Text = "" Then
                MsgBox("Preencha o ano inicial", 64, "Biogás - Efluentes")
                TextBox43.Focus()
                Exit Sub
            End If

            If TextBox44.Text = "" Then
                MsgBox("Preencha o ano final", 64, "Biogás - Efluentes")
                TextBox44.Focus()
                Exit Sub
            End If
            ' An empty or zero total is rejected. The user has to run the calculation with
            ' Button2 before confirming this method.
            If TextBox37.Text = "" OrElse CDbl(TextBox37.Text) = 0 Then
                MsgBox("Preencha a estimativa por matérial total", 64, "Biogás - Efluentes")

                ' Focus goes to the first source's quantity box, TextBox4, not to the total box.
                TextBox4.Focus()
                Exit Sub
            End If

            ' The total is read back from the text that FormatNumber wrote, so Q_Total carries the
            ' three-decimal rounding and not the unrounded sum of ct1 to ct8.
            Q_Total = CDbl(TextBox37.Text)

            ano_inicial = CInt(TextBox43.Text)
            ano_final = CInt(TextBox44.Text)
        End If

        If RadioButton4.Checked = True Then
            If TextBox43.Text = "" Then
                MsgBox("Preencha o ano inicial", 64, "Biogás - Efluentes")
                TextBox43.Focus()
                Exit Sub
            End If

            If TextBox44.Text = "" Then
                MsgBox("Preencha o ano final", 64, "Biogás - Efluentes")
                TextBox44.Focus()
                Exit Sub
            End If
            If TextBox57.Text = "" Then
                MsgBox("Preencha os dados da estima da carga orgânica", 64, "Biogás - Efluentes")

                ' Focus goes to TextBox85, one of Button4's inputs, not to the estimate box
                ' itself.
                TextBox85.Focus()
                Exit Sub
            End If

            ' TextBox57 holds Button4's result rounded to two decimals, which becomes Q_Total
            ' here.
            Q_Total = CDbl(TextBox57.Text)
            ano_inicial = CInt(TextBox43.Text)
            ano_final = CInt(TextBox44.Text)
        End If

        ' Close raises the Closed event, which opens m_frmIndice. All shared values are written
        ' before this point.
        Me.Close()


    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Source 1: quantity TextBox4, factors TextBox2, TextBox3 and TextBox5, result TextBox6.
    ''' Unchecking clears these boxes but not TextBox37, which keeps the old total until Button2
    ''' runs again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            Label16.Text = "Cabeças"
            TextBox4.Focus()
        ElseIf CheckBox1.Checked = False Then
            Label16.Text = ""
            TextBox4.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Source 2 follows the same pattern: quantity TextBox11, factors TextBox8, TextBox9 and
    ''' TextBox10, result TextBox7.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        '62-91 e 292-295

        If CheckBox2.Checked = True Then
            Label17.Text = "Cabeças"
            TextBox11.Focus()
        ElseIf CheckBox2.Checked = False Then
            Label17.Text = ""
            TextBox11.Text = ""
            TextBox8.Text = ""
            TextBox9.Text = ""
            TextBox10.Text = ""
            TextBox7.Text = ""

        End If

    End Sub


    ''' <summary>
    ''' Source 3: quantity TextBox16, factors TextBox13, TextBox14 and TextBox15, result TextBox12.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        '117-136 e 318-321

        If CheckBox3.Checked = True Then
            Label18.Text = "Cabeças"
            TextBox16.Focus()
        ElseIf CheckBox3.Checked = False Then
            Label18.Text = ""
            TextBox16.Text = ""
            TextBox13.Text = ""
            TextBox14.Text = ""
            TextBox15.Text = ""
            TextBox12.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Source 4: quantity TextBox21, factors TextBox18, TextBox19 and TextBox20, result TextBox17.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        '141-170 e 344-347

        If CheckBox4.Checked = True Then
            Label19.Text = "Cabeças"
            TextBox21.Focus()
        ElseIf CheckBox4.Checked = False Then
            Label19.Text = ""
            TextBox21.Text = ""
            TextBox18.Text = ""
            TextBox19.Text = ""
            TextBox20.Text = ""
            TextBox17.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Source 5, counted in "hab.": quantity TextBox26, factors TextBox23, TextBox24 and TextBox25,
    ''' result TextBox22.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        '173-195 e 448-451

        If CheckBox5.Checked = True Then
            Label20.Text = "hab."
            TextBox26.Focus()
        ElseIf CheckBox5.Checked = False Then
            Label20.Text = ""
            TextBox26.Text = ""
            TextBox23.Text = ""
            TextBox24.Text = ""
            TextBox25.Text = ""
            TextBox22.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Source 6, counted in kg: quantity TextBox31, factors TextBox28, TextBox29 and TextBox30,
    ''' result TextBox27.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        '2002-2009 e 476-479

        If CheckBox6.Checked = True Then
            Label21.Text = "kg"
            TextBox31.Focus()
        ElseIf CheckBox6.Checked = False Then
            Label21.Text = ""
            TextBox31.Text = ""
            TextBox28.Text = ""
            TextBox29.Text = ""
            TextBox30.Text = ""
            TextBox27.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Source 7, counted in kg: quantity TextBox36, factors TextBox33, TextBox34 and TextBox35,
    ''' result TextBox32.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        '205-209 e 508-511

        If CheckBox7.Checked = True Then
            Label22.Text = "kg"
            TextBox36.Focus()
        ElseIf CheckBox7.Checked = False Then
            Label22.Text = ""
            TextBox36.Text = ""
            TextBox33.Text = ""
            TextBox34.Text = ""
            TextBox35.Text = ""
            TextBox32.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Fills source 1's three factors with defaults but does not check CheckBox1, so the source
    ''' still counts as 0 until CheckBox1 is checked. Unchecking CheckBox1 clears these boxes while
    ''' CheckBox8 stays checked, so CheckBox8 must be toggled off and on to restore them.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        '62-91 e 292-295
        If CheckBox8.Checked = True Then
            TextBox2.Text = "10"
            ' A default with a decimal comma parses through CDbl as 0.037 only under a culture
            ' whose decimal separator is the comma.
            TextBox3.Text = "0,037"
            TextBox5.Text = "60"
            TextBox2.Focus()

        ElseIf CheckBox8.Checked = False Then
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox5.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Default factors for source 2, with the same interplay as CheckBox8 has with CheckBox1, here
    ''' with CheckBox2.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        '62-91 e 292-295
        If CheckBox9.Checked = True Then
            TextBox8.Text = "10"
            TextBox9.Text = "0,048"
            TextBox10.Text = "60"
            TextBox8.Focus()

        ElseIf CheckBox9.Checked = False Then
            TextBox8.Text = ""
            TextBox9.Text = ""
            TextBox10.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Default factors for source 3; the source counts only while CheckBox3 is checked.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        '117-136 e 318-321

        If CheckBox10.Checked = True Then
            TextBox13.Text = "2,25"
            TextBox14.Text = "0,062"
            TextBox15.Text = "66"
            TextBox13.Focus()

        ElseIf CheckBox10.Checked = False Then
            TextBox13.Text = ""
            TextBox14.Text = ""
            TextBox15.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Default factors for source 4; the source counts only while CheckBox4 is checked.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        '141-170 e 344-347

        If CheckBox11.Checked = True Then
            TextBox18.Text = "0,18"
            TextBox19.Text = "0,055"
            TextBox20.Text = "60"
            TextBox18.Focus()

        ElseIf CheckBox11.Checked = False Then
            TextBox18.Text = ""
            TextBox19.Text = ""
            TextBox20.Text = ""

        End If

    End Sub


    ''' <summary>
    ''' Default factors for source 5; the source counts only while CheckBox5 is checked.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        '173-195 e 448-451

        If CheckBox14.Checked = True Then
            TextBox23.Text = "150"
            TextBox24.Text = "0,001"
            TextBox25.Text = "60"
            TextBox23.Focus()

        ElseIf CheckBox14.Checked = False Then
            TextBox23.Text = ""
            TextBox24.Text = ""
            TextBox25.Text = ""

        End If


    End Sub

    ''' <summary>
    ''' Default factors for source 6; the source counts only while CheckBox6 is checked.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        '2002-2009 e 476-479

        If CheckBox12.Checked = True Then
            TextBox28.Text = "1"
            TextBox29.Text = "0,1"
            TextBox30.Text = "60"
            TextBox28.Focus()

        ElseIf CheckBox12.Checked = False Then
            TextBox28.Text = ""
            TextBox29.Text = ""
            TextBox30.Text = ""

        End If


    End Sub

    ''' <summary>
    ''' Default factors for source 7; the source counts only while CheckBox7 is checked.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        '205-209 e 508-511

        If CheckBox15.Checked = True Then
            TextBox33.Text = "1"
            TextBox34.Text = "0,018"
            TextBox35.Text = "55"
            TextBox33.Focus()

        ElseIf CheckBox15.Checked = False Then
            TextBox33.Text = ""
            TextBox34.Text = ""
            TextBox35.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Recomputes every source's organic load and the grand total from the current boxes. A source
    ''' contributes only when its box is checked and its quantity and first two coefficients are
    ''' filled; otherwise it counts as 0. Each load is quantity × coefficient × coefficient ×
    ''' coefficient × 30 / 67.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clearing the total first means that if a CDbl below raises on bad text, TextBox37 stays
        ' empty and Button1 rejects RadioButton2 until a clean run.
        TextBox37.Text = ""

        ' VB's And does not short-circuit, but every test here is a string comparison, so none can
        ' raise. For source 1, the quantity and third factor go through Val, so either one left
        ' empty gives a load of 0 and no error.
        If CheckBox1.Checked = True And TextBox2.Text <> "" And TextBox3.Text <> "" Then


            ' The two coefficients are read with CDbl, not Val, because they may have a decimal
            ' comma. Val stops at the comma, so "0,037" would give 0. Example with the CheckBox8
            ' defaults and 100 heads: 100 × 10 × 0,037 × 60 × 30 / 67 = 66600 / 67 ≈ 994,030.
            ct1 = Val(TextBox4.Text) * CDbl(TextBox2.Text) * CDbl(TextBox3.Text) * Val(TextBox5.Text) * 30 / 67

        Else
            ct1 = 0
        End If
        ' Each source result is shown with three decimals. The 66600 / 67 example shows as 994,030
        ' in a comma-decimal culture.
        TextBox6.Text = FormatNumber(ct1, 3)

        If CheckBox2.Checked = True And TextBox11.Text <> "" And TextBox8.Text <> "" And TextBox9.Text <> "" Then

            ' The quantity and the two coefficient boxes are tested in the condition; an empty
            ' quantity counts the source as 0. The third factor must already hold a number when
            ' the box is checked, because CDbl raises an exception on empty text.
            ct2 = CDbl(TextBox11.Text) * CDbl(TextBox8.Text) * CDbl(TextBox9.Text) * CDbl(TextBox10.Text) * 30 / 67

        Else
            ct2 = 0
        End If

        TextBox7.Text = FormatNumber(ct2, 3)

        ' Sources 3 to 8 repeat source 2's rule, each with its own check box and four boxes.
        If CheckBox3.Checked = True And TextBox16.Text <> "" And TextBox13.Text <> "" And TextBox14.Text <> "" Then

            ct3 = CDbl(TextBox16.Text) * CDbl(TextBox13.Text) * CDbl(TextBox14.Text) * CDbl(TextBox15.Text) * 30 / 67

        Else
            ct3 = 0
        End If

        TextBox12.Text = FormatNumber(ct3, 3)


        If CheckBox4.Checked = True And TextBox21.Text <> "" And TextBox18.Text <> "" And TextBox19.Text <> "" Then

            ct4 = CDbl(TextBox21.Text) * CDbl(TextBox18.Text) * CDbl(TextBox19.Text) * CDbl(TextBox20.Text) * 30 / 67

        Else
            ct4 = 0
        End If

        TextBox17.Text = FormatNumber(ct4, 3)

        If CheckBox5.Checked = True And TextBox26.Text <> "" And TextBox23.Text <> "" And TextBox24.Text <> "" Then

            ct5 = CDbl(TextBox26.Text) * CDbl(TextBox23.Text) * CDbl(TextBox24.Text) * CDbl(TextBox25.Text) * 30 / 67

        Else
            ct5 = 0
        End If

        TextBox22.Text = FormatNumber(ct5, 3)

        If CheckBox6.Checked = True And TextBox31.Text <> "" And TextBox28.Text <> "" And TextBox29.Text <> "" Then

            ct6 = CDbl(TextBox31.Text) * CDbl(TextBox28.Text) * CDbl(TextBox29.Text) * CDbl(TextBox30.Text) * 30 / 67

        Else
            ct6 = 0
        End If

        TextBox27.Text = FormatNumber(ct6, 3)

        If CheckBox7.Checked = True And TextBox36.Text <> "" And TextBox33.Text <> "" And TextBox34.Text <> "" Then

            ct7 = CDbl(TextBox36.Text) * CDbl(TextBox33.Text) * CDbl(TextBox34.Text) * CDbl(TextBox35.Text) * 30 / 67

        Else
            ct7 = 0
        End If

        TextBox32.Text = FormatNumber(ct7, 3)

        ' Source 8 is tied to CheckBox13: quantity TextBox42, factors TextBox39, TextBox40 and
        ' TextBox41, result TextBox38.
        If CheckBox13.Checked = True And TextBox42.Text <> "" And TextBox39.Text <> "" And TextBox40.Text <> "" Then

            ct8 = CDbl(TextBox42.Text) * CDbl(TextBox39.Text) * CDbl(TextBox40.Text) * CDbl(TextBox41.Text) * 30 / 67

        Else
            ct8 = 0
        End If


        TextBox38.Text = FormatNumber(ct8, 3)
        ' The sum uses the unrounded loads, so it can differ from adding the shown results. For
        ' example, three loads of 0,0004 each show as 0,000, but the total shows 0,001.
        TextBox37.Text = FormatNumber(ct1 + ct2 + ct3 + ct4 + ct5 + ct6 + ct7 + ct8, 3)

        ' Val turns an empty year into 0 without raising. Button1 later overwrites both years with
        ' CInt after its own checks.
        ano_inicial = CInt(Val(TextBox43.Text))
        ano_final = CInt(Val(TextBox44.Text))

    End Sub

    ''' <summary>
    ''' Unlike the other sources, checking this box sets no unit label. Unchecking clears all four
    ''' inputs and the result, not the total.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        '205-209 e 508-511

        If CheckBox13.Checked = True Then

            TextBox42.Focus()

        ElseIf CheckBox13.Checked = False Then
            TextBox42.Text = ""
            TextBox39.Text = ""
            TextBox40.Text = ""
            TextBox41.Text = ""
            TextBox38.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Quantity filter: letters, punctuation (comma, period and minus included), symbols, white
    ''' space and separators are rejected. Digits and backspace pass, so the box holds whole
    ''' numbers, which is why Val is enough for TextBox4.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox31_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox31.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' The third factor boxes use the same whole-number filter. Their defaults, 60, 66 and 55, are
    ''' whole numbers, and Val is enough for TextBox5.
    ''' </summary>
    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox35_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or _
                Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
                Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Coefficient filter: unlike the quantity filter it does not reject punctuation, so a decimal
    ''' comma, a period or a minus can be typed. Symbols such as "+" are still rejected.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or _
         Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
         Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or _
         Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
         Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or _
         Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
         Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or _
         Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
         Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or _
         Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
         Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged

    End Sub

    Private Sub TextBox28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        'bloqueio de letras 
        If Char.IsLetter(e.KeyChar) Or _
         Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or _
         Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub


    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged

    End Sub
#Region " Controles do Windows Form Designer "

    'OBSERVAÇÃO: o codigo a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
#End Region
    ''' <summary>
    ''' The same coefficient filter, written with a Boolean; it lets decimal factors into source 7's
    ''' first coefficient.
    ''' </summary>
    Private Sub TextBox33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        Dim r As Boolean
        r = Char.IsLetter(e.KeyChar) Or _
        Char.IsSymbol(e.KeyChar) Or _
        Char.IsWhiteSpace(e.KeyChar) Or _
        Char.IsSeparator(e.KeyChar)
        If r Then
            e.Handled = True : Beep()
        End If
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged

    End Sub

    ''' <summary>
    ''' The same coefficient filter for source 8's first factor.
    ''' </summary>
    Private Sub TextBox39_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox39.KeyPress
        Dim r As Boolean

        r = Char.IsLetter(e.KeyChar) Or _
    Char.IsSymbol(e.KeyChar) Or _
    Char.IsWhiteSpace(e.KeyChar) Or _
    Char.IsSeparator(e.KeyChar)

        If r Then
            e.Handled = True : Beep()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close, whether from Button1, Button3 or the window's close box, and each time
    ''' shows a new instance of m_frmIndice.
    ''' </summary>
    Private Sub frmCalculoEfluente_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' ao fechar, carrega o form inicial
        Dim p As New m_frmIndice
        p.Show()
    End Sub

    ''' <summary>
    ''' Year boxes accept only digits, so four characters complete a year and focus moves on. Any
    ''' other length leaves focus where it is.
    ''' </summary>
    Private Sub TextBox43_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        ' Ao entrar com um valor no campo de potência máxima, foca o campo de potência mínima, forçando uma sequencia de valores
        If Len(TextBox43.Text) = 4 Then
            TextBox44.Focus()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Moving focus away from TextBox44 also triggers its LostFocus check. When TextBox1 is hidden,
    ''' this Focus call has no effect.
    ''' </summary>
    Private Sub TextBox44_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        ' Após entrar com um valor no campo de potência mínima, foca o campo de número de geradores, agilizando o preenchimento do formulário
        If Len(TextBox44.Text) = 4 Then
            TextBox1.Focus()
        Else
            Exit Sub
        End If
    End Sub


    Private Sub TextBox44_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.LostFocus
        ' The comparison is of text, character by character. For two four-digit years it matches
        ' numeric order, so "2010" after "2020" is refused. An empty end year after a filled start
        ' year also counts as smaller, and "999" sorts above "2000".
        If TextBox44.Text < TextBox43.Text Then
            MessageBox.Show("Entre com um valor válido", "Biogás - Efluente", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox44.Focus()
            Exit Sub
        Else
        End If
    End Sub


    ''' <summary>
    ''' Closes without writing Q_Total or the years; the Closed handler still opens m_frmIndice.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the density and the conversion factor from shared values, and 65 as a percentage that
    ''' Button4 divides by 100. The assignments rely on implicit conversion of numbers to text.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        ' Valores pré-definidos
        If CheckBox23.Checked = True Then
            TextBox82.Text = densidade_metano
            TextBox78.Text = Conversao_DBO_Metano
            TextBox83.Text = 65
        ElseIf CheckBox23.Checked = False Then
            TextBox82.Text = ""
            TextBox78.Text = ""
            TextBox83.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shows only GroupBox6, the box whose estimate Button1 reads from TextBox57.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Mostra apenas as opções relevantes a cada mecanismo
        If RadioButton4.Checked = True Then
            GroupBox6.Visible = True
            GroupBox2.Visible = False
            GroupBox3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Computes PotEst = 30 × (1 / TextBox82) × TextBox85 × TextBox81 × TextBox78 × TextBox83 /
    ''' 100. It writes TextBox57 only when all five inputs are non-empty; otherwise TextBox57 keeps
    ''' its earlier text, which Button1 still accepts.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The same 30 factor that Button2 applies to each source load.
        Dim v As Double = 30
        Dim PotEst As Double


        ' Faz checagem de preenchimento
        If TextBox82.Text <> "" And _
           TextBox78.Text <> "" And _
           TextBox83.Text <> "" And _
           TextBox85.Text <> "" And _
           TextBox81.Text <> "" _
        Then
            ' Example: density 0,5, TextBox85 = 100, TextBox81 = 2, conversion 0,25 and 65 % give
            ' 30 × 2 × 100 × 2 × 0,25 × 0,65 = 1950. A density of 0 makes 1 / 0 evaluate to
            ' infinity instead of raising.
            PotEst = v * (1 / CDbl(TextBox82.Text)) * CDbl(TextBox85.Text) * CDbl(TextBox81.Text) * CDbl(TextBox78.Text) * (CDbl(TextBox83.Text) / 100)
            ' Rounded to two decimals; Button1 reads this text back as Q_Total.
            TextBox57.Text = FormatNumber(PotEst, 2)
        End If
    End Sub

    ''' <summary>
    ''' And binds tighter than Or, so this rejects (code &lt; 48 and not backspace) or code &gt; 57.
    ''' "5" (53) and backspace (8) pass, while "," (44) is refused.
    ''' </summary>
    Private Sub TextBox43_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        If Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8 Or Convert.ToInt16(e.KeyChar) > 57 Then
            e.Handled = True
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' The same digits-only rule as the start-year box, so both years reach CInt as plain integers.
    ''' </summary>
    Private Sub TextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox44.KeyPress
        ' Só permite a entrada de números para o campo de potência
        If Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8 Or Convert.ToInt16(e.KeyChar) > 57 Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' The flow box uses the coefficient filter, so a decimal flow such as "12,5" can be typed and
    ''' is read by CDbl in Button1.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim r As Boolean

        r = Char.IsLetter(e.KeyChar) Or _
            Char.IsSymbol(e.KeyChar) Or _
            Char.IsWhiteSpace(e.KeyChar) Or _
            Char.IsSeparator(e.KeyChar)

        If r Then
            e.Handled = True : Beep()
        End If
    End Sub

End Class
