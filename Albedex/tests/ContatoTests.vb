''' <summary>
''' Contacts: the state list comes from Estados, each added contact goes into the tree, and OK
''' hands them to Contato_ETE.
''' </summary>
Public Class ContatoTests

    <Fact>
    Public Sub Contatos_adicionados_vao_para_Contato_ETE()
        Novo_Banco()
        numero_Cont_ETE = 0
        dsProducts1 = New DataSet
        Dim estados As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT Codigo_UF, Sigla FROM Estados ORDER BY Sigla", Text.RegularExpressions.Regex.Match(sConnection, "Data Source=.*").Value)
        estados.Fill(dsProducts1, "Estados")
        Dim frm As New frmContatoAterro
        frm.Show()
        Assert.Equal(27, frm.cboEstado.Items.Count)
        ' Each add shows "Dados Adicionados"; the timer answers it as a user would.
        Dim resposta As Timer = Responde_Mensagens()
        For Each nome As String In New String() {"Maria", "Jose"}
            frm.txtNome.Text = nome
            frm.txtCargo.Text = "Gerente"
            frm.Button4.PerformClick()
        Next
        ' With no job title nothing is added and what was typed stays.
        frm.txtNome.Text = "Ana"
        frm.txtCargo.Text = ""
        frm.Button4.PerformClick()
        resposta.Stop()
        Assert.Equal("Ana", frm.txtNome.Text)
        frm.Button1.PerformClick()
        Assert.Equal(2, numero_Cont_ETE)
        Assert.Equal("Jose", Contato_ETE(1, 0))
        Assert.Equal("Gerente", Contato_ETE(1, 1))
    End Sub
End Class
