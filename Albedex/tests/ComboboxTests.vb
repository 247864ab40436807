Imports ComboboxAutoComplete

Public Class ComboboxTests

    <Fact>
    Public Sub Completa_o_prefixo_digitado_com_o_item()
        Dim cbo As New AutoCompletarComboBox
        cbo.Items.AddRange(New Object() {"Belém", "Campinas", "Curitiba"})
        ' Setting a prefix selects the first item starting with it, so "Cam" becomes Campinas, at
        ' index 1.
        cbo.Text = "Cam"
        Assert.Equal("Campinas", cbo.Text)
        Assert.Equal(1, cbo.SelectedIndex)
        ' Text that matches no item stays as set.
        cbo.Text = "Xyz"
        Assert.Equal("Xyz", cbo.Text)
    End Sub
End Class
