<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmCalcularVazaoAterro
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRSD As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label5 = New System.Windows.Forms.Label
        Me.Chart1 = New SoftwareFX.ChartFX.Lite.Chart
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnRSD = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(240, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 27)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Vazão x Ano"
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold)
        '
        'Chart1
        '
        Me.Chart1.Location = New System.Drawing.Point(24, 48)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(616, 400)
        Me.Chart1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 460)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(600, 40)
        Me.Label1.TabIndex = 2
        Me.Label1.ForeColor = System.Drawing.Color.White
        '
        'btnRSD
        '
        Me.btnRSD.Location = New System.Drawing.Point(656, 328)
        Me.btnRSD.Name = "btnRSD"
        Me.btnRSD.Size = New System.Drawing.Size(104, 40)
        Me.btnRSD.TabIndex = 3
        Me.btnRSD.Text = "&Dados de resíduos"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(656, 376)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 40)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Ver Valores"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(656, 472)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(104, 40)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "&Ok"
        '
        'frmCalcularVazaoAterro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(782, 530)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnRSD)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "frmCalcularVazaoAterro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráfico da vazão"
        Me.ResumeLayout(False)

    End Sub

End Class
