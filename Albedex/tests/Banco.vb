Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works on its own copy of the database, made from resol.sql, in the pt-BR culture
''' the program expects.
''' </summary>
Public Module Banco
    Public Sub Novo_Banco()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Dim arquivo As String = Path.Combine(Path.GetTempPath(), "albedex_" & Guid.NewGuid().ToString("N") & ".mdb")
        Using c As New SqliteConnection("Data Source=" & arquivo)
            c.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resol.sql")), c)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        sConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & arquivo
        endereco_bd = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>
    ''' Answers each message box (a form of Windows Forms itself) as a user would, until the
    ''' returned timer is stopped; the program's own dialogs are left open.
    ''' </summary>
    Public Function Responde_Mensagens() As Timer
        Dim resposta As New Timer With {.Interval = 200}
        AddHandler resposta.Tick, Sub()
                                      For Each f As Form In Application.OpenForms
                                          If f.Modal AndAlso f.GetType().Assembly Is GetType(Form).Assembly Then f.Close() : Exit For
                                      Next
                                  End Sub
        resposta.Start()
        Return resposta
    End Function

    Public Function Consulta(ByVal sql As String) As Object
        Using c As New SqliteConnection(Text.RegularExpressions.Regex.Match(sConnection, "Data Source=.*").Value)
            c.Open()
            Using cmd As New SqliteCommand(sql, c)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
