<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class m_frmGrafico
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblred As System.Windows.Forms.Label
    Friend WithEvents lblpadrao As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents lblPotencia As System.Windows.Forms.Label
    Friend WithEvents lblDadosAterro As System.Windows.Forms.Label
    Friend WithEvents lblVazao As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(m_frmGrafico))
        Me.lblred = New System.Windows.Forms.Label
        Me.lblpadrao = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblPotencia = New System.Windows.Forms.Label
        Me.lblDadosAterro = New System.Windows.Forms.Label
        Me.lblVazao = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblred
        '
        Me.lblred.BackColor = System.Drawing.Color.Red
        Me.lblred.Location = New System.Drawing.Point(376, 464)
        Me.lblred.Name = "lblred"
        Me.lblred.Size = New System.Drawing.Size(40, 23)
        Me.lblred.TabIndex = 81
        Me.lblred.Visible = False
        '
        'lblpadrao
        '
        Me.lblpadrao.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblpadrao.Location = New System.Drawing.Point(376, 432)
        Me.lblpadrao.Name = "lblpadrao"
        Me.lblpadrao.Size = New System.Drawing.Size(40, 23)
        Me.lblpadrao.TabIndex = 80
        Me.lblpadrao.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(656, 480)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 40)
        Me.Button1.TabIndex = 78
        Me.Button1.Text = "&Voltar"
        '
        'lblPotencia
        '
        Me.lblPotencia.BackColor = System.Drawing.Color.Red
        Me.lblPotencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPotencia.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPotencia.Location = New System.Drawing.Point(400, 160)
        Me.lblPotencia.Name = "lblPotencia"
        Me.lblPotencia.Size = New System.Drawing.Size(192, 48)
        Me.lblPotencia.TabIndex = 74
        Me.lblPotencia.Text = "Potência"
        Me.lblPotencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDadosAterro
        '
        Me.lblDadosAterro.BackColor = System.Drawing.Color.Silver
        Me.lblDadosAterro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDadosAterro.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDadosAterro.Location = New System.Drawing.Point(256, 48)
        Me.lblDadosAterro.Name = "lblDadosAterro"
        Me.lblDadosAterro.Size = New System.Drawing.Size(192, 48)
        Me.lblDadosAterro.TabIndex = 72
        Me.lblDadosAterro.Text = "Cálculo"
        Me.lblDadosAterro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazao
        '
        Me.lblVazao.BackColor = System.Drawing.Color.Red
        Me.lblVazao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVazao.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao.Location = New System.Drawing.Point(120, 160)
        Me.lblVazao.Name = "lblVazao"
        Me.lblVazao.Size = New System.Drawing.Size(192, 48)
        Me.lblVazao.TabIndex = 75
        Me.lblVazao.Text = "Vazão"
        Me.lblVazao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(352, 80)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(2, 104)
        Me.PictureBox4.TabIndex = 73
        Me.PictureBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(352, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 2)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "Label15"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(256, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 2)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Label1"
        '
        'm_frmGrafico
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(782, 556)
        Me.Controls.Add(Me.lblVazao)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblred)
        Me.Controls.Add(Me.lblpadrao)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblPotencia)
        Me.Controls.Add(Me.lblDadosAterro)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label15)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "m_frmGrafico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cálculo deVazão e Potência"
        Me.ResumeLayout(False)

    End Sub

End Class
