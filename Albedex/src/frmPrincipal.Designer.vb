<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAterro As System.Windows.Forms.Label
    Friend WithEvents lblETE As System.Windows.Forms.Label
    Friend WithEvents lblConfiguracoes As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblAterro = New System.Windows.Forms.Label
        Me.lblETE = New System.Windows.Forms.Label
        Me.lblConfiguracoes = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(528, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Biogás - estudo de recuperação"
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAterro
        '
        Me.lblAterro.Location = New System.Drawing.Point(16, 80)
        Me.lblAterro.Name = "lblAterro"
        Me.lblAterro.Size = New System.Drawing.Size(528, 48)
        Me.lblAterro.TabIndex = 1
        Me.lblAterro.Text = "Aterro Sanitário"
        Me.lblAterro.BackColor = System.Drawing.Color.Silver
        Me.lblAterro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAterro.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblAterro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAterro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAterro.ForeColor = System.Drawing.Color.Black
        '
        'lblETE
        '
        Me.lblETE.Location = New System.Drawing.Point(16, 144)
        Me.lblETE.Name = "lblETE"
        Me.lblETE.Size = New System.Drawing.Size(528, 48)
        Me.lblETE.TabIndex = 2
        Me.lblETE.Text = "Estação de Tratamento de Esgoto"
        Me.lblETE.BackColor = System.Drawing.Color.Silver
        Me.lblETE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblETE.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblETE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblETE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblETE.ForeColor = System.Drawing.Color.Black
        '
        'lblConfiguracoes
        '
        Me.lblConfiguracoes.Location = New System.Drawing.Point(16, 208)
        Me.lblConfiguracoes.Name = "lblConfiguracoes"
        Me.lblConfiguracoes.Size = New System.Drawing.Size(528, 48)
        Me.lblConfiguracoes.TabIndex = 3
        Me.lblConfiguracoes.Text = "Configurações"
        Me.lblConfiguracoes.BackColor = System.Drawing.Color.Silver
        Me.lblConfiguracoes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfiguracoes.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblConfiguracoes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConfiguracoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblConfiguracoes.ForeColor = System.Drawing.Color.Black
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(440, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 36)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Sair"
        '
        'frmPrincipal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(560, 330)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAterro)
        Me.Controls.Add(Me.lblETE)
        Me.Controls.Add(Me.lblConfiguracoes)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Biogás"
        Me.ResumeLayout(False)

    End Sub

End Class
