<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmCalculoEfluente
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ano inicial"
        Me.Label1.ForeColor = System.Drawing.Color.White
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(140, 10)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(60, 20)
        Me.TextBox43.TabIndex = 1
        Me.TextBox43.MaxLength = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(220, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ano final"
        Me.Label2.ForeColor = System.Drawing.Color.White
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(300, 10)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(60, 20)
        Me.TextBox44.TabIndex = 3
        Me.TextBox44.MaxLength = 4
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(200, 20)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.Text = "Vazão conhecida"
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(230, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(220, 20)
        Me.RadioButton2.TabIndex = 5
        Me.RadioButton2.Text = "Estimativa por material"
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(460, 40)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(220, 20)
        Me.RadioButton4.TabIndex = 6
        Me.RadioButton4.Text = "Estimativa da carga orgânica"
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(16, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 380)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.Text = "Vazão"
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(300, 20)
        Me.RadioButton3.TabIndex = 8
        Me.RadioButton3.Text = "Informar a vazão (m³ CH4/mês)"
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(320, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(16, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(760, 380)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.Text = "Estimativa por material (m³ CH4/mês)"
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 18)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Fonte"
        Me.Label3.ForeColor = System.Drawing.Color.White
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(125, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 18)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Quantidade"
        Me.Label4.ForeColor = System.Drawing.Color.White
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(200, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 18)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Unidade"
        Me.Label5.ForeColor = System.Drawing.Color.White
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(260, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 18)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Fator 1"
        Me.Label6.ForeColor = System.Drawing.Color.White
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(335, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 18)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Fator 2"
        Me.Label7.ForeColor = System.Drawing.Color.White
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(410, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 18)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Fator 3 (%)"
        Me.Label8.ForeColor = System.Drawing.Color.White
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(485, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Padrão"
        Me.Label9.ForeColor = System.Drawing.Color.White
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(555, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 18)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Carga"
        Me.Label10.ForeColor = System.Drawing.Color.White
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 44)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "Fonte 1"
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(125, 44)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(68, 20)
        Me.TextBox4.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(200, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 20)
        Me.Label16.TabIndex = 21
        Me.Label16.ForeColor = System.Drawing.Color.White
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(260, 44)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(68, 20)
        Me.TextBox2.TabIndex = 22
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(335, 44)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(68, 20)
        Me.TextBox3.TabIndex = 23
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(410, 44)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(68, 20)
        Me.TextBox5.TabIndex = 24
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(485, 44)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox8.TabIndex = 25
        Me.CheckBox8.Text = "Padrão"
        Me.CheckBox8.ForeColor = System.Drawing.Color.White
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(555, 44)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(90, 20)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.ReadOnly = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 78)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox2.TabIndex = 27
        Me.CheckBox2.Text = "Fonte 2"
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(125, 78)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(68, 20)
        Me.TextBox11.TabIndex = 28
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(200, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 20)
        Me.Label17.TabIndex = 29
        Me.Label17.ForeColor = System.Drawing.Color.White
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(260, 78)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(68, 20)
        Me.TextBox8.TabIndex = 30
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(335, 78)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(68, 20)
        Me.TextBox9.TabIndex = 31
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(410, 78)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(68, 20)
        Me.TextBox10.TabIndex = 32
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(485, 78)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox9.TabIndex = 33
        Me.CheckBox9.Text = "Padrão"
        Me.CheckBox9.ForeColor = System.Drawing.Color.White
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(555, 78)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(90, 20)
        Me.TextBox7.TabIndex = 34
        Me.TextBox7.ReadOnly = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(8, 112)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox3.TabIndex = 35
        Me.CheckBox3.Text = "Fonte 3"
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(125, 112)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(68, 20)
        Me.TextBox16.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(200, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 20)
        Me.Label18.TabIndex = 37
        Me.Label18.ForeColor = System.Drawing.Color.White
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(260, 112)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(68, 20)
        Me.TextBox13.TabIndex = 38
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(335, 112)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(68, 20)
        Me.TextBox14.TabIndex = 39
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(410, 112)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(68, 20)
        Me.TextBox15.TabIndex = 40
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(485, 112)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox10.TabIndex = 41
        Me.CheckBox10.Text = "Padrão"
        Me.CheckBox10.ForeColor = System.Drawing.Color.White
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(555, 112)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(90, 20)
        Me.TextBox12.TabIndex = 42
        Me.TextBox12.ReadOnly = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(8, 146)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox4.TabIndex = 43
        Me.CheckBox4.Text = "Fonte 4"
        Me.CheckBox4.ForeColor = System.Drawing.Color.White
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(125, 146)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(68, 20)
        Me.TextBox21.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(200, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 20)
        Me.Label19.TabIndex = 45
        Me.Label19.ForeColor = System.Drawing.Color.White
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(260, 146)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(68, 20)
        Me.TextBox18.TabIndex = 46
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(335, 146)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(68, 20)
        Me.TextBox19.TabIndex = 47
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(410, 146)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(68, 20)
        Me.TextBox20.TabIndex = 48
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(485, 146)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox11.TabIndex = 49
        Me.CheckBox11.Text = "Padrão"
        Me.CheckBox11.ForeColor = System.Drawing.Color.White
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(555, 146)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(90, 20)
        Me.TextBox17.TabIndex = 50
        Me.TextBox17.ReadOnly = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(8, 180)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox5.TabIndex = 51
        Me.CheckBox5.Text = "Fonte 5"
        Me.CheckBox5.ForeColor = System.Drawing.Color.White
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(125, 180)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(68, 20)
        Me.TextBox26.TabIndex = 52
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(200, 180)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 20)
        Me.Label20.TabIndex = 53
        Me.Label20.ForeColor = System.Drawing.Color.White
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(260, 180)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(68, 20)
        Me.TextBox23.TabIndex = 54
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(335, 180)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(68, 20)
        Me.TextBox24.TabIndex = 55
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(410, 180)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(68, 20)
        Me.TextBox25.TabIndex = 56
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(485, 180)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox14.TabIndex = 57
        Me.CheckBox14.Text = "Padrão"
        Me.CheckBox14.ForeColor = System.Drawing.Color.White
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(555, 180)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(90, 20)
        Me.TextBox22.TabIndex = 58
        Me.TextBox22.ReadOnly = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(8, 214)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox6.TabIndex = 59
        Me.CheckBox6.Text = "Fonte 6"
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(125, 214)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(68, 20)
        Me.TextBox31.TabIndex = 60
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(200, 214)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 20)
        Me.Label21.TabIndex = 61
        Me.Label21.ForeColor = System.Drawing.Color.White
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(260, 214)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 20)
        Me.TextBox28.TabIndex = 62
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(335, 214)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 20)
        Me.TextBox29.TabIndex = 63
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(410, 214)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(68, 20)
        Me.TextBox30.TabIndex = 64
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(485, 214)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox12.TabIndex = 65
        Me.CheckBox12.Text = "Padrão"
        Me.CheckBox12.ForeColor = System.Drawing.Color.White
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(555, 214)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(90, 20)
        Me.TextBox27.TabIndex = 66
        Me.TextBox27.ReadOnly = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(8, 248)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox7.TabIndex = 67
        Me.CheckBox7.Text = "Fonte 7"
        Me.CheckBox7.ForeColor = System.Drawing.Color.White
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(125, 248)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(68, 20)
        Me.TextBox36.TabIndex = 68
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(200, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 20)
        Me.Label22.TabIndex = 69
        Me.Label22.ForeColor = System.Drawing.Color.White
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(260, 248)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(68, 20)
        Me.TextBox33.TabIndex = 70
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(335, 248)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(68, 20)
        Me.TextBox34.TabIndex = 71
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(410, 248)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(68, 20)
        Me.TextBox35.TabIndex = 72
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(485, 248)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(65, 22)
        Me.CheckBox15.TabIndex = 73
        Me.CheckBox15.Text = "Padrão"
        Me.CheckBox15.ForeColor = System.Drawing.Color.White
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(555, 248)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(90, 20)
        Me.TextBox32.TabIndex = 74
        Me.TextBox32.ReadOnly = True
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(8, 282)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox13.TabIndex = 75
        Me.CheckBox13.Text = "Fonte 8"
        Me.CheckBox13.ForeColor = System.Drawing.Color.White
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(125, 282)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(68, 20)
        Me.TextBox42.TabIndex = 76
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(260, 282)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(68, 20)
        Me.TextBox39.TabIndex = 77
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(335, 282)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(68, 20)
        Me.TextBox40.TabIndex = 78
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(410, 282)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(68, 20)
        Me.TextBox41.TabIndex = 79
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(555, 282)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(90, 20)
        Me.TextBox38.TabIndex = 80
        Me.TextBox38.ReadOnly = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(335, 330)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 30)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "&Calcular"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(500, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 20)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Total"
        Me.Label11.ForeColor = System.Drawing.Color.White
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(555, 334)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(90, 20)
        Me.TextBox37.TabIndex = 83
        Me.TextBox37.ReadOnly = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(16, 70)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(760, 380)
        Me.GroupBox6.TabIndex = 84
        Me.GroupBox6.Text = "Estimativa da carga orgânica"
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(260, 20)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Vazão de efluente (m³/dia)"
        Me.Label12.ForeColor = System.Drawing.Color.White
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(290, 30)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(100, 20)
        Me.TextBox85.TabIndex = 86
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(260, 20)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "DBO (kg/m³)"
        Me.Label13.ForeColor = System.Drawing.Color.White
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(290, 64)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(100, 20)
        Me.TextBox81.TabIndex = 88
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(260, 20)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "Densidade do metano (kg/m³)"
        Me.Label14.ForeColor = System.Drawing.Color.White
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(290, 98)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(100, 20)
        Me.TextBox82.TabIndex = 90
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 132)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(260, 20)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "Conversão DBO - metano (kg/kg)"
        Me.Label15.ForeColor = System.Drawing.Color.White
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(290, 132)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(100, 20)
        Me.TextBox78.TabIndex = 92
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 166)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(260, 20)
        Me.Label23.TabIndex = 93
        Me.Label23.Text = "Eficiência do tratamento (%)"
        Me.Label23.ForeColor = System.Drawing.Color.White
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(290, 166)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(100, 20)
        Me.TextBox83.TabIndex = 94
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(410, 98)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox23.TabIndex = 95
        Me.CheckBox23.Text = "Valores pré-definidos"
        Me.CheckBox23.ForeColor = System.Drawing.Color.White
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 210)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 30)
        Me.Button4.TabIndex = 96
        Me.Button4.Text = "C&alcular"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(140, 216)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 20)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "m³ CH4/mês"
        Me.Label24.ForeColor = System.Drawing.Color.White
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(290, 214)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(100, 20)
        Me.TextBox57.TabIndex = 98
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(540, 462)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 36)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "&Ok"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(660, 462)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 36)
        Me.Button3.TabIndex = 100
        Me.Button3.Text = "&Cancelar"
        '
        'frmCalculoEfluente
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(780, 510)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.GroupBox2)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.CheckBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.TextBox21)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.TextBox20)
        Me.GroupBox3.Controls.Add(Me.CheckBox11)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.TextBox26)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TextBox23)
        Me.GroupBox3.Controls.Add(Me.TextBox24)
        Me.GroupBox3.Controls.Add(Me.TextBox25)
        Me.GroupBox3.Controls.Add(Me.CheckBox14)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.TextBox31)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.TextBox28)
        Me.GroupBox3.Controls.Add(Me.TextBox29)
        Me.GroupBox3.Controls.Add(Me.TextBox30)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.TextBox27)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.TextBox36)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TextBox33)
        Me.GroupBox3.Controls.Add(Me.TextBox34)
        Me.GroupBox3.Controls.Add(Me.TextBox35)
        Me.GroupBox3.Controls.Add(Me.CheckBox15)
        Me.GroupBox3.Controls.Add(Me.TextBox32)
        Me.GroupBox3.Controls.Add(Me.CheckBox13)
        Me.GroupBox3.Controls.Add(Me.TextBox42)
        Me.GroupBox3.Controls.Add(Me.TextBox39)
        Me.GroupBox3.Controls.Add(Me.TextBox40)
        Me.GroupBox3.Controls.Add(Me.TextBox41)
        Me.GroupBox3.Controls.Add(Me.TextBox38)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.GroupBox6)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBox85)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.TextBox81)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.TextBox82)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.TextBox78)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.TextBox83)
        Me.GroupBox6.Controls.Add(Me.CheckBox23)
        Me.GroupBox6.Controls.Add(Me.Button4)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Name = "frmCalculoEfluente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estação de Tratamento de Esgoto - Vazão"
        Me.ResumeLayout(False)

    End Sub

End Class
