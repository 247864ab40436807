''' <summary>
''' Free comment on the management of the unit, kept in Geren_ETE.
''' </summary>
Public Class frmComentarioGerenciamento

    Private Sub frmComentarioGerenciamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading from Geren_ETE shows the comment saved earlier, so reopening this form edits it
        ' rather than starting blank.
        TextBox1.Text = Geren_ETE
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Geren_ETE = TextBox1.Text
        ' The green on m_frm_Aterro marks the management step as done; Cancel closes without it
        ' and leaves Geren_ETE unchanged.
        m_frm_Aterro.lblGerenciamento.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmComentarioGerenciamento_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The parent is shown again on any close, whether by OK or Cancel.
        m_frm_Aterro.Visible = True
    End Sub
End Class
