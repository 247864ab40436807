Partial Class frmUsoFinal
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
    Friend WithEvents lblred As System.Windows.Forms.Label
    Friend WithEvents lblpadrao As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblGas As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDadosAterro As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lblEletricidade As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmUsoFinal))
        Me.lblred = New System.Windows.Forms.Label
        Me.lblpadrao = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblEletricidade = New System.Windows.Forms.Label
        Me.lblGas = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDadosAterro = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblred
        '
        Me.lblred.BackColor = System.Drawing.Color.Red
        Me.lblred.Location = New System.Drawing.Point(359, 461)
        Me.lblred.Name = "lblred"
        Me.lblred.Size = New System.Drawing.Size(40, 23)
        Me.lblred.TabIndex = 108
        Me.lblred.Visible = False
        '
        'lblpadrao
        '
        Me.lblpadrao.BackColor = System.Drawing.Color.Green
        Me.lblpadrao.Location = New System.Drawing.Point(359, 429)
        Me.lblpadrao.Name = "lblpadrao"
        Me.lblpadrao.Size = New System.Drawing.Size(40, 23)
        Me.lblpadrao.TabIndex = 107
        Me.lblpadrao.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(632, 480)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 40)
        Me.Button1.TabIndex = 105
        Me.Button1.Text = "&Voltar"
        '
        'lblEletricidade
        '
        Me.lblEletricidade.BackColor = System.Drawing.Color.Red
        Me.lblEletricidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEletricidade.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEletricidade.Location = New System.Drawing.Point(418, 168)
        Me.lblEletricidade.Name = "lblEletricidade"
        Me.lblEletricidade.Size = New System.Drawing.Size(192, 48)
        Me.lblEletricidade.TabIndex = 99
        Me.lblEletricidade.Text = "Eletricidade"
        Me.lblEletricidade.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGas
        '
        Me.lblGas.BackColor = System.Drawing.Color.Red
        Me.lblGas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGas.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGas.Location = New System.Drawing.Point(138, 168)
        Me.lblGas.Name = "lblGas"
        Me.lblGas.Size = New System.Drawing.Size(192, 48)
        Me.lblGas.TabIndex = 100
        Me.lblGas.Text = "Gás"
        Me.lblGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(274, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 2)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Label1"
        '
        'lblDadosAterro
        '
        Me.lblDadosAterro.BackColor = System.Drawing.Color.Silver
        Me.lblDadosAterro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDadosAterro.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDadosAterro.Location = New System.Drawing.Point(274, 56)
        Me.lblDadosAterro.Name = "lblDadosAterro"
        Me.lblDadosAterro.Size = New System.Drawing.Size(192, 48)
        Me.lblDadosAterro.TabIndex = 97
        Me.lblDadosAterro.Text = "Uso final"
        Me.lblDadosAterro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(370, 88)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(2, 104)
        Me.PictureBox4.TabIndex = 98
        Me.PictureBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(370, 192)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 2)
        Me.Label15.TabIndex = 101
        Me.Label15.Text = "Label15"
        '
        'frmUsoFinal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(782, 556)
        Me.Controls.Add(Me.lblred)
        Me.Controls.Add(Me.lblpadrao)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblEletricidade)
        Me.Controls.Add(Me.lblGas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDadosAterro)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label15)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUsoFinal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uso Final"
        Me.ResumeLayout(False)

    End Sub

End Class
