' Saves the project and moves on from it. Two buttons run the same sequence of load and write
' steps, which is guarded by the shared Projeto_Gravado flag so it runs only once. Button1 then
' shows the report modally, while Button2 opens the project-name form. Button3 closes the form
' after the user confirms. Closing always opens a new main form as CurrentForm.
Imports System.ComponentModel

Public Class m_frmGravar
    Inherits System.Windows.Forms.Form
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Projeto_Gravado 0 means the project data is not yet loaded and written; any value other
        ' than 0 or 1 makes this click do nothing.
        If Projeto_Gravado = 0 Then
            carrega_banco_Contato()
            carrega_banco_Registro_Fotografico()
            Carrega__Banco_Vazao_Aterro()
            Carrega__Banco_Potencia_Aterro()
            Grava_Const()
            Grava_Carbono()
            Grava_Grafico_Analise()
            Grava_Resumo()
            ' Set only after every step returns, so a step that throws leaves Projeto_Gravado at 0
            ' and the next click repeats them all.
            Projeto_Gravado = 1
            Dim frmR As New frmRelatorioAterro
            frmR.ShowDialog()
            frmR.Dispose()
        ElseIf Projeto_Gravado = 1 Then
            ' The sequence has already been run, so only the report is shown.
            Dim frmR As New frmRelatorioAterro
            frmR.ShowDialog()
            frmR.Dispose()
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Pergunta As DialogResult
        ' Button2 (No) is the default button, so pressing Enter keeps the project instead of
        ' abandoning it.
        Pergunta = MessageBox.Show("Você tem certeza que quer abandonar o projeto?", "Aviso", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If Pergunta = DialogResult.Yes Then
            ' Close raises the Closing event, and the handler below opens frmPrincipal.
            Close()
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Visible = False
        Dim frm As New m_frmIndice
        frm.Show()
    End Sub
    ''' <summary>
    ''' End stops the whole application at once, without raising the forms' Closing events.
    ''' </summary>
    Private Sub asas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only the value 0 runs the sequence. A value of 1, or any other value, goes straight to
        ' the project-name form.
        If Projeto_Gravado <> 1 Then
            If Projeto_Gravado = 0 Then
                carrega_banco_Contato()
                carrega_banco_Registro_Fotografico()
                Carrega__Banco_Vazao_Aterro()
                Carrega__Banco_Potencia_Aterro()
                Grava_Const()
                Grava_Carbono()
                Grava_Grafico_Analise()
                Grava_Resumo()
                Me.Visible = False
                Projeto_Gravado = 1
            End If
        End If
        ' The form is hidden, not closed, so the Closing handler does not run and no frmPrincipal
        ' is opened here.
        Me.Hide()
        CurrentForm = New m_frm_NomeProjeto
        CurrentForm.Show()
    End Sub
    ''' <summary>
    ''' Runs on every close, including the one confirmed in Button3. It replaces CurrentForm with a
    ''' new main form.
    ''' </summary>
    Private Sub m_frmGravar_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        CurrentForm = New frmPrincipal
        CurrentForm.Show()
    End Sub
End Class
