''' <summary>
''' Typed dataset of m_frmColeta: one row of drain and pipe costs, with the columns of table
''' dscoleta so the command builder's insert fits.
''' </summary>
Public Class dsColeta
    Inherits DataSet
    ''' <summary>
    ''' The table is created with the dataset and is read-only, and the constructor adds this same
    ''' instance to Tables. Callers can reach it through this field or through the Tables
    ''' collection.
    ''' </summary>
    Public ReadOnly DSColeta As New DSColetaDataTable

    Public Sub New()
        ' This is the dataset's only table, so it sits at index 0 of Tables.
        Tables.Add(DSColeta)
    End Sub

    Public Class DSColetaDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DSColeta")
            Columns.Add("cod", GetType(Integer))
            ' Split with no delimiter splits on spaces, which gives seven names. They become
            ' columns 1 to 7 in this order, all Double, after the Integer column cod at index 0.
            For Each name As String In Split("Numero_dreno preco_dreno parcial_dreno tamanho_tubulacao preco_tubulacao parcial_tubulacao total")
                Columns.Add(name, GetType(Double))
            Next
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Because of this override, NewRow on this table returns a DSColetaRow, so its result
            ' can be cast to use the typed setters.
            Return New DSColetaRow(builder)
        End Function
    End Class

    Public Class DSColetaRow
        Inherits DataRow

        ''' <summary>
        ''' The constructor is Friend, so rows come from the table's NewRow rather than from outside
        ''' code.
        ''' </summary>
        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' Every property here is write-only and only sets a value. Values are read back through
        ''' the row's untyped indexer. Each setter writes to a column by a literal name, so a name
        ''' that differs from the constructor's column names raises an exception at run time.
        ''' </summary>
        Public WriteOnly Property cod() As Integer
            Set(ByVal value As Integer)
                Me("cod") = value
            End Set
        End Property

        Public WriteOnly Property Numero_dreno() As Double
            Set(ByVal value As Double)
                Me("Numero_dreno") = value
            End Set
        End Property

        Public WriteOnly Property preco_dreno() As Double
            Set(ByVal value As Double)
                Me("preco_dreno") = value
            End Set
        End Property

        Public WriteOnly Property parcial_dreno() As Double
            Set(ByVal value As Double)
                Me("parcial_dreno") = value
            End Set
        End Property

        Public WriteOnly Property tamanho_tubulacao() As Double
            Set(ByVal value As Double)
                Me("tamanho_tubulacao") = value
            End Set
        End Property

        Public WriteOnly Property preco_tubulacao() As Double
            Set(ByVal value As Double)
                Me("preco_tubulacao") = value
            End Set
        End Property

        Public WriteOnly Property parcial_tubulacao() As Double
            Set(ByVal value As Double)
                Me("parcial_tubulacao") = value
            End Set
        End Property

        Public WriteOnly Property total() As Double
            Set(ByVal value As Double)
                Me("total") = value
            End Set
        End Property
    End Class
End Class
