' Acts as a menu form whose labels open the gas and electricity step forms, hiding itself while
' each one is shown. The steps are gated in order: a later label opens its form only when the
' previous step's label has the same BackColor as lblpadrao, otherwise an information message is
' shown. Closing this form hides it and shows m_frmIndice.
Imports System.Data.OleDb

Public Class m_frmEstimaUsoEnergetico

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Executar"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub lblGas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGas.Click
        Dim form As New m_frmGas
        form.Show()
        ' The form is hidden rather than closed, so the Closed handler that opens m_frmIndice does
        ' not run here.
        Me.Visible = False
    End Sub

    Private Sub lblEletricidadePeriodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEletricidadePeriodo.Click

        If Not Object.Equals(lblGas.BackColor, lblpadrao.BackColor) Then
            MessageBox.Show("Preencha antes a opção Gás", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim form As New m_frmEletricidadePeriodo
            form.Show()
            Me.Visible = False
        End If

    End Sub

    Private Sub lblEletricidadeUtil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEletricidadeUtil.Click
        If Not Object.Equals(lblEletricidadePeriodo.BackColor, lblpadrao.BackColor) Then
            MessageBox.Show("Preencha antes a opção Eletricidade - Período", "Biogás", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim form As New m_frmEletricidadeUtil
            form.Show()
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closed fires both after Button1's Close call and when the window is closed directly, so both
    ''' routes lead back to m_frmIndice.
    ''' </summary>
    Private Sub m_frmEstimaUsoEnergetico_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Visible = False
        Dim form As New m_frmIndice
        form.Show()
    End Sub

    Private Sub m_frmEstimaUsoEnergetico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

End Class
