' Lets the user enter a gas-meter volume and a unit cost, multiplies them into a total, and stores
' the inputs as one row in the dsGasometro table. Calcular computes the total into the shared
' CUST_GASOMETRO, enables OK and rebuilds the one-row dataset bound to DataGrid1. OK then inserts
' that row through an OLE DB adapter and closes the form. Because the save reads its rows from the
' grid's data source, it can only work after Calcular has run. Closing by either button makes
' m_frm_Reaproveitamento visible again.
Imports System.data.oledb
Imports system.globalization
Imports System.Globalization.CultureInfo


Public Class m_frmGasometro
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub m_frmGasometro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


#End Region

    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        ' Checking the box fills the cost with the shared uni_Gasometro, rounded to whole units.
        ' Unchecking clears the cost and moves focus there for manual entry.
        If CheckBox21.Checked = True Then
            ' ReadOnly keeps the suggested cost from being edited while the box is checked. No
            ' group separator, so Val reads the whole figure.
            TextBox34.Text = FormatNumber(uni_Gasometro, 0, , , TriState.False)
            TextBox34.ReadOnly = True
        Else
            TextBox34.Text = ""
            TextBox34.ReadOnly = False
            TextBox34.Focus()

        End If


    End Sub


    Private Sub m_frmGasometro_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' This runs on every close, from OK or Button2, so the calling form always reappears.
        m_frm_Reaproveitamento.Visible = True

    End Sub

    ''' <summary>
    ''' Clearing first leaves exactly one row per Calcular press, so repeated presses never pile up
    ''' extra rows to insert.
    ''' </summary>
    Sub carrega_dataset()
        'Limpar dataset
        '-----------------------------------------------------------------------------
        DsGasometro1.DSGasometro.Rows.Clear()

        'Criar nova linha no dataset
        '-----------------------------------------------------------------------------
        Dim dr As dsGasometro.DSGasometroRow = DsGasometro1.DSGasometro.NewRow
        'Popular linha com dados do CRUD
        '-----------------------------------------------------------------------------

        dr.Cod = Num_Cod_Projeto
        ' The row stores the raw inputs rather than the total; Val gives 0 for empty text.
        dr.Volume_Gaso = Val(TextBox17.Text)
        dr.Custo_Gaso = Val(TextBox34.Text)

        'Adicionar linha no dataset
        '-----------------------------------------------------------------------------
        DsGasometro1.DSGasometro.Rows.Add(dr)
        'Popular DataGrid com dataset
        With DataGrid1 '(DataGrid name)
            .CaptionText = "Gasômetro" '(Table name)
            ' SaveDsGasometro later reads this DataSource back as its DataTable.
            .DataSource = DsGasometro1.Tables(0)
        End With


    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        Call function_Custo_GASOMETRO()
        txttotal.BackColor = SystemColors.Info
        ' OK is enabled only here, and the dataset is built in the same handler, so a save always
        ' finds DataGrid1 bound.
        Me.btnOK.Enabled = True

        carrega_dataset()

    End Sub

    Private Sub function_Custo_GASOMETRO()

        'TOTAL----------------------------------------------------'
        Dim vGasometro As Integer
        ' Both factors are Integers, so the Double from Val is rounded on assignment. Example: a
        ' volume of 12 and a cost of 150 give 1800, which is shown with two decimals.
        Dim custo_gaso As Integer
        vGasometro = Val(TextBox17.Text)
        custo_gaso = Val(TextBox34.Text)

        CUST_GASOMETRO = vGasometro * custo_gaso
        txttotal.Text = FormatNumber(CUST_GASOMETRO, 2)


    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call SaveDsGasometro()
        ' This is reached only when the save returned without an exception.
        m_frm_Reaproveitamento.Label5.BackColor = Color.FromArgb(142, 199, 32)
        m_frm_Reaproveitamento.Label7.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()

    End Sub
    Sub SaveDsGasometro()
        ' Rows added by carrega_dataset have the Added state, so the update below issues INSERTs.
        Dim dt As DataTable = DataGrid1.DataSource
        '(1) Iterar nas linhas do DataGrid
        '--------------------------------------------------------------------------------------
        Dim arr As New ArrayList
        For Each dr As DataRow In dt.Rows
            '(2) para cada linha adicionada:
            ' se (RowState <> deleted) guardar linha no arraylist
            '--------------------------------------------------------------------------------------
            If dr.RowState <> DataRowState.Deleted Then

                arr.Add(dr)
            End If
        Next
        'Sair se não houver nada alterado
        '======================================================================================
        If arr.Count = 0 Then

            Exit Sub
        End If

        'Connection
        '======================================================================================
        Dim conex As New OleDbConnection(sConnection)
        conex.Open()
        'Adapter

        Dim da As New OleDbDataAdapter("select * from dsGasometro", conex)
        ' The builder derives the INSERT command from the schema of the select above.
        Dim cb As New OleDbCommandBuilder(da)


        '(4) Passar arraylist para array
        '======================================================================================
        Dim ar As DataRow() = arr.ToArray(GetType(DataRow))

        '(5) Executar atualização na fonte de dados
        '======================================================================================
        Try
            ' If Update throws, Finally still closes the connection. The exception then reaches
            ' btnOK_Click, so the labels are not recoloured and the form stays open.
            da.Update(ar)
        Finally
            'Close Adapter
            '----------------------------------------------------------------------------------
            da.Dispose()
            conex.Close()
        End Try


    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    Private Sub TextBox17_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles TextBox17.KeyPress

        ' Digits and control keys such as Backspace pass. Punctuation covers '.', ',' and '-', so
        ' typing allows only non-negative whole numbers, though pasted text is not filtered.
        If Char.IsLetter(e.KeyChar) Or _
            Char.IsPunctuation(e.KeyChar) Or _
            Char.IsSymbol(e.KeyChar) Or _
            Char.IsWhiteSpace(e.KeyChar) Or _
            Char.IsSeparator(e.KeyChar) _
        Then
            e.Handled = True
            Beep()
        End If

    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged

    End Sub

    Private Sub TextBox34_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles TextBox34.KeyPress

        ' This is the same filter as TextBox17's, keeping a typed cost a whole number.
        If Char.IsLetter(e.KeyChar) Or _
           Char.IsPunctuation(e.KeyChar) Or _
           Char.IsSymbol(e.KeyChar) Or _
           Char.IsWhiteSpace(e.KeyChar) Or _
           Char.IsSeparator(e.KeyChar) _
               Then
            e.Handled = True
            Beep()
        End If

    End Sub

   
End Class
