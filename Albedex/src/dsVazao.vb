''' <summary>
''' Typed dataset of frmValoresVazao's flow table: the year (or, for an effluent plant, the month)
''' and the flow, both as the text the screen shows.
''' </summary>
Public Class dsVazao
    Inherits DataSet
    Public ReadOnly Vazao As New VazaoDataTable

    Public Sub New()
        Tables.Add(Vazao)
    End Sub

    Public Class VazaoDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Vazao")
            Columns.Add("Ano", GetType(String))
            Columns.Add("Vazão (10³ m³/ano)", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New VazaoRow(builder)
        End Function
    End Class

    Public Class VazaoRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Ano() As String
            Set(ByVal value As String)
                Me("Ano") = value
            End Set
        End Property

        Public WriteOnly Property _Vazão__10__m__ano_() As String
            Set(ByVal value As String)
                Me("Vazão (10³ m³/ano)") = value
            End Set
        End Property
    End Class
End Class
