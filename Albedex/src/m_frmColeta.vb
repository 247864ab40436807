''' <summary>
''' Works out two costs from counts held in shared values and unit prices typed into TextBox4 and
''' TextBox8, shows the partial and total results, and writes them as one row to the dscoleta table
''' through OleDb. The calculate button must run before saving, because it fills CUST_DRENOS,
''' CUST_TUBULACAO and total_parcial, rebuilds the one-row dataset and then enables Button1. Button1
''' saves the row, recolors two labels on m_frm_Reaproveitamento and closes the form, and closing
''' shows that form again. The check boxes switch each price box between a suggested value and free
''' typing.
''' </summary>
Public Class m_frmColeta

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()


    End Sub
    Public Sub carrega_dataset()
        ' Clearing first keeps the table at exactly one row, so pressing calculate again replaces
        ' the row instead of adding another.
        Me.DsColeta1.DSColeta.Rows.Clear()
        Dim rowNew1 As dsColeta.DSColetaRow = Me.DsColeta1.DSColeta.NewRow()

        rowNew1.cod = Num_Cod_Projeto

        rowNew1.Numero_dreno = num_dreno_usado

        ' The price the cost was worked out from, typed or suggested.
        rowNew1.preco_dreno = CDbl("0" & TextBox4.Text)

        ' FormatNumber returns text rounded to two decimals, which is then converted when it is
        ' assigned to the column.
        rowNew1.parcial_dreno = FormatNumber(CUST_DRENOS, 2)

        rowNew1.tamanho_tubulacao = Tam_Tubulacao

        rowNew1.preco_tubulacao = CDbl("0" & TextBox8.Text)

        rowNew1.parcial_tubulacao = FormatNumber(CUST_TUBULACAO, 2)

        rowNew1.total = total_parcial

        Me.DsColeta1.DSColeta.Rows.Add(rowNew1)

        ' SaveDsColeta takes its table back from DataGrid1.DataSource, so this binding must exist
        ' before any save.
        With DataGrid1
            .CaptionText = "Coleta"
            .DataSource = Me.DsColeta1.Tables(0)
        End With

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The save runs before the labels on the other form are recolored and this form closes.
        SaveDsColeta()
        m_frm_Reaproveitamento.Label1.BackColor = Color.FromArgb(142, 199, 32)
        m_frm_Reaproveitamento.Label7.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub

    Private Sub function_Custo_DRENO() 'Function of Cost dreno
        Dim quantidade As Integer
        Dim preco_unitario As Integer
        quantidade = num_dreno_usado
        ' An empty box counts as a price of 0 instead of failing the conversion.
        If TextBox4.Text = "" Then
            preco_unitario = 0

        Else
            preco_unitario = CType(TextBox4.Text, Integer)
        End If

        ' For example, 3 drains at a unit price of 25 give 75, which is shown as "75".
        CUST_DRENOS = quantidade * preco_unitario

        txtDreno.Text = FormatNumber(CUST_DRENOS, 0)
    End Sub
    Private Sub function_Custo_TUBULACAO() 'Function of Cost TUBULACAO

        Dim quantidade As Integer
        Dim preco_unitario As Integer
        quantidade = Tam_Tubulacao
        If TextBox8.Text = "" Then
            preco_unitario = 0

        Else
            preco_unitario = CType(TextBox8.Text, Integer)
        End If

        ' For example, a Tam_Tubulacao of 120 at a price of 4 gives 480.
        CUST_TUBULACAO = quantidade * preco_unitario

        txtTubulacao.Text = FormatNumber(CUST_TUBULACAO, 0)
    End Sub

    Private Sub m_frmColeta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A count of 1 or less is reset to 0. For example, 1 becomes 0, while 4 is shown as 4.
        If num_dreno_usado > 1 Then

            Me.Label13.Text = num_dreno_usado
            Me.Label14.Text = FormatNumber(Tam_Tubulacao, 0)

        Else
            num_dreno_usado = 0
            Me.Label13.Text = 0
            Me.Label14.Text = FormatNumber(Tam_Tubulacao, 0)
        End If
    End Sub

    Public Sub SaveDsColeta()
        ' This assumes carrega_dataset has already bound a DataTable to the grid.
        Dim dt As DataTable = DataGrid1.DataSource
        Dim rows As New ArrayList()
        For Each dr As DataRow In dt.Rows
            ' Added, modified and deleted rows are all sent to the database; unchanged rows are
            ' skipped.
            If dr.RowState <> DataRowState.Unchanged Then
                rows.Add(dr)
            End If
        Next
        ' When nothing has changed, the method returns before any connection is opened.
        If rows.Count = 0 Then Return
        Dim oConn As OleDb.OleDbConnection
        oConn = New System.Data.OleDb.OleDbConnection(sConnection)
        oConn.Open()
        Dim oDA As New OleDb.OleDbDataAdapter("select * from dscoleta", oConn)
        ' The command builder creates the insert, update and delete commands from the select
        ' statement so that Update can apply each row's state.
        Dim oCMD As New OleDb.OleDbCommandBuilder(oDA)
        Dim parentRows() As DataRow = rows.ToArray(GetType(DataRow))
        Try
            oDA.Update(parentRows)
        Finally
            oDA.Dispose()
            oConn.Close()
        End Try
    End Sub


    Private Sub m_frmColeta_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        m_frm_Reaproveitamento.Visible = True


    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        ' When checked, the box shows the suggested uni_Dreno value with no decimals and cannot be
        ' edited. When unchecked, it is cleared and focused so a price can be typed.
        If CheckBox7.Checked = True Then
            TextBox4.Text = FormatNumber(uni_Dreno, 0)
            TextBox4.ReadOnly = True
        Else
            TextBox4.Text = ""
            TextBox4.ReadOnly = False
            TextBox4.Focus()
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        ' This works the same way as CheckBox7, using uni_Tubulacao for the piping price box.
        If CheckBox8.Checked = True Then
            TextBox8.Text = FormatNumber(uni_Tubulacao, 0)
            TextBox8.ReadOnly = True
        Else
            TextBox8.Text = ""
            TextBox8.ReadOnly = False
            TextBox8.Focus()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        ' Both costs must be computed before the total, and the total before carrega_dataset,
        ' because the row reads these shared values.
        function_Custo_DRENO()
        function_Custo_TUBULACAO()

        total_parcial = (CUST_DRENOS + CUST_TUBULACAO)

        txttotal.Text = FormatNumber(total_parcial, 0)
        txttotal.BackColor = System.Drawing.SystemColors.Info
        ' Saving becomes possible only after a calculation has filled the dataset.
        Button1.Enabled = True

        carrega_dataset()
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Letters, punctuation, symbols and spaces are rejected with a beep. Digits and control
        ' keys such as backspace still pass, which keeps the later Integer conversion to plain
        ' digits.
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsLetter(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
            e.Handled = True
            Beep()
        End If
    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox1.Image = Image.FromFile(endereco_bd + "/imagens/dreno vertical de gases.jpg")
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        ' The picture is read from a folder under endereco_bd, and Image.FromFile throws if that
        ' file is missing.
        PictureBox1.Image = Image.FromFile(endereco_bd + "/imagens/dreno vertical de gases.jpg")
    End Sub

    Private Sub Txtdreno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDreno.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd + "/imagens/dreno vertical de gases.jpg")
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox1.Image = Image.FromFile(endereco_bd + "/imagens/gasoduto principal enterrado.jpg")
    End Sub
   
    Private Sub TextBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.GotFocus
        ' Focus on the piping boxes swaps the picture to the buried pipeline image.
        PictureBox1.Image = Image.FromFile(endereco_bd + "/imagens/gasoduto principal enterrado.jpg")
    End Sub
    Private Sub txttubulacao_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTubulacao.GotFocus
        PictureBox1.Image = Image.FromFile(endereco_bd + "/imagens/gasoduto principal enterrado.jpg")
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
