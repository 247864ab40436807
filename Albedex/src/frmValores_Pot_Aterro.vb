''' <summary>
''' Table of the available power per year (Matriz_Pot_Aterro, kW), as frmValoresVazao shows the
''' flows.
''' </summary>
Public Class frmValores_Pot_Aterro

    Private Sub frmValores_Pot_Aterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tabela As New DataTable("Potencia")
        tabela.Columns.Add("Ano", GetType(Integer))
        tabela.Columns.Add("Potência (kW)", GetType(String))
        For I As Integer = 0 To Interv_Producao
            tabela.Rows.Add(I + Ano_Inicial_Deposicao, Format(Matriz_Pot_Aterro(I), "0#.00"))
        Next
        With DataGrid1
            .CaptionText = "Potência"
            .DataSource = tabela
        End With
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
