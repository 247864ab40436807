''' <summary>
''' Typed dataset of m_frmGasometro: one row of gas holder volume and unit cost, with the columns
''' of table dsGasometro so the command builder's insert fits.
''' </summary>
Public Class dsGasometro
    Inherits DataSet
    ''' <summary>
    ''' The table is created with the dataset. The constructor adds this same instance, so the field
    ''' and Tables(0) refer to one table.
    ''' </summary>
    Public ReadOnly DSGasometro As New DSGasometroDataTable

    Public Sub New()
        Tables.Add(DSGasometro)
    End Sub

    Public Class DSGasometroDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DSGasometro")
            ' There are three columns: Cod (Integer) at index 0, then Volume_Gaso and Custo_Gaso
            ' (Double) at 1 and 2.
            Columns.Add("Cod", GetType(Integer))
            Columns.Add("Volume_Gaso", GetType(Double))
            Columns.Add("Custo_Gaso", GetType(Double))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow return a DSGasometroRow, whose setters below store values
            ' by column name.
            Return New DSGasometroRow(builder)
        End Function
    End Class

    Public Class DSGasometroRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' This setter is write-only, like the two that follow. Reading a value back needs the
        ''' row's indexer.
        ''' </summary>
        Public WriteOnly Property Cod() As Integer
            Set(ByVal value As Integer)
                Me("Cod") = value
            End Set
        End Property

        Public WriteOnly Property Volume_Gaso() As Double
            Set(ByVal value As Double)
                Me("Volume_Gaso") = value
            End Set
        End Property

        Public WriteOnly Property Custo_Gaso() As Double
            Set(ByVal value As Double)
                Me("Custo_Gaso") = value
            End Set
        End Property
    End Class
End Class
