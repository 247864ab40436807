<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class m_frmReaproveitamento
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Coleta"
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(272, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 48)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Gasômetro"
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Situação da etapa"
        Me.Label2.ForeColor = System.Drawing.Color.White
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 48)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Reaproveitamento"
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(400, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 40)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Voltar"
        '
        'm_frmReaproveitamento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(520, 296)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button1)
        Me.Name = "m_frmReaproveitamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reaproveitamento"
        Me.ResumeLayout(False)

    End Sub

End Class
