<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class m_frmEletricidadeUtil
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblInterna As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblExterna As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDisponivel As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblUsada As System.Windows.Forms.Label
    Friend WithEvents btnCalcular As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblInterna = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblExterna = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDisponivel = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblUsada = New System.Windows.Forms.Label
        Me.btnCalcular = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Necessidade interna (kW)"
        Me.Label1.ForeColor = System.Drawing.Color.White
        '
        'lblInterna
        '
        Me.lblInterna.Location = New System.Drawing.Point(350, 16)
        Me.lblInterna.Name = "lblInterna"
        Me.lblInterna.Size = New System.Drawing.Size(190, 20)
        Me.lblInterna.TabIndex = 1
        Me.lblInterna.ForeColor = System.Drawing.Color.White
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Necessidade externa (kW)"
        Me.Label2.ForeColor = System.Drawing.Color.White
        '
        'lblExterna
        '
        Me.lblExterna.Location = New System.Drawing.Point(350, 40)
        Me.lblExterna.Name = "lblExterna"
        Me.lblExterna.Size = New System.Drawing.Size(190, 20)
        Me.lblExterna.TabIndex = 3
        Me.lblExterna.ForeColor = System.Drawing.Color.White
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Potência disponível (kW)"
        Me.Label3.ForeColor = System.Drawing.Color.White
        '
        'lblDisponivel
        '
        Me.lblDisponivel.Location = New System.Drawing.Point(350, 64)
        Me.lblDisponivel.Name = "lblDisponivel"
        Me.lblDisponivel.Size = New System.Drawing.Size(190, 20)
        Me.lblDisponivel.TabIndex = 5
        Me.lblDisponivel.ForeColor = System.Drawing.Color.White
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(16, 100)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(300, 22)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Uso interno"
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(16, 128)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(300, 22)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "Uso externo"
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(16, 156)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox3.TabIndex = 8
        Me.CheckBox3.Text = "Venda (kW)"
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(220, 156)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 9
        '
        'lblUsada
        '
        Me.lblUsada.Location = New System.Drawing.Point(16, 190)
        Me.lblUsada.Name = "lblUsada"
        Me.lblUsada.Size = New System.Drawing.Size(520, 20)
        Me.lblUsada.TabIndex = 10
        Me.lblUsada.ForeColor = System.Drawing.Color.White
        '
        'btnCalcular
        '
        Me.btnCalcular.Location = New System.Drawing.Point(16, 230)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(104, 36)
        Me.btnCalcular.TabIndex = 11
        Me.btnCalcular.Text = "C&alcular"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(328, 230)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(104, 36)
        Me.btnOK.Enabled = False
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "&Ok"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(440, 230)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(104, 36)
        Me.btnCancelar.TabIndex = 13
        Me.btnCancelar.Text = "&Cancelar"
        '
        'm_frmEletricidadeUtil
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(560, 280)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblInterna)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblExterna)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDisponivel)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblUsada)
        Me.Controls.Add(Me.btnCalcular)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancelar)
        Me.Name = "m_frmEletricidadeUtil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eletricidade - Útil"
        Me.ResumeLayout(False)

    End Sub

End Class
