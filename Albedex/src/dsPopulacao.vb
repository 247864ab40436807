''' <summary>
''' Typed dataset of frmValoresVazao's population table, in the column order its Excel export
''' reads (Item(0) to Item(6)). The figures are the formatted text the screen shows.
''' </summary>
Public Class dsPopulacao
    Inherits DataSet
    ''' <summary>
    ''' The dataset owns this single table. It is added in the constructor, so it is reached as
    ''' Tables(0) or through this field.
    ''' </summary>
    Public ReadOnly Col_Populacao As New Col_PopulacaoDataTable

    Public Sub New()
        Tables.Add(Col_Populacao)
    End Sub

    Public Class Col_PopulacaoDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Col_Populacao")
            Columns.Add("ano", GetType(Integer))
            ' The six figure columns are String, not numeric. They hold the text the screen
            ' already formatted, so sorting or summing them compares text, not numbers. They
            ' follow ano at indexes 1 to 6.
            For Each name As String In New String() {"Vazão (10³ m³/ano)", "Coleta (10³ m³/ano)", "População", "Lixo Gerado (kg)", "Lixo Coletado (kg)", "Lixo Acumulado (kg)"}
                Columns.Add(name, GetType(String))
            Next
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow return a Col_PopulacaoRow.
            Return New Col_PopulacaoRow(builder)
        End Function
    End Class

    Public Class Col_PopulacaoRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' This is the only numeric column. Its setter takes an Integer year.
        ''' </summary>
        Public WriteOnly Property ano() As Integer
            Set(ByVal value As Integer)
                Me("ano") = value
            End Set
        End Property

        ''' <summary>
        ''' The property name replaces the spaces, parentheses, superscripts and slash of the column
        ''' name with underscores. The setter still writes to the exact column text, so the two
        ''' strings must match character for character, accents included.
        ''' </summary>
        Public WriteOnly Property _Vazão__10__m__ano_() As String
            Set(ByVal value As String)
                Me("Vazão (10³ m³/ano)") = value
            End Set
        End Property

        Public WriteOnly Property _Coleta__10__m__ano_() As String
            Set(ByVal value As String)
                Me("Coleta (10³ m³/ano)") = value
            End Set
        End Property

        ''' <summary>
        ''' The property name keeps the accented characters of its column.
        ''' </summary>
        Public WriteOnly Property População() As String
            Set(ByVal value As String)
                Me("População") = value
            End Set
        End Property

        Public WriteOnly Property _Lixo_Gerado__kg_() As String
            Set(ByVal value As String)
                Me("Lixo Gerado (kg)") = value
            End Set
        End Property

        Public WriteOnly Property _Lixo_Coletado__kg_() As String
            Set(ByVal value As String)
                Me("Lixo Coletado (kg)") = value
            End Set
        End Property

        Public WriteOnly Property _Lixo_Acumulado__kg_() As String
            Set(ByVal value As String)
                Me("Lixo Acumulado (kg)") = value
            End Set
        End Property
    End Class
End Class
