''' <summary>
''' Index of the study's steps, which every menu returns to. A step's label is green once its
''' indice_X is 1. Opening a step closes the index; a menu form of Modprobio that was closed is
''' created anew before it is shown.
''' </summary>
Public Class m_frmIndice

    ''' <summary>
    ''' The two arrays pair by position: lblA with indice_A, and so on up to lblI with indice_I,
    ''' nine of each. Only a value of exactly 1 turns a label green. Any other value leaves the
    ''' label's designed colour.
    ''' </summary>
    Private Sub m_frmIndice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim indices() As Integer = {indice_A, indice_B, indice_C, indice_D, indice_E, indice_F, indice_G, indice_H, indice_I}
        Dim labels() As Label = {lblA, lblB, lblC, lblD, lblE, lblF, lblG, lblH, lblI}
        For i As Integer = 0 To labels.Length - 1
            If indices(i) = 1 Then labels(i).BackColor = Color.FromArgb(142, 199, 32)
        Next
    End Sub

    ''' <summary>
    ''' The target form is shown first and the index is then closed. As a result, every step opened
    ''' from here replaces the index, and the step forms open a fresh m_frmIndice when they return.
    ''' </summary>
    Private Sub Abre(ByVal frm As Form)
        frm.Show()
        Me.Close()
    End Sub

    Private Sub lblA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA.Click
        ' The shared instance is reused while it is alive, so a form that only hid itself keeps
        ' its fields. Once it has been closed and disposed, a new instance starts over from its
        ' defaults.
        If m_frm_Aterro.IsDisposed Then m_frm_Aterro = New m_frmAterro
        Abre(m_frm_Aterro)
    End Sub

    Private Sub lblB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblB.Click
        ' Only Projeto 2 has an effluent step. For any other value, B falls through to C's
        ' handler, so both labels open the same chart form.
        If Projeto = 2 Then
            Abre(New frmCalculoEfluente)
        Else
            lblC_Click(sender, e)
        End If
    End Sub

    Private Sub lblC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblC.Click
        If m_frm_Grafico.IsDisposed Then m_frm_Grafico = New m_frmGrafico
        Abre(m_frm_Grafico)
    End Sub

    Private Sub lblD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblD.Click
        If m_frm_Reaproveitamento.IsDisposed Then m_frm_Reaproveitamento = New m_frmReaproveitamento
        Abre(m_frm_Reaproveitamento)
    End Sub

    Private Sub lblE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblE.Click
        If m_frm_EstimaUsoEnergetico.IsDisposed Then m_frm_EstimaUsoEnergetico = New m_frmEstimaUsoEnergetico
        Abre(m_frm_EstimaUsoEnergetico)
    End Sub

    Private Sub lblF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF.Click
        ' Every click builds a new frmUsoFinal, so nothing from an earlier visit is kept on that
        ' form.
        Abre(New frmUsoFinal)
    End Sub

    Private Sub lblG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblG.Click
        If m_frm_Credito.IsDisposed Then m_frm_Credito = New m_frmCredito
        Abre(m_frm_Credito)
    End Sub

    Private Sub lblH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblH.Click
        If m_frm_Resumo.IsDisposed Then m_frm_Resumo = New m_frmResumo
        Abre(m_frm_Resumo)
    End Sub

    Private Sub lblI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblI.Click
        If m_frm_Gravar.IsDisposed Then m_frm_Gravar = New m_frmGravar
        Abre(m_frm_Gravar)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The index is closed before the main form is shown again.
        Me.Close()
        frm_Principal.Visible = True
    End Sub
End Class
