''' <summary>
''' Acts as a navigation hub for the landfill calculation steps. The flow label first shows the
''' baseline dialog modally and disposes of it, then hides this form and opens the flow calculation
''' form. The power label opens the power calculation form only when lblVazao's back color matches
''' lblpadrao's. Otherwise it shows a message asking the user to check the flow data. Button1
''' returns to the index form.
''' </summary>
Public Class m_frmGrafico
    Inherits System.Windows.Forms.Form

    Private Sub lblVazao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVazao.Click
        Dim frm As System.Windows.Forms.Form
        frm = New frmBaseline
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = False
        frm = New frmCalcularVazaoAterro
        frm.Show()
    End Sub


    Private Sub lblPotencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPotencia.Click
        If lblVazao.BackColor.Equals(lblpadrao.BackColor) = False Then
            MessageBox.Show("Verifique os dados de vazão", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim frm As System.Windows.Forms.Form
            frm = New frmCalcularPotenciaAterro
            frm.Show()
            Me.Visible = False
            frm_Principal.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Visible = False
        Dim frm As New m_frmIndice
        frm.Show()
    End Sub
End Class
