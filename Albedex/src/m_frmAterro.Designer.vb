Partial Public Class m_frmAterro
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblGerenciamento As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblRegistroFoto As System.Windows.Forms.Label
    Friend WithEvents lblContatos As System.Windows.Forms.Label
    Public WithEvents lblLocalizacao As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblpadrao As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(m_frmAterro))
        Me.lblGerenciamento = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblRegistroFoto = New System.Windows.Forms.Label
        Me.lblContatos = New System.Windows.Forms.Label
        Me.lblLocalizacao = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblpadrao = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblGerenciamento
        '
        Me.lblGerenciamento.BackColor = System.Drawing.Color.Yellow
        Me.lblGerenciamento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGerenciamento.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGerenciamento.Location = New System.Drawing.Point(176, 200)
        Me.lblGerenciamento.Name = "lblGerenciamento"
        Me.lblGerenciamento.Size = New System.Drawing.Size(192, 48)
        Me.lblGerenciamento.TabIndex = 64
        Me.lblGerenciamento.Text = "Gerenciamento"
        Me.lblGerenciamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(128, 224)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 2)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Label13"
        '
        'lblRegistroFoto
        '
        Me.lblRegistroFoto.BackColor = System.Drawing.Color.Yellow
        Me.lblRegistroFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegistroFoto.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroFoto.Location = New System.Drawing.Point(176, 328)
        Me.lblRegistroFoto.Name = "lblRegistroFoto"
        Me.lblRegistroFoto.Size = New System.Drawing.Size(192, 48)
        Me.lblRegistroFoto.TabIndex = 60
        Me.lblRegistroFoto.Text = "Registros Fotográficos"
        Me.lblRegistroFoto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblContatos
        '
        Me.lblContatos.BackColor = System.Drawing.Color.Yellow
        Me.lblContatos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblContatos.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContatos.Location = New System.Drawing.Point(176, 264)
        Me.lblContatos.Name = "lblContatos"
        Me.lblContatos.Size = New System.Drawing.Size(192, 48)
        Me.lblContatos.TabIndex = 59
        Me.lblContatos.Text = "Contatos"
        Me.lblContatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLocalizacao
        '
        Me.lblLocalizacao.BackColor = System.Drawing.Color.Red
        Me.lblLocalizacao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocalizacao.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalizacao.Location = New System.Drawing.Point(176, 136)
        Me.lblLocalizacao.Name = "lblLocalizacao"
        Me.lblLocalizacao.Size = New System.Drawing.Size(192, 48)
        Me.lblLocalizacao.TabIndex = 58
        Me.lblLocalizacao.Text = "Localização"
        Me.lblLocalizacao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(128, 352)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 2)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(128, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 2)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(128, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 2)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "Label5"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(128, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(2, 272)
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(664, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 40)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "&Voltar"
        '
        'lblpadrao
        '
        Me.lblpadrao.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(199, Byte), CType(32, Byte))
        Me.lblpadrao.Location = New System.Drawing.Point(544, 264)
        Me.lblpadrao.Name = "lblpadrao"
        Me.lblpadrao.Size = New System.Drawing.Size(40, 23)
        Me.lblpadrao.TabIndex = 68
        Me.lblpadrao.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 48)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Caracteristicas do aterro"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'm_frmAterro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(804, 548)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblpadrao)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblGerenciamento)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblRegistroFoto)
        Me.Controls.Add(Me.lblContatos)
        Me.Controls.Add(Me.lblLocalizacao)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "m_frmAterro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caracteristicas do aterro"
        Me.ResumeLayout(False)

    End Sub

End Class
