Partial Class frmRegistoFotoAterro
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents btnCancelar As System.Windows.Forms.Button
	Friend WithEvents btnOK As System.Windows.Forms.Button
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents lblFoto_Aterro As System.Windows.Forms.Label
	Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents lblDestino As System.Windows.Forms.Label
	Friend WithEvents lblFileName As System.Windows.Forms.Label
	Friend WithEvents lblFilePath As System.Windows.Forms.Label
	Friend WithEvents lstPictures As System.Windows.Forms.ListBox
	Friend WithEvents lblLegenda As System.Windows.Forms.Label
	Friend WithEvents btnBrowse As System.Windows.Forms.Button
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnDelete As System.Windows.Forms.Button
	Friend WithEvents txtLegenda As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents lstPictures1 As System.Windows.Forms.ListBox
	Friend WithEvents txtLegenda1 As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents lblFoto_Aterro1 As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents btnBrowse1 As System.Windows.Forms.Button
	Friend WithEvents btnDelete1 As System.Windows.Forms.Button
	Friend WithEvents btnSave1 As System.Windows.Forms.Button
	Friend WithEvents lblLegenda1 As System.Windows.Forms.Label
	Friend WithEvents lblFileName1 As System.Windows.Forms.Label
	Friend WithEvents lblFilePath1 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegistoFotoAterro))
        Me.txtLegenda = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstPictures = New System.Windows.Forms.ListBox()
        Me.lblFoto_Aterro = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblLegenda = New System.Windows.Forms.Label()
        Me.lblDestino = New System.Windows.Forms.Label()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.lblFilePath = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lstPictures1 = New System.Windows.Forms.ListBox()
        Me.txtLegenda1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblFoto_Aterro1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnBrowse1 = New System.Windows.Forms.Button()
        Me.btnDelete1 = New System.Windows.Forms.Button()
        Me.btnSave1 = New System.Windows.Forms.Button()
        Me.lblLegenda1 = New System.Windows.Forms.Label()
        Me.lblFileName1 = New System.Windows.Forms.Label()
        Me.lblFilePath1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtLegenda
        '
        Me.txtLegenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLegenda.Location = New System.Drawing.Point(232, 48)
        Me.txtLegenda.MaxLength = 100
        Me.txtLegenda.Name = "txtLegenda"
        Me.txtLegenda.Size = New System.Drawing.Size(328, 20)
        Me.txtLegenda.TabIndex = 1
        Me.txtLegenda.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(232, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Legenda da Foto:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lstPictures)
        Me.GroupBox1.Controls.Add(Me.txtLegenda)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblFoto_Aterro)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.btnBrowse)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.lblLegenda)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Location = New System.Drawing.Point(24, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(584, 248)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Fotos da Aterro"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(464, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 16)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Foto número:"
        '
        'lstPictures
        '
        Me.lstPictures.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPictures.Location = New System.Drawing.Point(232, 80)
        Me.lstPictures.Name = "lstPictures"
        Me.lstPictures.Size = New System.Drawing.Size(176, 147)
        Me.lstPictures.TabIndex = 11
        '
        'lblFoto_Aterro
        '
        Me.lblFoto_Aterro.AutoSize = True
        Me.lblFoto_Aterro.ForeColor = System.Drawing.Color.White
        Me.lblFoto_Aterro.Location = New System.Drawing.Point(538, 80)
        Me.lblFoto_Aterro.Name = "lblFoto_Aterro"
        Me.lblFoto_Aterro.Size = New System.Drawing.Size(11, 16)
        Me.lblFoto_Aterro.TabIndex = 9
        Me.lblFoto_Aterro.Text = "0"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(16, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(192, 168)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'btnBrowse
        '
        Me.btnBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.ForeColor = System.Drawing.Color.Black
        Me.btnBrowse.Location = New System.Drawing.Point(432, 128)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(128, 24)
        Me.btnBrowse.TabIndex = 15
        Me.btnBrowse.Text = "Procurar Imagem"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Location = New System.Drawing.Point(432, 200)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(128, 24)
        Me.btnDelete.TabIndex = 19
        Me.btnDelete.Text = "Apagar"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Location = New System.Drawing.Point(432, 164)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(128, 24)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Salvar"
        '
        'lblLegenda
        '
        Me.lblLegenda.ForeColor = System.Drawing.Color.White
        Me.lblLegenda.Location = New System.Drawing.Point(8, 208)
        Me.lblLegenda.Name = "lblLegenda"
        Me.lblLegenda.Size = New System.Drawing.Size(200, 32)
        Me.lblLegenda.TabIndex = 14
        Me.lblLegenda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDestino
        '
        Me.lblDestino.AutoSize = True
        Me.lblDestino.Location = New System.Drawing.Point(624, 104)
        Me.lblDestino.Name = "lblDestino"
        Me.lblDestino.Size = New System.Drawing.Size(43, 16)
        Me.lblDestino.TabIndex = 17
        Me.lblDestino.Text = "Destino"
        Me.lblDestino.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDestino.Visible = False
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Location = New System.Drawing.Point(680, 104)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(0, 16)
        Me.lblFileName.TabIndex = 15
        Me.lblFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFileName.Visible = False
        '
        'lblFilePath
        '
        Me.lblFilePath.AutoSize = True
        Me.lblFilePath.Location = New System.Drawing.Point(680, 80)
        Me.lblFilePath.Name = "lblFilePath"
        Me.lblFilePath.Size = New System.Drawing.Size(0, 16)
        Me.lblFilePath.TabIndex = 14
        Me.lblFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFilePath.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(624, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Origem:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Location = New System.Drawing.Point(648, 440)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(104, 32)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "&Ok"
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Location = New System.Drawing.Point(648, 488)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(104, 32)
        Me.btnCancelar.TabIndex = 8
        Me.btnCancelar.Text = "&Cancelar"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Arquivos de imagens|*.jpg;*.jpeg;*.gif;*.bmp"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lstPictures1)
        Me.GroupBox2.Controls.Add(Me.txtLegenda1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.lblFoto_Aterro1)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.btnBrowse1)
        Me.GroupBox2.Controls.Add(Me.btnDelete1)
        Me.GroupBox2.Controls.Add(Me.btnSave1)
        Me.GroupBox2.Controls.Add(Me.lblLegenda1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Location = New System.Drawing.Point(24, 280)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(584, 248)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Fotos da Vizinhança"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(464, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Foto número:"
        '
        'lstPictures1
        '
        Me.lstPictures1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPictures1.Location = New System.Drawing.Point(232, 80)
        Me.lstPictures1.Name = "lstPictures1"
        Me.lstPictures1.Size = New System.Drawing.Size(176, 147)
        Me.lstPictures1.TabIndex = 11
        '
        'txtLegenda1
        '
        Me.txtLegenda1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLegenda1.Location = New System.Drawing.Point(232, 48)
        Me.txtLegenda1.MaxLength = 100
        Me.txtLegenda1.Name = "txtLegenda1"
        Me.txtLegenda1.Size = New System.Drawing.Size(328, 20)
        Me.txtLegenda1.TabIndex = 1
        Me.txtLegenda1.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(232, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Legenda da Foto:"
        '
        'lblFoto_Aterro1
        '
        Me.lblFoto_Aterro1.AutoSize = True
        Me.lblFoto_Aterro1.ForeColor = System.Drawing.Color.White
        Me.lblFoto_Aterro1.Location = New System.Drawing.Point(538, 80)
        Me.lblFoto_Aterro1.Name = "lblFoto_Aterro1"
        Me.lblFoto_Aterro1.Size = New System.Drawing.Size(11, 16)
        Me.lblFoto_Aterro1.TabIndex = 9
        Me.lblFoto_Aterro1.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(16, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(192, 168)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'btnBrowse1
        '
        Me.btnBrowse1.BackColor = System.Drawing.SystemColors.Control
        Me.btnBrowse1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse1.ForeColor = System.Drawing.Color.Black
        Me.btnBrowse1.Location = New System.Drawing.Point(432, 128)
        Me.btnBrowse1.Name = "btnBrowse1"
        Me.btnBrowse1.Size = New System.Drawing.Size(128, 24)
        Me.btnBrowse1.TabIndex = 15
        Me.btnBrowse1.Text = "Procurar Imagem"
        '
        'btnDelete1
        '
        Me.btnDelete1.BackColor = System.Drawing.SystemColors.Control
        Me.btnDelete1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete1.ForeColor = System.Drawing.Color.Black
        Me.btnDelete1.Location = New System.Drawing.Point(432, 200)
        Me.btnDelete1.Name = "btnDelete1"
        Me.btnDelete1.Size = New System.Drawing.Size(128, 24)
        Me.btnDelete1.TabIndex = 19
        Me.btnDelete1.Text = "Apagar"
        '
        'btnSave1
        '
        Me.btnSave1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave1.ForeColor = System.Drawing.Color.Black
        Me.btnSave1.Location = New System.Drawing.Point(432, 164)
        Me.btnSave1.Name = "btnSave1"
        Me.btnSave1.Size = New System.Drawing.Size(128, 24)
        Me.btnSave1.TabIndex = 18
        Me.btnSave1.Text = "Salvar"
        '
        'lblLegenda1
        '
        Me.lblLegenda1.ForeColor = System.Drawing.Color.White
        Me.lblLegenda1.Location = New System.Drawing.Point(8, 208)
        Me.lblLegenda1.Name = "lblLegenda1"
        Me.lblLegenda1.Size = New System.Drawing.Size(200, 32)
        Me.lblLegenda1.TabIndex = 14
        Me.lblLegenda1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFileName1
        '
        Me.lblFileName1.AutoSize = True
        Me.lblFileName1.Location = New System.Drawing.Point(688, 368)
        Me.lblFileName1.Name = "lblFileName1"
        Me.lblFileName1.Size = New System.Drawing.Size(0, 16)
        Me.lblFileName1.TabIndex = 20
        Me.lblFileName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFileName1.Visible = False
        '
        'lblFilePath1
        '
        Me.lblFilePath1.AutoSize = True
        Me.lblFilePath1.Location = New System.Drawing.Point(688, 344)
        Me.lblFilePath1.Name = "lblFilePath1"
        Me.lblFilePath1.Size = New System.Drawing.Size(0, 16)
        Me.lblFilePath1.TabIndex = 19
        Me.lblFilePath1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFilePath1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(632, 344)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Origem:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(632, 368)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 16)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Destino"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Visible = False
        '
        'frmRegistoFotoAterro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(784, 558)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblFileName1)
        Me.Controls.Add(Me.lblFilePath1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.lblFilePath)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblDestino)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRegistoFotoAterro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Características da Estação de Tratamento de Efluentes - Registro Fotográfic" & _
        "o"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
