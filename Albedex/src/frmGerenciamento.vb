''' <summary>
''' A menu form that opens one of three follow-on forms and hides itself, or hands control back to
''' m_frm_Aterro when its button is pressed or it closes.
''' </summary>
Public Class frmGerenciamento
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub lbComentario_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbComentario.Click

        ' When Modprobio.Projeto equals 2 this click does nothing, so no comment form opens.
        If Modprobio.Projeto = 2 Then
            Exit Sub
        End If

        Dim frm As New frmComentarioGerenciamento()
        frm.Show()
        ' Hiding does not raise Closed, so m_frm_Aterro stays hidden.
        Me.Visible = False

    End Sub


    Private Sub lblUsoInterno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUsoInterno.Click

        Dim usointerno As New frmUsoInterno
        usointerno.Show()
        Me.Visible = False
    End Sub

    Private Sub lblExterno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExterno.Click
        Dim usoexterno As New frmUsoExterno
        usoexterno.Show()
        Me.Visible = False
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Visible = False
        m_frm_Aterro.Visible = True
    End Sub
    Private Sub frmGerenciamento_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Any close shows m_frm_Aterro again, so it is not left hidden.
        m_frm_Aterro.Visible = True
    End Sub

    Private Sub frmGerenciamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
