''' <summary>
''' Main window: chooses the kind of study and opens the step index, or the constants screen.
''' Closing it ends the program.
''' </summary>
Public Class frmPrincipal

    Private Sub lblAterro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAterro.Click
        Projeto = 1
        Abre_Indice()
    End Sub

    Private Sub lblETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblETE.Click
        Projeto = 2
        Abre_Indice()
    End Sub

    Private Sub Abre_Indice()
        Projeto_Gravado = 0
        Dim frm As New m_frmIndice
        frm.Show()
        Me.Visible = False
    End Sub

    Private Sub lblConfiguracoes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConfiguracoes.Click
        frm_Config_Aterro = New frmConfig_Aterro
        frm_Config_Aterro.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frmPrincipal_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Application.Exit()
    End Sub
End Class
