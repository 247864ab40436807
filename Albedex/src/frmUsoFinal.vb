''' <summary>
''' Navigation form: clicking the gas or electricity label opens that form and hides this one, while
''' Button1 closes it and closing opens m_frmIndice.
''' </summary>
Public Class frmUsoFinal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub lblGas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGas.Click
        Dim Form As New Albedex.m_frmUtilizacao
        Form.Show()
        ' Only hidden, not closed, so the Closed handler does not run and m_frmIndice is not
        ' opened.
        Me.Visible = False
    End Sub
    Private Sub lblEletricidadePeriodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEletricidade.Click
        Dim Form As New Albedex.m_frmEletricidade
        Form.Show()
        Me.Visible = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing raises Closed, which opens m_frmIndice.
        Me.Close()
    End Sub

    Private Sub frmUsoFinal_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Visible = False
        Dim Form As New Albedex.m_frmIndice
        Form.Show()
    End Sub

End Class
