Partial Public Class frmCalculoEfluente
    Inherits System.Windows.Forms.Form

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
    Private Sub TextBox33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        Dim r As Boolean
        ' Punctuation such as '.', ',' and '-' is not blocked here, and neither are control keys
        ' such as backspace.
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

    Private Sub frmCalculoEfluente_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' ao fechar, carrega o form inicial
        Dim p As New m_frmIndice
        p.Show()
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        ' Ao entrar com um valor no campo de potência máxima, foca o campo de potência mínima, forçando uma sequencia de valores
        If Len(TextBox43.Text) = 4 Then
            TextBox44.Focus()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        ' Após entrar com um valor no campo de potência mínima, foca o campo de número de geradores, agilizando o preenchimento do formulário
        If Len(TextBox44.Text) = 4 Then
            TextBox1.Focus()
        Else
            Exit Sub
        End If
    End Sub


    Private Sub TextBox44_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.LostFocus
        If TextBox44.Text < TextBox43.Text Then
            MessageBox.Show("Entre com um valor válido", "Biogás - Efluente", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox44.Focus()
            Exit Sub
        Else
        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        ' Valores pré-definidos
        If CheckBox23.Checked = True Then
            ' Checking overwrites whatever the user typed. Unchecking clears these three fields
            ' even if they were edited afterwards.
            TextBox82.Text = 0.67
            TextBox78.Text = 0.25
            TextBox83.Text = 65
        ElseIf CheckBox23.Checked = False Then
            TextBox82.Text = ""
            TextBox78.Text = ""
            TextBox83.Text = ""
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Mostra apenas as opções relevantes a cada mecanismo
        If RadioButton4.Checked = True Then
            ' Nothing here restores GroupBox2 or GroupBox3 when this option is unchecked.
            GroupBox6.Visible = True
            GroupBox2.Visible = False
            GroupBox3.Visible = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Fixed factor of the formula below; it is not read from the form.
        Dim v As Double = 30
        Dim PotEst As Double


        ' Faz checagem de preenchimento
        If TextBox82.Text <> "" And _
           TextBox78.Text <> "" And _
           TextBox83.Text <> "" And _
           TextBox85.Text <> "" And _
           TextBox81.Text <> "" _
        Then
            ' Worked example with the preset values (0.67, 0.25 and 65), TextBox85 = 100 and
            ' TextBox81 = 2: 30 / 0.67 × 100 × 2 × 0.25 × 0.65 ≈ 1455.22. TextBox83 is entered as
            ' a percentage, hence the division by 100. A zero in TextBox82 divides by zero.
            PotEst = v * (1 / CDbl(TextBox82.Text)) * CDbl(TextBox85.Text) * CDbl(TextBox81.Text) * CDbl(TextBox78.Text) * (CDbl(TextBox83.Text) / 100)
            TextBox57.Text = FormatNumber(PotEst, 2)
        End If
    End Sub

    Private Sub TextBox43_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        ' And binds tighter than Or, so only the digits 0–9 and backspace (8) are accepted. A
        ' decimal separator cannot be typed here, so the field takes whole numbers only.
        If Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8 Or Convert.ToInt16(e.KeyChar) > 57 Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox44.KeyPress
        ' Só permite a entrada de números para o campo de potência
        If Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8 Or Convert.ToInt16(e.KeyChar) > 57 Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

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
