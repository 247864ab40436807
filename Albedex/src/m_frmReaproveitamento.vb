''' <summary>
''' Menu of the recovery costs: collection (m_frmColeta) and gas holder (m_frmGasometro). Each
''' time it is shown for a landfill, the drains that fit the area and the pipe length are worked
''' out from Area_Aterro and Diametro_Dreno.
''' </summary>
Public Class m_frmReaproveitamento

    Private Sub m_frmReaproveitamento_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible And Projeto = 1 Then
            num_dreno_usado = Int(Area_Aterro / (PI_Aterro * (Diametro_Dreno / 2) ^ 2))
            num_dreno = num_dreno_usado
            Tam_Tubulacao = num_dreno_usado * Diametro_Dreno
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim frm As New m_frmColeta
        frm.Show()
        Me.Visible = False
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim frm As New m_frmGasometro
        frm.Show()
        Me.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Label7.BackColor.Equals(Color.FromArgb(142, 199, 32)) Then
            indice_D = 1
        End If
        Me.Visible = False
        Dim frm As New m_frmIndice
        frm.Show()
    End Sub
End Class
