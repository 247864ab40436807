<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmLocalizacaoAterro
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBairro As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtArea As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtIndustria As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtGasoduto As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtConsultor As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEmpConsultor As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnProcurar1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents btnProcurar2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtEstado = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtArea = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtIndustria = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtGasoduto = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtConsultor = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtEmpConsultor = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnProcurar1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.btnProcurar2 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome"
        Me.Label1.ForeColor = System.Drawing.Color.White
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(184, 20)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(220, 20)
        Me.txtNome.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Endereço"
        Me.Label2.ForeColor = System.Drawing.Color.White
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(184, 54)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(220, 20)
        Me.txtEndereco.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Cidade"
        Me.Label3.ForeColor = System.Drawing.Color.White
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(184, 88)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(220, 20)
        Me.txtCidade.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Estado (sigla)"
        Me.Label4.ForeColor = System.Drawing.Color.White
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(184, 122)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(220, 20)
        Me.txtEstado.MaxLength = 2
        Me.txtEstado.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Bairro"
        Me.Label5.ForeColor = System.Drawing.Color.White
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(184, 156)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(220, 20)
        Me.txtBairro.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Área (m²)"
        Me.Label6.ForeColor = System.Drawing.Color.White
        '
        'txtArea
        '
        Me.txtArea.Location = New System.Drawing.Point(184, 190)
        Me.txtArea.Name = "txtArea"
        Me.txtArea.Size = New System.Drawing.Size(220, 20)
        Me.txtArea.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Indústrias próximas"
        Me.Label7.ForeColor = System.Drawing.Color.White
        '
        'txtIndustria
        '
        Me.txtIndustria.Location = New System.Drawing.Point(184, 224)
        Me.txtIndustria.Name = "txtIndustria"
        Me.txtIndustria.Size = New System.Drawing.Size(220, 20)
        Me.txtIndustria.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Gasoduto próximo"
        Me.Label8.ForeColor = System.Drawing.Color.White
        '
        'txtGasoduto
        '
        Me.txtGasoduto.Location = New System.Drawing.Point(184, 258)
        Me.txtGasoduto.Name = "txtGasoduto"
        Me.txtGasoduto.Size = New System.Drawing.Size(220, 20)
        Me.txtGasoduto.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 294)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Consultor"
        Me.Label9.ForeColor = System.Drawing.Color.White
        '
        'txtConsultor
        '
        Me.txtConsultor.Location = New System.Drawing.Point(184, 292)
        Me.txtConsultor.Name = "txtConsultor"
        Me.txtConsultor.Size = New System.Drawing.Size(220, 20)
        Me.txtConsultor.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Empresa do consultor"
        Me.Label10.ForeColor = System.Drawing.Color.White
        '
        'txtEmpConsultor
        '
        Me.txtEmpConsultor.Location = New System.Drawing.Point(184, 326)
        Me.txtEmpConsultor.Name = "txtEmpConsultor"
        Me.txtEmpConsultor.Size = New System.Drawing.Size(220, 20)
        Me.txtEmpConsultor.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(420, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(300, 20)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Foto do município"
        Me.Label11.ForeColor = System.Drawing.Color.White
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(420, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(220, 20)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.ReadOnly = True
        '
        'btnProcurar1
        '
        Me.btnProcurar1.Location = New System.Drawing.Point(648, 40)
        Me.btnProcurar1.Name = "btnProcurar1"
        Me.btnProcurar1.Size = New System.Drawing.Size(80, 24)
        Me.btnProcurar1.TabIndex = 22
        Me.btnProcurar1.Text = "Procurar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(420, 70)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(308, 120)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(420, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 20)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Foto da unidade"
        Me.Label12.ForeColor = System.Drawing.Color.White
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(420, 222)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(220, 20)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.ReadOnly = True
        '
        'btnProcurar2
        '
        Me.btnProcurar2.Location = New System.Drawing.Point(648, 220)
        Me.btnProcurar2.Name = "btnProcurar2"
        Me.btnProcurar2.Size = New System.Drawing.Size(80, 24)
        Me.btnProcurar2.TabIndex = 26
        Me.btnProcurar2.Text = "Procurar"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(420, 250)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(308, 120)
        Me.PictureBox2.TabIndex = 27
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(512, 390)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(104, 36)
        Me.btnOK.TabIndex = 29
        Me.btnOK.Text = "&Ok"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(624, 390)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(104, 36)
        Me.btnCancelar.TabIndex = 30
        Me.btnCancelar.Text = "&Cancelar"
        '
        'frmLocalizacaoAterro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(744, 440)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtEndereco)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCidade)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtBairro)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtArea)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtIndustria)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtGasoduto)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtConsultor)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtEmpConsultor)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnProcurar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.btnProcurar2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancelar)
        Me.Name = "frmLocalizacaoAterro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Localização"
        Me.ResumeLayout(False)

    End Sub

End Class
