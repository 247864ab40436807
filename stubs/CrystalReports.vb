' Stand-in for Crystal Reports (CrystalDecisions.*), a report engine and viewer that cannot be had
' here. A report names its tables and parameters; the viewer shows, once ReportSource is set, the
' report's name, each table with its logon server and each parameter with its current value, as
' plain text.
Imports System.Collections.Generic

Namespace Global.CrystalDecisions.Shared

    Public Class ConnectionInfo
        Public ServerName As String = ""
    End Class

    Public Class TableLogOnInfo
        Public ReadOnly ConnectionInfo As New ConnectionInfo
    End Class

    Public Class ParameterDiscreteValue
        Public Value As Object
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterDiscreteValue)
    End Class

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class Table
        Public ReadOnly Name As String
        Public ServerName As String = ""

        Public Sub New(ByVal tableName As String)
            Name = tableName
        End Sub

        Public Sub ApplyLogOnInfo(ByVal logOn As CrystalDecisions.Shared.TableLogOnInfo)
            ServerName = logOn.ConnectionInfo.ServerName
        End Sub
    End Class

    Public Class Database
        Public ReadOnly Tables As New List(Of Table)
    End Class

    Public Class ParameterFieldDefinition
        Public ReadOnly Name As String
        Public CurrentValues As New CrystalDecisions.Shared.ParameterValues

        Public Sub New(ByVal parameterName As String)
            Name = parameterName
        End Sub

        Public Sub ApplyCurrentValues(ByVal values As CrystalDecisions.Shared.ParameterValues)
            CurrentValues = values
        End Sub
    End Class

    Public Class ParameterFieldDefinitions
        Inherits List(Of ParameterFieldDefinition)

        ''' <summary>
        ''' An unknown name throws, as the engine does.
        ''' </summary>
        Public Shadows ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                Dim found As ParameterFieldDefinition = Find(Function(p) p.Name = name)
                If found Is Nothing Then Throw New ArgumentException("Invalid parameter field name: " & name)
                Return found
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Public ReadOnly ParameterFields As New ParameterFieldDefinitions
    End Class

    ''' <summary>
    ''' A report: a subclass names its tables and parameters in its constructor.
    ''' </summary>
    Public Class ReportClass
        Public ReadOnly Database As New Database
        Public ReadOnly DataDefinition As New DataDefinition

        Protected Sub New(ByVal tables As String(), ByVal parameters As String())
            For Each t As String In tables
                Database.Tables.Add(New Table(t))
            Next
            For Each p As String In parameters
                DataDefinition.ParameterFields.Add(New ParameterFieldDefinition(p))
            Next
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        ''' <summary>
        ''' These options are only stored and nothing here reads them, unlike the real viewer, where
        ''' they set the shown page, the group tree and the toolbar buttons.
        ''' </summary>
        Public ActiveViewIndex As Integer
        Public DisplayGroupTree As Boolean
        Public ShowGotoPageButton As Boolean
        Public ShowGroupTreeButton As Boolean
        Public ShowRefreshButton As Boolean
        Public ShowTextSearchButton As Boolean
        Private report As Object

        Public Sub New()
            Multiline = True
            Me.ReadOnly = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Property ReportSource() As Object
            Get
                Return report
            End Get
            Set(ByVal value As Object)
                report = value
                Dim r As CrystalDecisions.CrystalReports.Engine.ReportClass = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportClass)
                ' Any source that is not a ReportClass, such as a path to a report file, leaves
                ' the text empty, whereas the real viewer also loads a report from a file path.
                If r Is Nothing Then Text = "" : Return
                Dim lines As New List(Of String)
                lines.Add(r.GetType().Name)
                For Each t As CrystalDecisions.CrystalReports.Engine.Table In r.Database.Tables
                    lines.Add(t.Name & ": " & t.ServerName)
                Next
                For Each p As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition In r.DataDefinition.ParameterFields
                    Dim values As New List(Of String)
                    For Each v As CrystalDecisions.Shared.ParameterDiscreteValue In p.CurrentValues
                        values.Add(CStr(v.Value))
                    Next
                    lines.Add(p.Name & " = " & String.Join(", ", values.ToArray()))
                Next
                Text = String.Join(Environment.NewLine, lines.ToArray())
            End Set
        End Property
    End Class

End Namespace
