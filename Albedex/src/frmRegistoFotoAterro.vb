' Keeps two parallel photo records for the current project, each with its own list box, picture
' box, adapter, DataSet and table: the first set uses lstPictures, PictureBox2 and
' Registro_Foto_Aterro, the second uses lstPictures1, PictureBox1 and Registro_Foto_Aterro_Viz.
' Browsing previews a chosen image file and stores its path in a label, which is what the save
' handler checks. Saving re-encodes the previewed image to bytes, inserts a row keyed by
' Num_Cod_Projeto with a running photo number, then reloads that set's rows into its DataSet and
' binds them to its list. Selecting a list entry decodes the stored bytes back into the picture
' box, and deleting removes the selected row through the adapter and its command builder.
Imports System.IO
Imports System.Data.OleDb

Public Class frmRegistoFotoAterro

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Sets the aterro form's label background to green (RGB 142, 199, 32), then closes; the
        ' Closed handler shows that form again.
        m_frm_Aterro.lblRegistroFoto.BackColor = Color.FromArgb(142, 199, 32)
		Me.Close()
	End Sub


	Private i As Integer
	Private j As Integer
	''' <summary>
	''' The adapter and its command builder for the first set are rebuilt on every reload, so the
	''' builder always derives its DELETE from the adapter's current SELECT.
	''' </summary>
	Protected da As OleDbDataAdapter
	Protected cbd As OleDbCommandBuilder
	Protected da1 As OleDbDataAdapter
	Protected cbd1 As OleDbCommandBuilder
	Protected dsPictures As DataSet
	Protected dsPictures1 As DataSet
	Private Fot_ETE(10) As String
	Private Fot_ETE_Viz(10) As String
	''' <summary>
	''' Copied from the module when the form is created.
	''' </summary>
	Protected connectionString As String = Modprobio.sConnection
	''' <summary>
	''' Set to True after any successful fill or insert.
	''' </summary>
	Protected didPreviouslyConnect As Boolean = False
	''' <summary>
	''' Both counters start at 0 on each load and are incremented before an insert. The first photo
	''' saved in a session therefore gets Num_Foto 1, whatever rows the table already holds for the
	''' project.
	''' </summary>
	Private num_fot As Integer
	Private num_fot_viz As Integer
	

	Private Sub frmRegistoFotoAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Publishes this instance through the shared variable so other code can reach the open
        ' form.
        frm_RegistroFotoAterro = Me
        ' Project type 1 and 2 pick the window title; any other value keeps the designer's title.
        If Projeto = 1 Then
            Me.Text = "Características do Aterro Sanitário - Registro fotográfico"
        ElseIf Projeto = 2 Then
            Me.Text = "Características da Estação de Tratamento de Efluentes - Registro fotográfico"
        End If
		i = 0
		j = 0
		num_fot_viz = 0
		num_fot = 0
	End Sub


	''' <summary>
	''' Runs after both OK and Cancel, so the aterro form is made visible again whichever way this
	''' form closes.
	''' </summary>
	Private Sub frmRegistoFotoAterro_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        m_frm_Aterro.Visible = True
	End Sub

	''' <summary>
	''' The loop body runs once: success clears keepRetrying and a database error exits the sub.
	''' dsPictures is assigned before the list is bound, so a SelectedIndexChanged raised by the
	''' binding reads the new data.
	''' </summary>
	Private Sub Carrega_Figuras()
		Dim keepRetrying As Boolean = True
		While (keepRetrying = True)
			Try
				Dim objConnection As OleDbConnection = New OleDbConnection(connectionString)
                Dim objCommand As OleDbCommand = New OleDbCommand("SELECT * FROM Registro_Foto_Aterro WHERE Num_Cod=?", objConnection)
                ' OleDb binds parameters by position, so the name is only a label for the single ?
                ' marker.
                objCommand.Parameters.Add(New OleDbParameter("@Num_Cod", OleDbType.Integer)).Value = Num_Cod_Projeto
				da = New OleDbDataAdapter(objCommand)
				cbd = New OleDbCommandBuilder(da)
				dsPictures = New DataSet()
				da.Fill(dsPictures)
				keepRetrying = False
				didPreviouslyConnect = True
				With Me.lstPictures
					.DataSource = dsPictures.Tables(0)
					.DisplayMember = "FileName"
				End With
			Catch oleDbExcep As OleDbException
				MessageBox.Show(oleDbExcep.ToString(), "SQL Exception Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
		End While
	End Sub

	''' <summary>
	''' Because the list is bound straight to the table, the list index is also the row index. The
	''' photo number shown is 1-based, so index 2 displays 3. A negative index means nothing is
	''' selected and only shows a message.
	''' </summary>
	Private Sub lstPictures_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPictures.SelectedIndexChanged
		lblLegenda.Text = ""
		lblFilePath.Text = ""
		If Me.lstPictures.SelectedIndex < 0 Then
			MessageBox.Show("Não existe imagens no banco de dados para serem vistas.", "Banco de dados vazio!", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Else
			Dim myImg() As Byte = CType(dsPictures.Tables(0).Rows(Me.lstPictures.SelectedIndex)("Picture"), Byte())
			Dim destStream As MemoryStream = New MemoryStream(myImg)
			With Me.PictureBox2
				.Image = Image.FromStream(destStream)
			End With
			Me.lblLegenda.Text = dsPictures.Tables(0).Rows(Me.lstPictures.SelectedIndex)("Legenda").ToString()
			Me.lblFoto_Aterro.Text = Me.lstPictures.SelectedIndex + 1
			destStream.Close()
		End If
	End Sub

	''' <summary>
	''' The path label is cleared first, so a cancelled dialog leaves it empty and Save refuses to
	''' run. The filter offers JPEG first and bitmap second.
	''' </summary>
	Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
		Me.lblFilePath.Text = ""
		With Me.OpenFileDialog1
			.InitialDirectory = "C:\"
			.Filter = "JPEGs|*.jpg|Bitmaps|*.bmp"
			.FilterIndex = 1
		End With
		If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
			With Me.PictureBox2
				.Image = Image.FromFile(OpenFileDialog1.FileName)
			End With
			lblFilePath.Text = OpenFileDialog1.FileName
		End If
		Limpa_Controle()
		txtLegenda.Focus()
	End Sub

    ''' <summary>
    ''' Only runs when Browse has stored a path. The counter is raised even if the insert later
    ''' fails.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Me.lblFilePath.Text <> "" Then
            num_fot = num_fot + 1
            ' Splitting on the directory separator and reversing puts the file name first; for
            ' example, C:\fotos\a.jpg becomes a.jpg, fotos, C:.
            Dim filePathArr() As String = Split(Me.lblFilePath.Text, Path.DirectorySeparatorChar, , CompareMethod.Binary)
            Array.Reverse(filePathArr)
            Dim PictureStream As New MemoryStream()
            ' Saving in the image's RawFormat keeps the bytes in the format the file was loaded
            ' in.
            Me.PictureBox2.Image.Save(PictureStream, Me.PictureBox2.Image.RawFormat)
            Dim pictureBits() As Byte = PictureStream.ToArray()
            PictureStream.Close()
            Dim keepRetrying As Boolean = True
            While (keepRetrying)
                Try
                    Dim objConnection As OleDbConnection = New OleDbConnection(connectionString)
                    Dim insertCmd As String = "INSERT INTO Registro_Foto_Aterro (Num_Cod,Num_Foto,FileName,Picture,Legenda)VALUES (@Num_Cod, @Num_Foto,@FileName,@Picture,@Legenda)"
                    Dim objCommand As OleDbCommand = New OleDbCommand(insertCmd, objConnection)
                    With objCommand
                        ' Values are bound in the order they are added, which matches the VALUES
                        ' list; FileName is limited to 100 characters here.
                        .Parameters.Add(New OleDbParameter("@Num_Cod", OleDbType.Integer)).Value = Modprobio.Num_Cod_Projeto
                        .Parameters.Add(New OleDbParameter("@Num_Foto", OleDbType.Integer)).Value = num_fot
                        .Parameters.Add(New OleDbParameter("@Filename", OleDbType.VarChar, 100)).Value = filePathArr(0)
                        .Parameters.Add(New OleDbParameter("@Picture", OleDbType.VarBinary)).Value = pictureBits
                        .Parameters.Add(New OleDbParameter("@Legenda", OleDbType.VarChar, 120)).Value = Me.txtLegenda.Text
                    End With
                    objConnection.Open()
                    objCommand.ExecuteNonQuery()
                    objConnection.Close()
                    keepRetrying = False
                    didPreviouslyConnect = True
                Catch oleDbExcep As OleDbException
                    MessageBox.Show(oleDbExcep.ToString(), "SQL Exception Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    MessageBox.Show(oleDbExcep.Message)
                    Exit Sub
                End Try
            End While
            ' Clears the typed legend and reloads the list so it includes the new row.
            txtLegenda.Text = ""
            Carrega_Figuras()
        Else
            MsgBox("Escolha uma foto", MsgBoxStyle.Information, "Aviso - Biogás")
            Me.btnBrowse.Focus()
            Exit Sub
        End If
    End Sub

	''' <summary>
	''' Marks the selected DataSet row as deleted, then Update sends that deletion to the database
	''' using the DELETE produced by the command builder.
	''' </summary>
	Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
		If Me.lstPictures.SelectedIndex < 0 Then
			MessageBox.Show("Não há mais imagens para serem deletadas.", "Banco de dados vazio!", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Limpa_Controle()
		Else
			dsPictures.Tables(0).Rows(Me.lstPictures.SelectedIndex).Delete()
			da.UpdateCommand = cbd.GetDeleteCommand
			da.Update(dsPictures)
			lblFileName.Text = ""
			PictureBox2.Image = Nothing
		End If
	End Sub

	''' <summary>
	''' Clears the legend of a stored photo so it is not shown beside a newly browsed image.
	''' </summary>
	Private Sub Limpa_Controle()

		Me.lblLegenda.Text = ""
	End Sub


	''' <summary>
	''' Mirrors btnBrowse_Click for the second set, using PictureBox1 and lblFilePath1.
	''' </summary>
	Private Sub btnBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse1.Click
		Me.lblFilePath1.Text = ""
		With Me.OpenFileDialog1
			.InitialDirectory = "C:\"
			.Filter = "JPEGs|*.jpg|Bitmaps|*.bmp"
			.FilterIndex = 1
		End With
		If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
			With Me.PictureBox1
				.Image = Image.FromFile(OpenFileDialog1.FileName)
			End With

			lblFilePath1.Text = OpenFileDialog1.FileName
		End If
		Limpa_Controle1()
		txtLegenda1.Focus()
	End Sub

	Private Sub Limpa_Controle1()

		Me.lblLegenda1.Text = ""
	End Sub


	''' <summary>
	''' Mirrors btnSave_Click for the second set, using its own counter num_fot_viz and the table
	''' Registro_Foto_Aterro_Viz.
	''' </summary>
	Private Sub btnSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave1.Click
		If Me.lblFilePath1.Text <> "" Then
			num_fot_viz = num_fot_viz + 1
			Dim filePathArr() As String = Split(Me.lblFilePath1.Text, Path.DirectorySeparatorChar, , CompareMethod.Binary)
			Array.Reverse(filePathArr)
			Dim PictureStream As New MemoryStream()
			Me.PictureBox1.Image.Save(PictureStream, Me.PictureBox1.Image.RawFormat)
			Dim pictureBits() As Byte = PictureStream.ToArray()
			PictureStream.Close()
			Dim keepRetrying As Boolean = True
			While (keepRetrying)
				Try
					Dim objConnection As OleDbConnection = New OleDbConnection(connectionString)
					Dim insertCmd As String = "INSERT INTO Registro_Foto_Aterro_Viz (Num_Cod,Num_Foto,FileName,Picture,Legenda)VALUES (@Num_Cod, @Num_Foto,@FileName,@Picture,@Legenda)"
					Dim objCommand As OleDbCommand = New OleDbCommand(insertCmd, objConnection)
					With objCommand
						.Parameters.Add(New OleDbParameter("@Num_Cod", OleDbType.Integer)).Value = Modprobio.Num_Cod_Projeto
						.Parameters.Add(New OleDbParameter("@Num_Foto", OleDbType.Integer)).Value = num_fot_viz
						' The FileName parameter for this table is limited to 50 characters, half
						' the first set's limit.
						.Parameters.Add(New OleDbParameter("@Filename", OleDbType.VarChar, 50)).Value = filePathArr(0)
						.Parameters.Add(New OleDbParameter("@Picture", OleDbType.VarBinary)).Value = pictureBits
						.Parameters.Add(New OleDbParameter("@Legenda", OleDbType.VarChar, 120)).Value = Me.txtLegenda1.Text
					End With
					objConnection.Open()
					objCommand.ExecuteNonQuery()
					objConnection.Close()
					keepRetrying = False
					didPreviouslyConnect = True
				Catch oleDbExcep As OleDbException
					MessageBox.Show(oleDbExcep.ToString(), "SQL Exception Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
					Exit Sub
				End Try
			End While
			txtLegenda1.Text = ""
			Carrega_Figuras1()
		Else
			MsgBox("Escolha uma foto", MsgBoxStyle.Information, "Aviso - Biogás")
			Me.btnBrowse1.Focus()
			Exit Sub
		End If
	End Sub


	''' <summary>
	''' Same single-pass load as Carrega_Figuras, but fills dsPictures1 and binds lstPictures1. The
	''' DataSet is assigned before binding for the same reason.
	''' </summary>
	Private Sub Carrega_Figuras1()
		Dim keepRetrying As Boolean = True
		While (keepRetrying = True)
			Try
				Dim objConnection As OleDbConnection = New OleDbConnection(connectionString)
                Dim objCommand As OleDbCommand = New OleDbCommand("SELECT * FROM Registro_Foto_Aterro_Viz WHERE Num_Cod=?", objConnection)
                objCommand.Parameters.Add(New OleDbParameter("@Num_Cod", OleDbType.Integer)).Value = Num_Cod_Projeto
				da1 = New OleDbDataAdapter(objCommand)
				cbd1 = New OleDbCommandBuilder(da1)
				dsPictures1 = New DataSet()
				da1.Fill(dsPictures1)
				keepRetrying = False
				didPreviouslyConnect = True
				With Me.lstPictures1
					.DataSource = dsPictures1.Tables(0)
					.DisplayMember = "FileName"
				End With
			Catch oleDbExcep As OleDbException
				MessageBox.Show(oleDbExcep.ToString(), "SQL Exception Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
		End While
	End Sub


	''' <summary>
	''' Deletes the selected second-set row through da1 and the DELETE derived by cbd1, then clears
	''' the picture.
	''' </summary>
	Private Sub btnDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete1.Click
		If Me.lstPictures1.SelectedIndex < 0 Then
			MessageBox.Show("Não há mais imagens para serem deletadas.", "Banco de dados vazio!", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Limpa_Controle1()
		Else
			dsPictures1.Tables(0).Rows(Me.lstPictures1.SelectedIndex).Delete()
			da1.UpdateCommand = cbd1.GetDeleteCommand
			da1.Update(dsPictures1)
			lblFileName1.Text = ""
			PictureBox1.Image = Nothing
		End If
	End Sub


	''' <summary>
	''' Same decoding as lstPictures_SelectedIndexChanged, applied to the second set and
	''' PictureBox1.
	''' </summary>
	Private Sub lstPictures1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPictures1.SelectedIndexChanged
		lblLegenda1.Text = ""
		lblFilePath1.Text = ""
		If Me.lstPictures1.SelectedIndex < 0 Then
			MessageBox.Show("Não existe imagens no banco de dados para serem vistas.", "Banco de dados vazio!", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Else
			Dim myImg() As Byte = CType(dsPictures1.Tables(0).Rows(Me.lstPictures1.SelectedIndex)("Picture"), Byte())
			Dim destStream As MemoryStream = New MemoryStream(myImg)
			With Me.PictureBox1
				.Image = Image.FromStream(destStream)
			End With
			Me.lblLegenda1.Text = dsPictures1.Tables(0).Rows(Me.lstPictures1.SelectedIndex)("Legenda").ToString()
			Me.lblFoto_Aterro1.Text = Me.lstPictures1.SelectedIndex + 1
			destStream.Close()
		End If
	End Sub

	''' <summary>
	''' Closes without recolouring the aterro form's label; the Closed handler still shows that form
	''' again.
	''' </summary>
	Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
		Me.Close()
	End Sub
End Class
