#Region " Classes importadas "
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports ComboboxAutoComplete
Imports System.Data.DataException
Imports System.Data.OleDb
#End Region

''' <summary>
''' Form usando para coleta dos contatos do aterro no cadastramento cadastramento do aterro ou da estação 
''' de tratamento de efluentes
''' </summary>
''' <remarks>Importação das classes do framework: System,System.Data,System.IO,System.Drawing.Printing,System.Drawing,System.Drawing.Drawing2D,
''' System.Windows.Forms,System.ComponentModel,ComboboxAutoComplete,System.Text,System.Data.DataException,System.Data.OleDb</remarks>
Public Class frmContatoAterro
    Dim i As Integer
    ''' <summary>
    ''' Evento usado para carregar o form
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    Private Sub frmContatoAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than 1 or 2 keeps the designer title.
        If Projeto = 1 Then
            Me.Text = "Características do Aterro Sanitário - Contatos"
        ElseIf Projeto = 2 Then
            Me.Text = "Características da Estação de Tratamento de Efluentes - Contatos"
        End If

        i = 0
        ' Publishes this instance through frm_ContatoAterro.
        frm_ContatoAterro = Me
        ' Every later lookup assumes this root is Nodes(0) and that each contact is a direct
        ' child of it.
        TreeView1.Nodes.Add("Contato")
        With cboEstado
            .DataSource = dsProducts1.Tables("Estados")
            .DisplayMember = "Sigla"
            .ValueMember = "Codigo_UF"
        End With
        With cboMunicipio
            ' Until a state loses focus, every municipality in the table is offered.
            .DataSource = dsProducts2.Tables("Municipios")
            .DisplayMember = "Nome_Municipio"
        End With
        cboEstado.Focus()
        txtNome.Focus()
    End Sub

    ''' <summary>
    ''' Evento usado para atualizar o combobox de municípios para que possam ser carregados os municípios
    ''' dentro de um estado selecionado pelo usuário
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks> Utiliza o try/catch para tratamento de erro </remarks>
    Private Sub cboEstado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstado.LostFocus
        ' SelectedValue is Codigo_UF because of the ValueMember set in Load, so the
        ' municipality query filters by state code rather than by abbreviation.
        Dim Estado As Integer = CInt(CStr(cboEstado.SelectedValue))
        Dim ds As New DataSet
        Dim conex As New System.Data.OleDb.OleDbConnection(sConnection)
        ' Estado is an Integer, so only digits are joined into the SQL text.
        Dim dap As New System.Data.OleDb.OleDbDataAdapter("SELECT distinct(Nome_Municipio) FROM Municipios where Codigo_UF=" & Estado & "", conex)
        Try
            ' Fill opens and closes the connection itself when it is closed.
            dap.Fill(ds, "Municipios")
            With cboMunicipio
                ' Rebinding replaces the full list loaded in Load with the distinct names for
                ' that state. No ValueMember is set, so only the displayed text is used later.
                .DataSource = ds.Tables("Municipios")
                .DisplayMember = "Nome_Municipio"
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Evento usado para atualizar o estado de visualização do form pricipal depois que o form de contato é
    ''' fechado
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    Private Sub frmContatoAterro_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs on every close, including Cancel, so the main form always reappears.
        m_frm_Aterro.Visible = True
    End Sub
    ''' <summary>
    ''' Evento usado para selecionar os contatos adicionados no form de contatos para o form principal
    ''' e alterar a cor de um label para mostrar ao usuário que ele selecionou os contatos
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks>Como só podem ser usados dados primitivos como parametros de funções no visual basic net, é usado
    ''' arrays para salvar os dados coletados do form de contatos (string podem ser considerados primitivos)</remarks>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' VB sizes arrays by upper bound, so this is numero_Cont_ETE + 1 rows by 9 columns (0
        ' to 8). For example, 3 contacts give rows 0 to 3, and row 3 stays Nothing. With no
        ' contacts the loop does not run and the array holds one empty row.
        Contato_ETE = New String(numero_Cont_ETE, 8) {}
        Dim j As Integer = 0
        For k As Integer = j To numero_Cont_ETE - 1
            ' Columns follow the tree built in Button4_Click: 0 name, 1 job title, 2 e-mail, 3
            ' street, 4 city, 5 state, 6 postal code, 7 work phone, 8 mobile. Changing the
            ' node order there changes what lands in each column here.
            Contato_ETE(k, 0) = TreeView1.Nodes(0).Nodes(k).Text
            Contato_ETE(k, 1) = TreeView1.Nodes(0).Nodes(k).Nodes(0).Nodes(0).Text
            Contato_ETE(k, 2) = TreeView1.Nodes(0).Nodes(k).Nodes(0).Nodes(1).Text
            Contato_ETE(k, 3) = TreeView1.Nodes(0).Nodes(k).Nodes(1).Nodes(0).Text
            Contato_ETE(k, 4) = TreeView1.Nodes(0).Nodes(k).Nodes(1).Nodes(1).Text
            Contato_ETE(k, 5) = TreeView1.Nodes(0).Nodes(k).Nodes(1).Nodes(2).Text
            Contato_ETE(k, 6) = TreeView1.Nodes(0).Nodes(k).Nodes(1).Nodes(3).Text
            Contato_ETE(k, 7) = TreeView1.Nodes(0).Nodes(k).Nodes(2).Nodes(0).Text
            Contato_ETE(k, 8) = TreeView1.Nodes(0).Nodes(k).Nodes(2).Nodes(1).Text
        Next
        ' Only the OK path colours the label, which marks that contacts were handed over.
        m_frm_Aterro.lblContatos.BackColor = Color.FromArgb(142, 199, 32)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Evento usado para fechar o form quando o usuário aperta o botão cancelar
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Evento usado para adicionar os dados coletados no componete TreeView (componete usado para ver dados colocados
    ''' de forma hierarquica.
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks>Utiliza-se a variavel numero_Cont_ETE como uma chave de comparação, pois cada vez que um contato novo é
    ''' adicionado esta variavel varia dentro de um for isso faz com que só um item possa ser adicionado de cada vez para
    ''' cada contato. Neste momento também utiliza-se a class de imagens para preencher cada item inserido com uma 
    ''' imagem especifica</remarks>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only name and job title are required. The other fields are stored as whatever text
        ' they hold, empty included.
        If txtNome.Text <> "" And txtCargo.Text <> "" Then
            TreeView1.Nodes(0).Nodes.Add(txtNome.Text)
            ' The new contact is found by index, which works only while numero_Cont_ETE equals
            ' the number of contacts under "Contato" before this add.
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes.Add("Dados")
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(0).Nodes.Add(txtCargo.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(0).Nodes.Add(btnEmailPessoal.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(0).Nodes(0).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(0).Nodes(0).SelectedImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(0).Nodes(1).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(0).Nodes(1).SelectedImageIndex = 2


            ' The street, city, state, postal code order must match columns 3 to 6 in
            ' Button1_Click.
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes.Add("Endereços de Trabalho")
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes.Add(btnEndTrabRua.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes.Add(cboMunicipio.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes.Add(cboEstado.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes.Add(btnEndTrabCep.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(0).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(0).SelectedImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(1).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(1).SelectedImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(2).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(2).SelectedImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(3).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(1).Nodes(3).SelectedImageIndex = 2


            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes.Add("Telefone")
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(2).Nodes.Add(btnTelTrabalho.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(2).Nodes.Add(btnTelCelular.Text)
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(2).Nodes(0).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(2).Nodes(0).SelectedImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(2).Nodes(1).ImageIndex = 2
            TreeView1.Nodes(0).Nodes(numero_Cont_ETE).Nodes(2).Nodes(1).SelectedImageIndex = 2
            ' This is incremented only after every child node exists, so the next add indexes
            ' the next contact.
            numero_Cont_ETE += 1
            Limpar()
        Else
            MsgBox("Preencha o nome e o cargo", MsgBoxStyle.Information, "Aviso do Sistema")
            txtNome.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Evento usado para mudar o icone do usuário quando ele estiver expandindo a treeView
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks>Não deixa a apresentação da treeview muito feia, isso graças a class de imagens </remarks>
    Private Sub TreeView1_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand
        ' Index 1 of ImageList1 is the expanded icon. Index 0 is the collapsed one, and 2 is
        ' used for leaf values.
        e.Node.ImageIndex = 1
        e.Node.SelectedImageIndex = 1
    End Sub
    ''' <summary>
    ''' Evento usado para mudar o icone do usuário quando ele estiver contraindo a treeView
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks>Não deixa a apresentação da treeview muito feia, isso graças a class de imagens </remarks>
    Private Sub TreeView1_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCollapse
        e.Node.ImageIndex = 0
        e.Node.SelectedImageIndex = 0
    End Sub

    ''' <summary>
    ''' Subrotina usada para limpar os dados do formulário 
    ''' </summary>
    ''' <remarks>Limpa todos os textBox e combBox</remarks>
    Private Sub Limpar()
        txtNome.Text = ""
        txtCargo.Text = ""
        btnEmailPessoal.Text = ""
        btnEndTrabCep.Text = ""
        cboMunicipio.Text = ""
        cboEstado.Text = ""
        btnEndTrabRua.Text = ""
        btnTelCelular.Text = ""
        btnTelTrabalho.Text = ""
        ' The message is shown every time Limpar runs.
        MsgBox("Dados Adicionados", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Aviso do Sistema")
    End Sub
    ''' <summary>
    ''' Evento usado para permitir que o usuário informe só números no numero de telefone comercial
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks>executa o Telefone do módulo Albedex na class Modprobio</remarks>
    Private Sub btnTelTrabalho_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnTelTrabalho.KeyPress
        ' Only '0' to '9' (codes 48 to 57) and backspace (8) pass through. Any other key is
        ' discarded and beeps.
        If (Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8) Or (Convert.ToInt16(e.KeyChar) > 57) Then
            e.Handled = True
            Beep()
        Else
            ' KeyPress fires before the typed digit reaches the box, so Telefone sees the text
            ' without it. Backspace skips the formatting, so deleting characters does not
            ' re-apply it.
            If Convert.ToInt16(e.KeyChar) <> 8 Then
                Telefone(btnTelTrabalho)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Evento usado para permitir que o usuário informe só números no CEP
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks>executa o CEP do módulo Albedex na class Modprobio</remarks>
    Private Sub btnEndTrabCep_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnEndTrabCep.KeyPress
        ' Same filter as the work phone: digits and backspace only.
        If (Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8) Or (Convert.ToInt16(e.KeyChar) > 57) Then
            e.Handled = True
            Beep()
        Else
            ' CEP formatting runs only for digits, never for backspace.
            If Convert.ToInt16(e.KeyChar) <> 8 Then
                CEP(btnEndTrabCep)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Evento usado para permitir que o usuário informe só números no Celular
    ''' </summary>
    ''' <param name="sender">Objeto que manda sinal para executar o evento</param>
    ''' <param name="e">argumento que contem os dados do evento (Que são passados de um evento para o outro)</param>
    ''' <remarks> executa o telefone do módulo Albedex na class Modprobio</remarks>
    Private Sub btnTelCelular_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnTelCelular.KeyPress
        ' Same filter as the work phone: digits and backspace only.
        If (Convert.ToInt16(e.KeyChar) < 48 And Convert.ToInt16(e.KeyChar) <> 8) Or (Convert.ToInt16(e.KeyChar) > 57) Then
            e.Handled = True
            Beep()
        Else
            If Convert.ToInt16(e.KeyChar) <> 8 Then
                Telefone(btnTelCelular)
            End If
        End If
    End Sub
    Private Sub btnTelTrabalho_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTelTrabalho.TextChanged

    End Sub

    Private Sub btnTelCelular_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTelCelular.TextChanged

    End Sub
End Class
