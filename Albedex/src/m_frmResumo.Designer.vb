<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class m_frmResumo
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(16, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(520, 420)
        Me.ListBox1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(552, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 48)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Investimento por fase"
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(552, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 48)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Eletricidade x gás"
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(552, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 48)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Divisão de uso"
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.BackColor = System.Drawing.Color.Red
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(552, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 48)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Quantidade recuperada"
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.BackColor = System.Drawing.Color.Red
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(552, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 48)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Crédito de carbono"
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(648, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 36)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&Voltar"
        '
        'm_frmResumo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(768, 450)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Name = "m_frmResumo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resumo"
        Me.ResumeLayout(False)

    End Sub

End Class
