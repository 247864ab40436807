Partial Class m_frmEstimaUsoEnergetico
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDadosAterro As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblred As System.Windows.Forms.Label
    Friend WithEvents lblpadrao As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblGas As System.Windows.Forms.Label
    Public WithEvents lblEletricidadePeriodo As System.Windows.Forms.Label
    Public WithEvents lblEletricidadeUtil As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(m_frmEstimaUsoEnergetico))
        Me.lblGas = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblEletricidadePeriodo = New System.Windows.Forms.Label
        Me.lblDadosAterro = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblEletricidadeUtil = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblred = New System.Windows.Forms.Label
        Me.lblpadrao = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblGas
        '
        Me.lblGas.BackColor = System.Drawing.Color.Red
        Me.lblGas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGas.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGas.Location = New System.Drawing.Point(155, 171)
        Me.lblGas.Name = "lblGas"
        Me.lblGas.Size = New System.Drawing.Size(192, 48)
        Me.lblGas.TabIndex = 86
        Me.lblGas.Text = "Gás"
        Me.lblGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(291, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 2)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Label1"
        '
        'lblEletricidadePeriodo
        '
        Me.lblEletricidadePeriodo.BackColor = System.Drawing.Color.Red
        Me.lblEletricidadePeriodo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEletricidadePeriodo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEletricidadePeriodo.Location = New System.Drawing.Point(435, 171)
        Me.lblEletricidadePeriodo.Name = "lblEletricidadePeriodo"
        Me.lblEletricidadePeriodo.Size = New System.Drawing.Size(192, 48)
        Me.lblEletricidadePeriodo.TabIndex = 85
        Me.lblEletricidadePeriodo.Text = "Eletricidade - período"
        Me.lblEletricidadePeriodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDadosAterro
        '
        Me.lblDadosAterro.BackColor = System.Drawing.Color.Silver
        Me.lblDadosAterro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDadosAterro.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDadosAterro.Location = New System.Drawing.Point(291, 59)
        Me.lblDadosAterro.Name = "lblDadosAterro"
        Me.lblDadosAterro.Size = New System.Drawing.Size(192, 48)
        Me.lblDadosAterro.TabIndex = 83
        Me.lblDadosAterro.Text = "Estimativa de uso energético"
        Me.lblDadosAterro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(387, 91)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(2, 104)
        Me.PictureBox4.TabIndex = 84
        Me.PictureBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(387, 195)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 2)
        Me.Label15.TabIndex = 87
        Me.Label15.Text = "Label15"
        '
        'lblEletricidadeUtil
        '
        Me.lblEletricidadeUtil.BackColor = System.Drawing.Color.Red
        Me.lblEletricidadeUtil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEletricidadeUtil.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEletricidadeUtil.Location = New System.Drawing.Point(440, 280)
        Me.lblEletricidadeUtil.Name = "lblEletricidadeUtil"
        Me.lblEletricidadeUtil.Size = New System.Drawing.Size(192, 48)
        Me.lblEletricidadeUtil.TabIndex = 91
        Me.lblEletricidadeUtil.Text = "Eletricidade útil"
        Me.lblEletricidadeUtil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(535, 192)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(2, 104)
        Me.PictureBox1.TabIndex = 92
        Me.PictureBox1.TabStop = False
        '
        'lblred
        '
        Me.lblred.BackColor = System.Drawing.Color.Red
        Me.lblred.Location = New System.Drawing.Point(376, 464)
        Me.lblred.Name = "lblred"
        Me.lblred.Size = New System.Drawing.Size(40, 23)
        Me.lblred.TabIndex = 96
        Me.lblred.Visible = False
        '
        'lblpadrao
        '
        Me.lblpadrao.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblpadrao.Location = New System.Drawing.Point(376, 432)
        Me.lblpadrao.Name = "lblpadrao"
        Me.lblpadrao.Size = New System.Drawing.Size(40, 23)
        Me.lblpadrao.TabIndex = 95
        Me.lblpadrao.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(656, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 40)
        Me.Button1.TabIndex = 93
        Me.Button1.Text = "&Voltar"
        '
        'm_frmEstimaUsoEnergetico
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(782, 556)
        Me.Controls.Add(Me.lblred)
        Me.Controls.Add(Me.lblpadrao)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblEletricidadeUtil)
        Me.Controls.Add(Me.lblEletricidadePeriodo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblGas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDadosAterro)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label15)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "m_frmEstimaUsoEnergetico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estima de Uso Energetico"
        Me.ResumeLayout(False)

    End Sub

End Class
