<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class m_frm_NomeProjeto
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblNome = New System.Windows.Forms.Label
        Me.lblCodigo = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Projeto gravado"
        Me.Label1.ForeColor = System.Drawing.Color.White
        '
        'lblNome
        '
        Me.lblNome.Location = New System.Drawing.Point(16, 44)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(528, 20)
        Me.lblNome.TabIndex = 1
        Me.lblNome.ForeColor = System.Drawing.Color.White
        '
        'lblCodigo
        '
        Me.lblCodigo.Location = New System.Drawing.Point(16, 72)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(528, 20)
        Me.lblCodigo.TabIndex = 2
        Me.lblCodigo.ForeColor = System.Drawing.Color.White
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(440, 104)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(104, 36)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "&Ok"
        '
        'm_frm_NomeProjeto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(560, 150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.lblCodigo)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "m_frm_NomeProjeto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Projeto gravado"
        Me.ResumeLayout(False)

    End Sub

End Class
