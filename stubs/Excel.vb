' Stand-in for Microsoft Excel's COM interop (namespace Excel), a host program that cannot be had
' here. A workbook keeps its cells, and each value set is written as a line "A1<TAB>value" to
' standard output.
Imports System.Collections.Generic

Namespace Global.Excel

    Public Class Font
        Public Bold As Boolean
    End Class

    Public Class Range
        Public ReadOnly Address As String
        Public ReadOnly Font As New Font
        Public ColumnWidth As Double
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal owner As Worksheet, ByVal cell As String)
            sheet = owner
            Address = cell
        End Sub

        Public Property Value() As Object
            Get
                Return sheet.Cells(Address)
            End Get
            Set(ByVal v As Object)
                sheet.Cells(Address) = v
                Console.WriteLine(Address & vbTab & Convert.ToString(v))
            End Set
        End Property
    End Class

    Public Class Worksheet
        Public ReadOnly Cells As New Dictionary(Of String, Object)
        Public ReadOnly Columns As New Range(Me, "")

        Public Function Range(ByVal address As String) As Range
            Return New Range(Me, address.ToUpperInvariant())
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Sheets As New List(Of Worksheet)(New Worksheet() {New Worksheet})

        ''' <summary>
        ''' Sheets are numbered from 1, as in Excel.
        ''' </summary>
        Public Function Worksheets(ByVal index As Integer) As Object
            Return Sheets(index - 1)
        End Function
    End Class

    Public Class Workbooks
        Inherits List(Of Workbook)

        Public Shadows Function Add() As Workbook
            Dim book As New Workbook
            MyBase.Add(book)
            Return book
        End Function
    End Class

    Public Class Application
        Public ReadOnly Workbooks As New Workbooks
        Public Visible As Boolean
    End Class

End Namespace
