' Edits the numeric constants the program keeps in four database tables. At load, forty global
' values are copied into forty text boxes, and OK writes each box back as a Double into
' Configuracao, Const_Reaproveitamento, Const_Eletricidade and Const_Gas, then reloads the globals
' through the Carrega_Constantes routines. Caixas_Constantes fixes the box order that the load
' loop and the offsets passed to Grava_Tabela both depend on, so the list of globals, the box list
' and the column lists must stay aligned index by index. Focus handlers load a named image file
' into one of three picture boxes, and clicking a tab moves focus to a first box on the current
' page.
Partial Public Class frmConfig_Aterro
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents txtNumero_Quarteirao As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Image target for GroupBox1–6 and TextBox14–22, the Const_Reaproveitamento boxes; whichever
    ''' of them got focus last decides the picture.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Image target for TextBox23–27, the boxes written to Const_Eletricidade.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Image target shared by GroupBox7–11 and TextBox28–37, the boxes written to Const_Gas.
    ''' </summary>
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Cancels any key that is a letter, punctuation, symbol, whitespace or separator, so digits
    ''' and control keys such as Backspace get through. Because '.', ',' and '-' count as
    ''' punctuation, a decimal point or a minus sign can't be typed, and Enter (a whitespace char)
    ''' beeps. Since e.Handled is set in KeyPress, text pasted into the box is not filtered.
    ''' </summary>
    Private Sub TextBox30_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the other KeyPress handlers here. In the Caixas_Constantes order,
    ''' TextBox30–37 sit at indexes 32–39, so they feed ad_caldeira, novo_caldeira, ad_veicular,
    ''' novo_veicular, ad_iluminacao, novo_iluminacao, ad_chorume and novo_chorume.
    ''' </summary>
    Private Sub TextBox31_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox31.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If

    End Sub

    Private Sub TextBox32_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox32.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox33_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox34_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox35_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox36_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox37_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub GroupBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox7.GotFocus
        ' Image.FromFile throws FileNotFoundException when the file is absent. Every name loaded
        ' in these handlers must therefore exist under endereco_bd & "/imagens" with the same
        ' spelling and accents.
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/nada.jpg")
    End Sub

    Private Sub GroupBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox8.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/caldeira a gás de vapor saturado.jpg")
    End Sub

    Private Sub GroupBox9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox9.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/nada.jpg")
    End Sub

    Private Sub GroupBox10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox10.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/poste.jpg")
    End Sub

    Private Sub GroupBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox11.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/conjunto bomba de vácuo e purificador de biogás.jpg")
    End Sub

    ''' <summary>
    ''' TextBox23–27 each show a different file in PictureBox3, so moving through the
    ''' Const_Eletricidade boxes swaps the picture at each step.
    ''' </summary>
    Private Sub TextBox23_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.GotFocus
        PictureBox3.Image = Image.FromFile(endereco_bd & "/imagens/grupo gerador nacional com bloco Otto e trocador de calor simples.jpg")
    End Sub

    Private Sub TextBox24_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.GotFocus
        PictureBox3.Image = Image.FromFile(endereco_bd & "/imagens/grupo gerador nacional com bloco diesel.jpg")
    End Sub

    Private Sub TextBox25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.GotFocus
        PictureBox3.Image = Image.FromFile(endereco_bd & "/imagens/grupo gerador importado.jpg")
    End Sub

    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        PictureBox3.Image = Image.FromFile(endereco_bd & "/imagens/Micro Turbina.jpg")
    End Sub

    Private Sub TextBox27_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.GotFocus
        PictureBox3.Image = Image.FromFile(endereco_bd & "/imagens/turbina.JPG")
    End Sub

    ''' <summary>
    ''' TextBox28 is also the box TabControl1_Click focuses for page 1, so this image shows as soon
    ''' as that page is clicked.
    ''' </summary>
    Private Sub TextBox28_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/fogao.JPG")
    End Sub

    Private Sub TextBox29_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/fogao.JPG")
    End Sub

    Private Sub TextBox30_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/caldeira a gás de vapor saturado.jpg")
    End Sub

    Private Sub TextBox31_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/caldeira a gás de vapor saturado.jpg")
    End Sub

    Private Sub TextBox32_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/kitgas.jpg")
    End Sub

    Private Sub TextBox33_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/kitgas.jpg")
    End Sub

    Private Sub TextBox34_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/poste.jpg")
    End Sub

    Private Sub TextBox35_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/poste.jpg")
    End Sub

    Private Sub TextBox36_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/evaporador de chorume importado.jpg")
    End Sub

    Private Sub TextBox37_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.GotFocus
        PictureBox4.Image = Image.FromFile(endereco_bd & "/imagens/evaporador de chorume importado.jpg")
    End Sub

    Private Sub GroupBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/cabeçote de dreno.jpg")
    End Sub

    ''' <summary>
    ''' TextBox14 is the box focused for tab page 2, so this image appears when that page is
    ''' clicked.
    ''' </summary>
    Private Sub TextBox14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/cabeçote de dreno.jpg")
    End Sub

    Private Sub TextBox15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/cabeçote de dreno.jpg")
    End Sub

    Private Sub GroupBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox2.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/compressor.jpg")
    End Sub

    Private Sub TextBox16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/compressor.jpg")
    End Sub

    Private Sub GroupBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/nada.jpg")
    End Sub

    Private Sub TextBox17_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/gasometro.JPG")
    End Sub

    Private Sub GroupBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox4.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/flare1.jpg")
    End Sub

    Private Sub TextBox18_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/flare1.jpg")
    End Sub

    Private Sub GroupBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox5.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/gasoduto principal enterrado.jpg")
    End Sub

    Private Sub TextBox19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/gasoduto principal enterrado.jpg")
    End Sub

    Private Sub GroupBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox6.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/conjunto bomba de vácuo e purificador de biogás.jpg")
    End Sub

    Private Sub TextBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/Tratamento.jpg")
    End Sub

    Private Sub TextBox21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/Tratamento.jpg")
    End Sub

    Private Sub TextBox22_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd & "/imagens/Tratamento.jpg")
    End Sub


    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' Each test calls the page's Focus method, which tries to move focus to that page and
        ' returns True only if it could. A page that is not visible can't take focus, so in
        ' practice the shown page's box gets focus, and its GotFocus handler then loads the
        ' matching image.
        If TabControl1.TabPages(0).Focus = True Then
            txtNumero_Quarteirao.Focus()
        End If
        If TabControl1.TabPages(1).Focus = True Then
            TextBox28.Focus()
        End If
        If TabControl1.TabPages(2).Focus = True Then
            TextBox14.Focus()
        End If
        If TabControl1.TabPages(3).Focus = True Then
            TextBox23.Focus()
        End If
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged

    End Sub
    ''' <summary>
    ''' Fills each box from its global; the four Carrega_Constantes* load them at start.
    ''' </summary>
    Private Sub frmConfig_Aterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frm_Config_Aterro = Me
        ' Forty values whose positions must match Caixas_Constantes: 0–15 go to Configuracao,
        ' 16–24 to Const_Reaproveitamento, 25–29 to Const_Eletricidade and 30–39 to Const_Gas.
        ' Inserting or removing one entry shifts every box after it.
        Dim valores() As Object = {Numero_quateirao, Pot_Residencia, Pot_Comercio, GLP_Residencia, GLP_Comercio, Pot_Geladeira, _
            Pot_Microondas, Pot_Fluorescente, Pot_Incandescente, Pot_Ar_Parede, Pot_Ar_Split, Pot_Ventilador, Pot_Chuveiro, _
            Pot_Torneira, Pot_Aquecedor, Pot_Aerador, _
            uni_Dreno, uni_Tubulacao, uni_Compressao, uni_Gasometro, uni_Queimador, uni_Transporte, uni_H2o, uni_H2s, uni_Co2, _
            grupo_nacional, grupo_diesel, gas_importado, micro_turbina, turbina_gas, _
            ad_coccao, novo_coccao, ad_caldeira, novo_caldeira, ad_veicular, novo_veicular, ad_iluminacao, novo_iluminacao, _
            ad_chorume, novo_chorume}
        Dim caixas() As TextBox = Caixas_Constantes()
        ' The loop is bounded by the box count, so a shorter valores array throws
        ' IndexOutOfRangeException. Each Object value is converted to a string when assigned to
        ' Text.
        For i As Integer = 0 To caixas.Length - 1
            caixas(i).Text = valores(i)
        Next
    End Sub

    ''' <summary>
    ''' The boxes in the order of the columns of Configuracao, Const_Reaproveitamento,
    ''' Const_Eletricidade and Const_Gas.
    ''' </summary>
    Private Function Caixas_Constantes() As TextBox()
        ' Forty boxes, with TextBox14–22 at indexes 16–24, TextBox23–27 at 25–29 and TextBox28–37
        ' at 30–39. btnOK_Click passes these starting indexes to Grava_Tabela, and the load loop
        ' pairs the same positions with the globals.
        Return New TextBox() {txtNumero_Quarteirao, txtPot_Residencia, txtPot_Comercio, txtGLP_Residencia, txtGLP_Comercio, _
            txtPot_Geladeira, txtPot_Microondas, txtPot_Fluorescente, txtPot_Incandescente, txtPot_Ar_Parede, txtPot_Ar_Split, _
            txtPot_Ventilador, txtPot_Chuveiro, txtPot_Torneira, txtPot_Aquecedor, txtPot_Aerador, _
            TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, _
            TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, _
            TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37}
    End Function

    ''' <summary>
    ''' Writes the one row of each constants table, then loads the globals again from them.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim caixas() As TextBox = Caixas_Constantes()
        ' The fourth argument is the index of the first box for that table, and the number of
        ' names in the column string sets how many boxes are read. For example, Const_Eletricidade
        ' starts at 25 with five names, so TextBox23–27 go to uni_grupo_nacional through
        ' uni_turbina_gas. The four ranges 0–15, 16–24, 25–29 and 30–39 cover all forty boxes with
        ' no overlap.
        Grava_Tabela("Configuracao", "Numero_quateirao Pot_Residencia Pot_Comercio GLP_Residencia GLP_Comercio Pot_Geladeira Pot_Microondas Pot_Fluorescente Pot_Incandescente Pot_Ar_Parede Pot_Ar_Split Pot_Ventilador Pot_Chuveiro Pot_Torneira Pot_Aquecedor Pot_Aerador", caixas, 0)
        Grava_Tabela("Const_Reaproveitamento", "uni_Dreno uni_Tubulacao uni_Compressao uni_Gasometro uni_Queimador uni_Transporte uni_H2o uni_H2s uni_Co2", caixas, 16)
        Grava_Tabela("Const_Eletricidade", "uni_grupo_nacional uni_grupo_diesel uni_gas_importado uni_micro_turbina uni_turbina_gas", caixas, 25)
        Grava_Tabela("Const_Gas", "ad_coccao novo_coccao ad_caldeira novo_caldeira ad_veicular novo_veicular ad_iluminacao novo_iluminacao ad_chorume novo_chorume", caixas, 30)
        ' The globals are reloaded only after all four writes, so the rest of the program sees the
        ' saved values. If any Grava_Tabela call throws, these reloads and Close are skipped, the
        ' form stays open, and the tables written before the failing one already hold the new
        ' values.
        Carrega_Constantes()
        Carrega_Constantes_Reaproveitamento()
        Carrega_Constantes_Gas()
        Carrega_Constantes_Eletricidade()
        Me.Close()
    End Sub

    Private Sub Grava_Tabela(ByVal tabela As String, ByVal colunas As String, ByVal caixas() As TextBox, ByVal primeira As Integer)
        ' Split with no delimiter breaks on spaces, so column names can't contain spaces, and the
        ' order of names is the order in which the boxes are read from primeira onward.
        Dim nomes() As String = Split(colunas)
        Dim connect As New OleDb.OleDbConnection(sConnection)
        connect.Open()
        ' Clears every row of the table first, so a successful INSERT leaves exactly one row
        ' holding the constants.
        Dim apaga As New OleDb.OleDbCommand("DELETE FROM " & tabela, connect)
        apaga.ExecuteNonQuery()
        ' One "?" per column, because OleDb binds parameters by position, not by name.
        Dim marcas(nomes.Length - 1) As String
        For i As Integer = 0 To nomes.Length - 1
            marcas(i) = "?"
        Next
        ' The table and column names come from the literals in btnOK_Click, and only the values
        ' are passed as parameters.
        Dim cmd As New OleDb.OleDbCommand("INSERT INTO " & tabela & " (" & Join(nomes, ",") & ") VALUES (" & Join(marcas, ",") & ")", connect)
        For i As Integer = 0 To nomes.Length - 1
            ' The "@" names are only labels. Binding follows the order of Add, which matches the
            ' column order in the INSERT. Prefixing "0" turns an empty box into "0" = 0, and "25"
            ' becomes "025" = 25. A leading minus gives "0-5", which CDbl rejects. A decimal
            ' separator is parsed by the current culture.
            cmd.Parameters.Add(New OleDb.OleDbParameter("@" & nomes(i), OleDb.OleDbType.Double)).Value = CDbl("0" & caixas(primeira + i).Text)
        Next
        ' If a CDbl conversion threw above, the DELETE has already run and this INSERT is not
        ' reached, so that table is left with no rows.
        cmd.ExecuteNonQuery()
        connect.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' Closes without writing, so the tables and the globals keep their previous values.
        Me.Close()
    End Sub
End Class
