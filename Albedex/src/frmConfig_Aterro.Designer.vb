<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmConfig_Aterro
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents lblNumero_Quarteirao As System.Windows.Forms.Label
    Friend WithEvents lblPot_Residencia As System.Windows.Forms.Label
    Friend WithEvents txtPot_Residencia As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Comercio As System.Windows.Forms.Label
    Friend WithEvents txtPot_Comercio As System.Windows.Forms.TextBox
    Friend WithEvents lblGLP_Residencia As System.Windows.Forms.Label
    Friend WithEvents txtGLP_Residencia As System.Windows.Forms.TextBox
    Friend WithEvents lblGLP_Comercio As System.Windows.Forms.Label
    Friend WithEvents txtGLP_Comercio As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Geladeira As System.Windows.Forms.Label
    Friend WithEvents txtPot_Geladeira As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Microondas As System.Windows.Forms.Label
    Friend WithEvents txtPot_Microondas As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Fluorescente As System.Windows.Forms.Label
    Friend WithEvents txtPot_Fluorescente As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Incandescente As System.Windows.Forms.Label
    Friend WithEvents txtPot_Incandescente As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Ar_Parede As System.Windows.Forms.Label
    Friend WithEvents txtPot_Ar_Parede As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Ar_Split As System.Windows.Forms.Label
    Friend WithEvents txtPot_Ar_Split As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Ventilador As System.Windows.Forms.Label
    Friend WithEvents txtPot_Ventilador As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Chuveiro As System.Windows.Forms.Label
    Friend WithEvents txtPot_Chuveiro As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Torneira As System.Windows.Forms.Label
    Friend WithEvents txtPot_Torneira As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Aquecedor As System.Windows.Forms.Label
    Friend WithEvents txtPot_Aquecedor As System.Windows.Forms.TextBox
    Friend WithEvents lblPot_Aerador As System.Windows.Forms.Label
    Friend WithEvents txtPot_Aerador As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lblNumero_Quarteirao = New System.Windows.Forms.Label
        Me.txtNumero_Quarteirao = New System.Windows.Forms.TextBox
        Me.lblPot_Residencia = New System.Windows.Forms.Label
        Me.txtPot_Residencia = New System.Windows.Forms.TextBox
        Me.lblPot_Comercio = New System.Windows.Forms.Label
        Me.txtPot_Comercio = New System.Windows.Forms.TextBox
        Me.lblGLP_Residencia = New System.Windows.Forms.Label
        Me.txtGLP_Residencia = New System.Windows.Forms.TextBox
        Me.lblGLP_Comercio = New System.Windows.Forms.Label
        Me.txtGLP_Comercio = New System.Windows.Forms.TextBox
        Me.lblPot_Geladeira = New System.Windows.Forms.Label
        Me.txtPot_Geladeira = New System.Windows.Forms.TextBox
        Me.lblPot_Microondas = New System.Windows.Forms.Label
        Me.txtPot_Microondas = New System.Windows.Forms.TextBox
        Me.lblPot_Fluorescente = New System.Windows.Forms.Label
        Me.txtPot_Fluorescente = New System.Windows.Forms.TextBox
        Me.lblPot_Incandescente = New System.Windows.Forms.Label
        Me.txtPot_Incandescente = New System.Windows.Forms.TextBox
        Me.lblPot_Ar_Parede = New System.Windows.Forms.Label
        Me.txtPot_Ar_Parede = New System.Windows.Forms.TextBox
        Me.lblPot_Ar_Split = New System.Windows.Forms.Label
        Me.txtPot_Ar_Split = New System.Windows.Forms.TextBox
        Me.lblPot_Ventilador = New System.Windows.Forms.Label
        Me.txtPot_Ventilador = New System.Windows.Forms.TextBox
        Me.lblPot_Chuveiro = New System.Windows.Forms.Label
        Me.txtPot_Chuveiro = New System.Windows.Forms.TextBox
        Me.lblPot_Torneira = New System.Windows.Forms.Label
        Me.txtPot_Torneira = New System.Windows.Forms.TextBox
        Me.lblPot_Aquecedor = New System.Windows.Forms.Label
        Me.txtPot_Aquecedor = New System.Windows.Forms.TextBox
        Me.lblPot_Aerador = New System.Windows.Forms.Label
        Me.txtPot_Aerador = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(760, 440)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(752, 414)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Consumo"
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Highlight
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(752, 414)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Usos finais do gás"
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Highlight
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(752, 414)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Custos de recuperação"
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Highlight
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(752, 414)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Geradores"
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Highlight
        '
        'lblNumero_Quarteirao
        '
        Me.lblNumero_Quarteirao.Location = New System.Drawing.Point(16, 18)
        Me.lblNumero_Quarteirao.Name = "lblNumero_Quarteirao"
        Me.lblNumero_Quarteirao.Size = New System.Drawing.Size(190, 20)
        Me.lblNumero_Quarteirao.TabIndex = 5
        Me.lblNumero_Quarteirao.Text = "Numero Quarteirao"
        Me.lblNumero_Quarteirao.ForeColor = System.Drawing.Color.White
        '
        'txtNumero_Quarteirao
        '
        Me.txtNumero_Quarteirao.Location = New System.Drawing.Point(216, 16)
        Me.txtNumero_Quarteirao.Name = "txtNumero_Quarteirao"
        Me.txtNumero_Quarteirao.Size = New System.Drawing.Size(100, 20)
        Me.txtNumero_Quarteirao.TabIndex = 6
        '
        'lblPot_Residencia
        '
        Me.lblPot_Residencia.Location = New System.Drawing.Point(16, 58)
        Me.lblPot_Residencia.Name = "lblPot_Residencia"
        Me.lblPot_Residencia.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Residencia.TabIndex = 7
        Me.lblPot_Residencia.Text = "Pot Residencia"
        Me.lblPot_Residencia.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Residencia
        '
        Me.txtPot_Residencia.Location = New System.Drawing.Point(216, 56)
        Me.txtPot_Residencia.Name = "txtPot_Residencia"
        Me.txtPot_Residencia.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Residencia.TabIndex = 8
        '
        'lblPot_Comercio
        '
        Me.lblPot_Comercio.Location = New System.Drawing.Point(16, 98)
        Me.lblPot_Comercio.Name = "lblPot_Comercio"
        Me.lblPot_Comercio.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Comercio.TabIndex = 9
        Me.lblPot_Comercio.Text = "Pot Comercio"
        Me.lblPot_Comercio.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Comercio
        '
        Me.txtPot_Comercio.Location = New System.Drawing.Point(216, 96)
        Me.txtPot_Comercio.Name = "txtPot_Comercio"
        Me.txtPot_Comercio.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Comercio.TabIndex = 10
        '
        'lblGLP_Residencia
        '
        Me.lblGLP_Residencia.Location = New System.Drawing.Point(16, 138)
        Me.lblGLP_Residencia.Name = "lblGLP_Residencia"
        Me.lblGLP_Residencia.Size = New System.Drawing.Size(190, 20)
        Me.lblGLP_Residencia.TabIndex = 11
        Me.lblGLP_Residencia.Text = "GLP Residencia"
        Me.lblGLP_Residencia.ForeColor = System.Drawing.Color.White
        '
        'txtGLP_Residencia
        '
        Me.txtGLP_Residencia.Location = New System.Drawing.Point(216, 136)
        Me.txtGLP_Residencia.Name = "txtGLP_Residencia"
        Me.txtGLP_Residencia.Size = New System.Drawing.Size(100, 20)
        Me.txtGLP_Residencia.TabIndex = 12
        '
        'lblGLP_Comercio
        '
        Me.lblGLP_Comercio.Location = New System.Drawing.Point(16, 178)
        Me.lblGLP_Comercio.Name = "lblGLP_Comercio"
        Me.lblGLP_Comercio.Size = New System.Drawing.Size(190, 20)
        Me.lblGLP_Comercio.TabIndex = 13
        Me.lblGLP_Comercio.Text = "GLP Comercio"
        Me.lblGLP_Comercio.ForeColor = System.Drawing.Color.White
        '
        'txtGLP_Comercio
        '
        Me.txtGLP_Comercio.Location = New System.Drawing.Point(216, 176)
        Me.txtGLP_Comercio.Name = "txtGLP_Comercio"
        Me.txtGLP_Comercio.Size = New System.Drawing.Size(100, 20)
        Me.txtGLP_Comercio.TabIndex = 14
        '
        'lblPot_Geladeira
        '
        Me.lblPot_Geladeira.Location = New System.Drawing.Point(16, 218)
        Me.lblPot_Geladeira.Name = "lblPot_Geladeira"
        Me.lblPot_Geladeira.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Geladeira.TabIndex = 15
        Me.lblPot_Geladeira.Text = "Pot Geladeira"
        Me.lblPot_Geladeira.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Geladeira
        '
        Me.txtPot_Geladeira.Location = New System.Drawing.Point(216, 216)
        Me.txtPot_Geladeira.Name = "txtPot_Geladeira"
        Me.txtPot_Geladeira.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Geladeira.TabIndex = 16
        '
        'lblPot_Microondas
        '
        Me.lblPot_Microondas.Location = New System.Drawing.Point(16, 258)
        Me.lblPot_Microondas.Name = "lblPot_Microondas"
        Me.lblPot_Microondas.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Microondas.TabIndex = 17
        Me.lblPot_Microondas.Text = "Pot Microondas"
        Me.lblPot_Microondas.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Microondas
        '
        Me.txtPot_Microondas.Location = New System.Drawing.Point(216, 256)
        Me.txtPot_Microondas.Name = "txtPot_Microondas"
        Me.txtPot_Microondas.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Microondas.TabIndex = 18
        '
        'lblPot_Fluorescente
        '
        Me.lblPot_Fluorescente.Location = New System.Drawing.Point(16, 298)
        Me.lblPot_Fluorescente.Name = "lblPot_Fluorescente"
        Me.lblPot_Fluorescente.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Fluorescente.TabIndex = 19
        Me.lblPot_Fluorescente.Text = "Pot Fluorescente"
        Me.lblPot_Fluorescente.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Fluorescente
        '
        Me.txtPot_Fluorescente.Location = New System.Drawing.Point(216, 296)
        Me.txtPot_Fluorescente.Name = "txtPot_Fluorescente"
        Me.txtPot_Fluorescente.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Fluorescente.TabIndex = 20
        '
        'lblPot_Incandescente
        '
        Me.lblPot_Incandescente.Location = New System.Drawing.Point(376, 18)
        Me.lblPot_Incandescente.Name = "lblPot_Incandescente"
        Me.lblPot_Incandescente.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Incandescente.TabIndex = 21
        Me.lblPot_Incandescente.Text = "Pot Incandescente"
        Me.lblPot_Incandescente.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Incandescente
        '
        Me.txtPot_Incandescente.Location = New System.Drawing.Point(576, 16)
        Me.txtPot_Incandescente.Name = "txtPot_Incandescente"
        Me.txtPot_Incandescente.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Incandescente.TabIndex = 22
        '
        'lblPot_Ar_Parede
        '
        Me.lblPot_Ar_Parede.Location = New System.Drawing.Point(376, 58)
        Me.lblPot_Ar_Parede.Name = "lblPot_Ar_Parede"
        Me.lblPot_Ar_Parede.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Ar_Parede.TabIndex = 23
        Me.lblPot_Ar_Parede.Text = "Pot Ar Parede"
        Me.lblPot_Ar_Parede.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Ar_Parede
        '
        Me.txtPot_Ar_Parede.Location = New System.Drawing.Point(576, 56)
        Me.txtPot_Ar_Parede.Name = "txtPot_Ar_Parede"
        Me.txtPot_Ar_Parede.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Ar_Parede.TabIndex = 24
        '
        'lblPot_Ar_Split
        '
        Me.lblPot_Ar_Split.Location = New System.Drawing.Point(376, 98)
        Me.lblPot_Ar_Split.Name = "lblPot_Ar_Split"
        Me.lblPot_Ar_Split.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Ar_Split.TabIndex = 25
        Me.lblPot_Ar_Split.Text = "Pot Ar Split"
        Me.lblPot_Ar_Split.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Ar_Split
        '
        Me.txtPot_Ar_Split.Location = New System.Drawing.Point(576, 96)
        Me.txtPot_Ar_Split.Name = "txtPot_Ar_Split"
        Me.txtPot_Ar_Split.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Ar_Split.TabIndex = 26
        '
        'lblPot_Ventilador
        '
        Me.lblPot_Ventilador.Location = New System.Drawing.Point(376, 138)
        Me.lblPot_Ventilador.Name = "lblPot_Ventilador"
        Me.lblPot_Ventilador.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Ventilador.TabIndex = 27
        Me.lblPot_Ventilador.Text = "Pot Ventilador"
        Me.lblPot_Ventilador.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Ventilador
        '
        Me.txtPot_Ventilador.Location = New System.Drawing.Point(576, 136)
        Me.txtPot_Ventilador.Name = "txtPot_Ventilador"
        Me.txtPot_Ventilador.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Ventilador.TabIndex = 28
        '
        'lblPot_Chuveiro
        '
        Me.lblPot_Chuveiro.Location = New System.Drawing.Point(376, 178)
        Me.lblPot_Chuveiro.Name = "lblPot_Chuveiro"
        Me.lblPot_Chuveiro.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Chuveiro.TabIndex = 29
        Me.lblPot_Chuveiro.Text = "Pot Chuveiro"
        Me.lblPot_Chuveiro.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Chuveiro
        '
        Me.txtPot_Chuveiro.Location = New System.Drawing.Point(576, 176)
        Me.txtPot_Chuveiro.Name = "txtPot_Chuveiro"
        Me.txtPot_Chuveiro.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Chuveiro.TabIndex = 30
        '
        'lblPot_Torneira
        '
        Me.lblPot_Torneira.Location = New System.Drawing.Point(376, 218)
        Me.lblPot_Torneira.Name = "lblPot_Torneira"
        Me.lblPot_Torneira.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Torneira.TabIndex = 31
        Me.lblPot_Torneira.Text = "Pot Torneira"
        Me.lblPot_Torneira.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Torneira
        '
        Me.txtPot_Torneira.Location = New System.Drawing.Point(576, 216)
        Me.txtPot_Torneira.Name = "txtPot_Torneira"
        Me.txtPot_Torneira.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Torneira.TabIndex = 32
        '
        'lblPot_Aquecedor
        '
        Me.lblPot_Aquecedor.Location = New System.Drawing.Point(376, 258)
        Me.lblPot_Aquecedor.Name = "lblPot_Aquecedor"
        Me.lblPot_Aquecedor.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Aquecedor.TabIndex = 33
        Me.lblPot_Aquecedor.Text = "Pot Aquecedor"
        Me.lblPot_Aquecedor.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Aquecedor
        '
        Me.txtPot_Aquecedor.Location = New System.Drawing.Point(576, 256)
        Me.txtPot_Aquecedor.Name = "txtPot_Aquecedor"
        Me.txtPot_Aquecedor.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Aquecedor.TabIndex = 34
        '
        'lblPot_Aerador
        '
        Me.lblPot_Aerador.Location = New System.Drawing.Point(376, 298)
        Me.lblPot_Aerador.Name = "lblPot_Aerador"
        Me.lblPot_Aerador.Size = New System.Drawing.Size(190, 20)
        Me.lblPot_Aerador.TabIndex = 35
        Me.lblPot_Aerador.Text = "Pot Aerador"
        Me.lblPot_Aerador.ForeColor = System.Drawing.Color.White
        '
        'txtPot_Aerador
        '
        Me.txtPot_Aerador.Location = New System.Drawing.Point(576, 296)
        Me.txtPot_Aerador.Name = "txtPot_Aerador"
        Me.txtPot_Aerador.Size = New System.Drawing.Size(100, 20)
        Me.txtPot_Aerador.TabIndex = 36
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 72)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.Text = "Cocção"
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(10, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(150, 18)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "Adaptação (R$)"
        Me.Label40.ForeColor = System.Drawing.Color.White
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(170, 18)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 39
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 44)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(150, 18)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "Novo (R$)"
        Me.Label41.ForeColor = System.Drawing.Color.White
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(170, 42)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(100, 20)
        Me.TextBox29.TabIndex = 41
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(8, 86)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(330, 72)
        Me.GroupBox8.TabIndex = 42
        Me.GroupBox8.Text = "Caldeira"
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(10, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(150, 18)
        Me.Label42.TabIndex = 43
        Me.Label42.Text = "Adaptação (R$)"
        Me.Label42.ForeColor = System.Drawing.Color.White
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(170, 18)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 44
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 44)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(150, 18)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "Novo (R$)"
        Me.Label43.ForeColor = System.Drawing.Color.White
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(170, 42)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(100, 20)
        Me.TextBox31.TabIndex = 46
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(8, 164)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(330, 72)
        Me.GroupBox9.TabIndex = 47
        Me.GroupBox9.Text = "Veicular"
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(150, 18)
        Me.Label44.TabIndex = 48
        Me.Label44.Text = "Adaptação (R$)"
        Me.Label44.ForeColor = System.Drawing.Color.White
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(170, 18)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 49
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 44)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(150, 18)
        Me.Label45.TabIndex = 50
        Me.Label45.Text = "Novo (R$)"
        Me.Label45.ForeColor = System.Drawing.Color.White
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(170, 42)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 51
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(8, 242)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(330, 72)
        Me.GroupBox10.TabIndex = 52
        Me.GroupBox10.Text = "Iluminação"
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(150, 18)
        Me.Label46.TabIndex = 53
        Me.Label46.Text = "Adaptação (R$)"
        Me.Label46.ForeColor = System.Drawing.Color.White
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(170, 18)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 54
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 44)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(150, 18)
        Me.Label47.TabIndex = 55
        Me.Label47.Text = "Novo (R$)"
        Me.Label47.ForeColor = System.Drawing.Color.White
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(170, 42)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TabIndex = 56
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(8, 320)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(330, 72)
        Me.GroupBox11.TabIndex = 57
        Me.GroupBox11.Text = "Evaporação de chorume"
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(150, 18)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "Adaptação (R$)"
        Me.Label48.ForeColor = System.Drawing.Color.White
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(170, 18)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TextBox36.TabIndex = 59
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(10, 44)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(150, 18)
        Me.Label49.TabIndex = 60
        Me.Label49.Text = "Novo (R$)"
        Me.Label49.ForeColor = System.Drawing.Color.White
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(170, 42)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TabIndex = 61
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(360, 16)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(370, 300)
        Me.PictureBox4.TabIndex = 62
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 68)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.Text = "Coleta"
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(10, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(150, 18)
        Me.Label60.TabIndex = 64
        Me.Label60.Text = "Dreno (R$/unidade)"
        Me.Label60.ForeColor = System.Drawing.Color.White
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(170, 14)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 65
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(10, 40)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(150, 18)
        Me.Label61.TabIndex = 66
        Me.Label61.Text = "Tubulação (R$/m)"
        Me.Label61.ForeColor = System.Drawing.Color.White
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(170, 38)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 67
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 44)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.Text = "Compressão"
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(10, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(150, 18)
        Me.Label62.TabIndex = 69
        Me.Label62.Text = "Compressor (R$)"
        Me.Label62.ForeColor = System.Drawing.Color.White
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(170, 14)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 70
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 124)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 44)
        Me.GroupBox3.TabIndex = 71
        Me.GroupBox3.Text = "Gasômetro"
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(10, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(150, 18)
        Me.Label63.TabIndex = 72
        Me.Label63.Text = "Gasômetro (R$/m³)"
        Me.Label63.ForeColor = System.Drawing.Color.White
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(170, 14)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 73
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 44)
        Me.GroupBox4.TabIndex = 74
        Me.GroupBox4.Text = "Queimador"
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(10, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(150, 18)
        Me.Label64.TabIndex = 75
        Me.Label64.Text = "Queimador (R$)"
        Me.Label64.ForeColor = System.Drawing.Color.White
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(170, 14)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 76
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 220)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 44)
        Me.GroupBox5.TabIndex = 77
        Me.GroupBox5.Text = "Gasoduto"
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(10, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(150, 18)
        Me.Label65.TabIndex = 78
        Me.Label65.Text = "Transporte (R$/m)"
        Me.Label65.ForeColor = System.Drawing.Color.White
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(170, 14)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 79
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 268)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 92)
        Me.GroupBox6.TabIndex = 80
        Me.GroupBox6.Text = "Purificação"
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(10, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(150, 18)
        Me.Label66.TabIndex = 81
        Me.Label66.Text = "H2O (R$)"
        Me.Label66.ForeColor = System.Drawing.Color.White
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(170, 14)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 82
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 40)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(150, 18)
        Me.Label67.TabIndex = 83
        Me.Label67.Text = "H2S (R$)"
        Me.Label67.ForeColor = System.Drawing.Color.White
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(170, 38)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 84
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(10, 64)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(150, 18)
        Me.Label68.TabIndex = 85
        Me.Label68.Text = "CO2 (R$)"
        Me.Label68.ForeColor = System.Drawing.Color.White
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(170, 62)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 86
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(360, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(370, 300)
        Me.PictureBox1.TabIndex = 87
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(16, 18)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(210, 20)
        Me.Label80.TabIndex = 88
        Me.Label80.Text = "Grupo gerador nacional (R$/kW)"
        Me.Label80.ForeColor = System.Drawing.Color.White
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(230, 16)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(100, 20)
        Me.TextBox23.TabIndex = 89
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(16, 58)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(210, 20)
        Me.Label81.TabIndex = 90
        Me.Label81.Text = "Grupo gerador diesel (R$/kW)"
        Me.Label81.ForeColor = System.Drawing.Color.White
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(230, 56)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TextBox24.TabIndex = 91
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(16, 98)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(210, 20)
        Me.Label82.TabIndex = 92
        Me.Label82.Text = "Grupo gerador importado (R$/kW)"
        Me.Label82.ForeColor = System.Drawing.Color.White
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(230, 96)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TabIndex = 93
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(16, 138)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(210, 20)
        Me.Label83.TabIndex = 94
        Me.Label83.Text = "Microturbina (R$/kW)"
        Me.Label83.ForeColor = System.Drawing.Color.White
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(230, 136)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 20)
        Me.TextBox26.TabIndex = 95
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(16, 178)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(210, 20)
        Me.Label84.TabIndex = 96
        Me.Label84.Text = "Turbina a gás (R$/kW)"
        Me.Label84.ForeColor = System.Drawing.Color.White
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(230, 176)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 97
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(360, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(370, 300)
        Me.PictureBox3.TabIndex = 98
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(544, 456)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(104, 36)
        Me.btnOK.TabIndex = 99
        Me.btnOK.Text = "&Ok"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(664, 456)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(104, 36)
        Me.btnCancelar.TabIndex = 100
        Me.btnCancelar.Text = "&Cancelar"
        '
        'frmConfig_Aterro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(780, 504)
        Me.Controls.Add(Me.TabControl1)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabPage1.Controls.Add(Me.lblNumero_Quarteirao)
        Me.TabPage1.Controls.Add(Me.txtNumero_Quarteirao)
        Me.TabPage1.Controls.Add(Me.lblPot_Residencia)
        Me.TabPage1.Controls.Add(Me.txtPot_Residencia)
        Me.TabPage1.Controls.Add(Me.lblPot_Comercio)
        Me.TabPage1.Controls.Add(Me.txtPot_Comercio)
        Me.TabPage1.Controls.Add(Me.lblGLP_Residencia)
        Me.TabPage1.Controls.Add(Me.txtGLP_Residencia)
        Me.TabPage1.Controls.Add(Me.lblGLP_Comercio)
        Me.TabPage1.Controls.Add(Me.txtGLP_Comercio)
        Me.TabPage1.Controls.Add(Me.lblPot_Geladeira)
        Me.TabPage1.Controls.Add(Me.txtPot_Geladeira)
        Me.TabPage1.Controls.Add(Me.lblPot_Microondas)
        Me.TabPage1.Controls.Add(Me.txtPot_Microondas)
        Me.TabPage1.Controls.Add(Me.lblPot_Fluorescente)
        Me.TabPage1.Controls.Add(Me.txtPot_Fluorescente)
        Me.TabPage1.Controls.Add(Me.lblPot_Incandescente)
        Me.TabPage1.Controls.Add(Me.txtPot_Incandescente)
        Me.TabPage1.Controls.Add(Me.lblPot_Ar_Parede)
        Me.TabPage1.Controls.Add(Me.txtPot_Ar_Parede)
        Me.TabPage1.Controls.Add(Me.lblPot_Ar_Split)
        Me.TabPage1.Controls.Add(Me.txtPot_Ar_Split)
        Me.TabPage1.Controls.Add(Me.lblPot_Ventilador)
        Me.TabPage1.Controls.Add(Me.txtPot_Ventilador)
        Me.TabPage1.Controls.Add(Me.lblPot_Chuveiro)
        Me.TabPage1.Controls.Add(Me.txtPot_Chuveiro)
        Me.TabPage1.Controls.Add(Me.lblPot_Torneira)
        Me.TabPage1.Controls.Add(Me.txtPot_Torneira)
        Me.TabPage1.Controls.Add(Me.lblPot_Aquecedor)
        Me.TabPage1.Controls.Add(Me.txtPot_Aquecedor)
        Me.TabPage1.Controls.Add(Me.lblPot_Aerador)
        Me.TabPage1.Controls.Add(Me.txtPot_Aerador)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.TextBox28)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.TextBox29)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.TextBox30)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.TextBox31)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.TextBox32)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.TextBox33)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.TextBox34)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.TextBox35)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.GroupBox11.Controls.Add(Me.Label48)
        Me.GroupBox11.Controls.Add(Me.TextBox36)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.TextBox37)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.GroupBox4.Controls.Add(Me.Label64)
        Me.GroupBox4.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.TextBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.GroupBox6.Controls.Add(Me.Label66)
        Me.GroupBox6.Controls.Add(Me.TextBox20)
        Me.GroupBox6.Controls.Add(Me.Label67)
        Me.GroupBox6.Controls.Add(Me.TextBox21)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.TextBox22)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.Controls.Add(Me.TextBox23)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.TextBox24)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.TextBox25)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.TextBox26)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.TextBox27)
        Me.TabPage4.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancelar)
        Me.Name = "frmConfig_Aterro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurações"
        Me.ResumeLayout(False)

    End Sub

End Class
