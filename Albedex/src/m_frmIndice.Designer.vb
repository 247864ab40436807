<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class m_frmIndice
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents lblE As System.Windows.Forms.Label
    Friend WithEvents lblF As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblH As System.Windows.Forms.Label
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblA = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.lblC = New System.Windows.Forms.Label
        Me.lblD = New System.Windows.Forms.Label
        Me.lblE = New System.Windows.Forms.Label
        Me.lblF = New System.Windows.Forms.Label
        Me.lblG = New System.Windows.Forms.Label
        Me.lblH = New System.Windows.Forms.Label
        Me.lblI = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(16, 24)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(192, 48)
        Me.lblA.TabIndex = 0
        Me.lblA.Text = "A - Características"
        Me.lblA.ForeColor = System.Drawing.Color.White
        Me.lblA.BackColor = System.Drawing.Color.Red
        Me.lblA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblA.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblB
        '
        Me.lblB.Location = New System.Drawing.Point(224, 24)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(192, 48)
        Me.lblB.TabIndex = 1
        Me.lblB.Text = "B - Vazão"
        Me.lblB.ForeColor = System.Drawing.Color.White
        Me.lblB.BackColor = System.Drawing.Color.Red
        Me.lblB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblB.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblC
        '
        Me.lblC.Location = New System.Drawing.Point(432, 24)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(192, 48)
        Me.lblC.TabIndex = 2
        Me.lblC.Text = "C - Potência"
        Me.lblC.ForeColor = System.Drawing.Color.White
        Me.lblC.BackColor = System.Drawing.Color.Red
        Me.lblC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblD
        '
        Me.lblD.Location = New System.Drawing.Point(16, 96)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(192, 48)
        Me.lblD.TabIndex = 3
        Me.lblD.Text = "D - Reaproveitamento"
        Me.lblD.ForeColor = System.Drawing.Color.White
        Me.lblD.BackColor = System.Drawing.Color.Red
        Me.lblD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblD.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblE
        '
        Me.lblE.Location = New System.Drawing.Point(224, 96)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(192, 48)
        Me.lblE.TabIndex = 4
        Me.lblE.Text = "E - Uso energético"
        Me.lblE.ForeColor = System.Drawing.Color.White
        Me.lblE.BackColor = System.Drawing.Color.Red
        Me.lblE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblE.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblE.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblF
        '
        Me.lblF.Location = New System.Drawing.Point(432, 96)
        Me.lblF.Name = "lblF"
        Me.lblF.Size = New System.Drawing.Size(192, 48)
        Me.lblF.TabIndex = 5
        Me.lblF.Text = "F - Uso final"
        Me.lblF.ForeColor = System.Drawing.Color.White
        Me.lblF.BackColor = System.Drawing.Color.Red
        Me.lblF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblF.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblG
        '
        Me.lblG.Location = New System.Drawing.Point(16, 168)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(192, 48)
        Me.lblG.TabIndex = 6
        Me.lblG.Text = "G - Crédito de carbono"
        Me.lblG.ForeColor = System.Drawing.Color.White
        Me.lblG.BackColor = System.Drawing.Color.Red
        Me.lblG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblG.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblG.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblH
        '
        Me.lblH.Location = New System.Drawing.Point(224, 168)
        Me.lblH.Name = "lblH"
        Me.lblH.Size = New System.Drawing.Size(192, 48)
        Me.lblH.TabIndex = 7
        Me.lblH.Text = "H - Resumo"
        Me.lblH.ForeColor = System.Drawing.Color.White
        Me.lblH.BackColor = System.Drawing.Color.Red
        Me.lblH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblH.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblH.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'lblI
        '
        Me.lblI.Location = New System.Drawing.Point(432, 168)
        Me.lblI.Name = "lblI"
        Me.lblI.Size = New System.Drawing.Size(192, 48)
        Me.lblI.TabIndex = 8
        Me.lblI.Text = "I - Gravar"
        Me.lblI.ForeColor = System.Drawing.Color.White
        Me.lblI.BackColor = System.Drawing.Color.Red
        Me.lblI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblI.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblI.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(520, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 36)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "&Sair"
        '
        'm_frmIndice
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(640, 290)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.lblE)
        Me.Controls.Add(Me.lblF)
        Me.Controls.Add(Me.lblG)
        Me.Controls.Add(Me.lblH)
        Me.Controls.Add(Me.lblI)
        Me.Controls.Add(Me.Button1)
        Me.Name = "m_frmIndice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Índice"
        Me.ResumeLayout(False)

    End Sub

End Class
