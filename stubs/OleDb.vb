' Stand-in for System.Data.OleDb with the Microsoft Jet 4.0 provider, which Mono cannot run. Only
' the members the program calls are here. The work is handed to Mono.Data.Sqlite on the file named
' after "Data Source=" (resol.mdb, a SQLite file here). As with Jet, parameters bind by position:
' each @name or ? in the SQL takes the next parameter in the order added, and extra ones are ignored.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Binary
        [Char]
        [Decimal]
        [Double]
        [Integer]
        Numeric
        VarBinary
        VarChar
    End Enum

    Public Class OleDbException
        Inherits Exception
        Public Sub New(ByVal inner As Exception)
            MyBase.New(inner.Message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable
        Friend Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            ' Only Data Source is read, with its backslashes turned to slashes, and Provider and
            ' the other keywords are ignored, whereas System.Data.OleDb cannot open a connection
            ' string without a Provider.
            Dim m As Match = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase)
            Inner = New SqliteConnection("Data Source=" & m.Groups(1).Value.Replace("\", "/"))
        End Sub

        Public Sub Open()
            Try
                Inner.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbParameter
        Public ParameterName As String
        Public OleDbType As OleDbType
        Public Value As Object

        ''' <summary>
        ''' size is ignored here, whereas the real parameter keeps it as its Size.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal type As OleDbType, Optional ByVal size As Integer = 0)
            ParameterName = name
            OleDbType = type
        End Sub

        ''' <summary>
        ''' The value as the provider stores it: text for character types, a number for numeric
        ''' ones (text such as FormatNumber's is read in the current culture), bytes as they are.
        ''' </summary>
        Friend Function Coerced() As Object
            If Value Is Nothing OrElse IsDBNull(Value) Then Return DBNull.Value
            Select Case OleDbType
                Case OleDbType.Char, OleDbType.VarChar
                    Return CStr(Value)
                Case OleDbType.Integer, OleDbType.Double, OleDbType.Numeric, OleDbType.Decimal
                    If TypeOf Value Is String Then Return CDbl(Value)
            End Select
            Return Value
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        Public Shadows Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            MyBase.Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Public ReadOnly Parameters As New OleDbParameterCollection
        Private ReadOnly sql As String
        Private ReadOnly connection As OleDbConnection
        Friend Built As SqliteCommand

        Public Sub New(ByVal commandText As String, Optional ByVal conn As OleDbConnection = Nothing)
            sql = commandText
            connection = conn
        End Sub

        Friend Sub New(ByVal command As SqliteCommand)
            Built = command
        End Sub

        ''' <summary>
        ''' Turns each placeholder into @p0, @p1, ... and binds the parameters to them in order.
        ''' </summary>
        Friend Function Prepare() As SqliteCommand
            If Built IsNot Nothing Then Return Built
            Dim n As Integer = 0
            Dim text As String = Regex.Replace(sql, "@\w+|\?", Function(m As Match)
                                                                   n += 1
                                                                   Return "@p" & (n - 1)
                                                               End Function)
            Dim cmd As New SqliteCommand(text, connection.Inner)
            For i As Integer = 0 To Math.Min(n, Parameters.Count) - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & i, Parameters(i).Coerced()))
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Wrap(Function() Prepare().ExecuteNonQuery())
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Wrap(Function() Prepare().ExecuteReader()))
        End Function

        Friend Shared Function Wrap(Of T)(ByVal work As Func(Of T)) As T
            Try
                Return work()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            inner = reader
        End Sub

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return inner(index)
            End Get
        End Property

        Public Sub Close()
            inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal conn As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, conn))
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            ' The select command is bound when the adapter is built, so parameters added to it
            ' afterwards are not used, unlike the real adapter, which binds them at each Fill.
            Inner = New SqliteDataAdapter(selectCommand.Prepare())
        End Sub

        Public WriteOnly Property UpdateCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                ' Likewise, the update command is bound when it is assigned, not at each Update.
                Inner.UpdateCommand = value.Prepare()
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet, Optional ByVal srcTable As String = "Table") As Integer
            Return OleDbCommand.Wrap(Function() Inner.Fill(dataSet, srcTable))
        End Function

        Public Function Update(ByVal rows As DataRow()) As Integer
            Return OleDbCommand.Wrap(Function() Inner.Update(rows))
        End Function

        Public Function Update(ByVal dataSet As DataSet) As Integer
            Return OleDbCommand.Wrap(Function() Inner.Update(dataSet))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub

        Public Function GetDeleteCommand() As OleDbCommand
            Return New OleDbCommand(inner.GetDeleteCommand())
        End Function
    End Class

End Namespace
