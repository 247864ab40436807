Partial Class frmGerenciamento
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblpadrao As System.Windows.Forms.Label
    Friend WithEvents lblUsoInterno As System.Windows.Forms.Label
    Friend WithEvents lblExterno As System.Windows.Forms.Label
    Public WithEvents lbComentario As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGerenciamento))
        Me.lblpadrao = New System.Windows.Forms.Label
        Me.lblUsoInterno = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblExterno = New System.Windows.Forms.Label
        Me.lbComentario = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblpadrao
        '
        Me.lblpadrao.BackColor = System.Drawing.Color.Green
        Me.lblpadrao.Location = New System.Drawing.Point(440, 152)
        Me.lblpadrao.Name = "lblpadrao"
        Me.lblpadrao.Size = New System.Drawing.Size(40, 23)
        Me.lblpadrao.TabIndex = 79
        Me.lblpadrao.Visible = False
        '
        'lblUsoInterno
        '
        Me.lblUsoInterno.BackColor = System.Drawing.Color.Yellow
        Me.lblUsoInterno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUsoInterno.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsoInterno.Location = New System.Drawing.Point(360, 345)
        Me.lblUsoInterno.Name = "lblUsoInterno"
        Me.lblUsoInterno.Size = New System.Drawing.Size(208, 48)
        Me.lblUsoInterno.TabIndex = 77
        Me.lblUsoInterno.Text = "Usos internos"
        Me.lblUsoInterno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(296, 368)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 3)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "Label13"
        '
        'lblExterno
        '
        Me.lblExterno.BackColor = System.Drawing.Color.Yellow
        Me.lblExterno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExterno.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExterno.Location = New System.Drawing.Point(360, 420)
        Me.lblExterno.Name = "lblExterno"
        Me.lblExterno.Size = New System.Drawing.Size(208, 48)
        Me.lblExterno.TabIndex = 72
        Me.lblExterno.Text = "Usos externos"
        Me.lblExterno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbComentario
        '
        Me.lbComentario.BackColor = System.Drawing.Color.Yellow
        Me.lbComentario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbComentario.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbComentario.Location = New System.Drawing.Point(200, 152)
        Me.lbComentario.Name = "lbComentario"
        Me.lbComentario.Size = New System.Drawing.Size(192, 48)
        Me.lbComentario.TabIndex = 71
        Me.lbComentario.Text = "Comentário de Gerenciamento"
        Me.lbComentario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(152, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 2)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(152, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 2)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(56, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 48)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Gerenciamento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(152, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(3, 174)
        Me.PictureBox2.TabIndex = 70
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(200, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 48)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Análise Energética"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(295, 272)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(3, 174)
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(296, 443)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 3)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Label3"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(648, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 40)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "&Voltar"
        '
        'frmGerenciamento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(782, 556)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblUsoInterno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblExterno)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblpadrao)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbComentario)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGerenciamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comentário de Gerenciamento"
        Me.ResumeLayout(False)

    End Sub

End Class
