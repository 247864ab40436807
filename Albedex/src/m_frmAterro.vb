' Menu form for one site that opens its sub-forms for location, management, contacts and photo
' record, and titles itself from the global Projeto value. Location is always reachable. The other
' three open only once lblLocalizacao's BackColor equals lblpadrao's, so the location form must
' somehow set that colour first. Every navigation creates a fresh form instance and hides this one
' instead of closing it.
Partial Public Class m_frmAterro

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Opens a new location form and hides this menu. Unlike the other options, it leaves
    ''' frm_Principal visible.
    ''' </summary>
    Private Sub lblLocalizacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLocalizacao.Click
        Dim frmLocaliza As frmLocalizacaoAterro
        frmLocaliza = New frmLocalizacaoAterro
        frmLocaliza.Show()
        Me.Visible = False
    End Sub

    Private Sub lblGerenciamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGerenciamento.Click
        ' Gate shared by the management, contacts and photo handlers: if the two BackColors
        ' differ, only the message is shown and no form opens.
        If lblLocalizacao.BackColor.Equals(lblpadrao.BackColor) = False Then
            MessageBox.Show("Preencha antes a opção Localização", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim frmGerencia As frmGerenciamento
            frmGerencia = New frmGerenciamento
            frmGerencia.Show()
            ' Hides the main form as well as this menu, so the new form is the only one left
            ' visible.
            frm_Principal.Visible = False
            Me.Visible = False
        End If
    End Sub

    Private Sub lblContatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblContatos.Click
        If lblLocalizacao.BackColor.Equals(lblpadrao.BackColor) = False Then
            MessageBox.Show("Preencha antes a opção Localização", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim frmCont As frmContatoAterro
            frmCont = New frmContatoAterro
            frmCont.Show()
            frm_Principal.Visible = False
            Me.Visible = False
        End If
    End Sub

    Private Sub lblRegistroFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegistroFoto.Click
        If lblLocalizacao.BackColor.Equals(lblpadrao.BackColor) = False Then
            MessageBox.Show("Preencha antes a opção Localização", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim frmFoto As frmRegistoFotoAterro
            frmFoto = New frmRegistoFotoAterro
            frmFoto.Show()
            frm_Principal.Visible = False
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns to the index by hiding this menu and showing a newly created m_frmIndice, not one
    ''' that already exists.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Visible = False
        Dim frmIndice As m_frmIndice
        frmIndice = New m_frmIndice
        frmIndice.Show()
    End Sub

    ''' <summary>
    ''' Makes a brand-new m_frmIndice visible when this form closes.
    ''' </summary>
    Private Sub frmTela1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim frmIndice As m_frmIndice
        frmIndice = New m_frmIndice
        frmIndice.Visible = True
    End Sub

    Private Sub m_frmAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any Projeto value other than 1 or 2 leaves the designer titles unchanged.
        If Projeto = 2 Then
            Me.Text = "Estação de Tratamento de Esgosto"
            Me.Label1.Text = "Estação de Tratamento de Esgosto"
        ElseIf Projeto = 1 Then
            Me.Text = "Aterro Sanitário"
            Me.Label1.Text = "Aterro Sanitário"
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
