' Stand-in for the ChartFX Lite chart control (SoftwareFX.ChartFX.Lite), a renderer that cannot be
' had here. It keeps the values, legends and titles the program sets and paints them plainly: the
' points of each series as a line (Gallery.Lines) or as bars (any other gallery), with the series
' legends, the point legends and the axis titles as text.
Imports System.Collections.Generic

Namespace Global.SoftwareFX.ChartFX.Lite

    Public Enum COD
        Values = 1
        XValues = 2
        Series = 4
    End Enum

    Public Enum Gallery
        Lines
        Bar
        Pie
    End Enum

    Public Enum AxisFormat
        Number
    End Enum

    Public Class Title
        Public Text As String = ""
    End Class

    Public Class LabelsFormat
        Public Decimals As Integer
        Public Format As AxisFormat
    End Class

    Public Class Axis
        Public ReadOnly Title As New Title
        Public ReadOnly LabelsFormat As New LabelsFormat
    End Class

    Public Class Chart
        Inherits System.Windows.Forms.Control

        Public ReadOnly AxisX As New Axis
        Public ReadOnly AxisY As New Axis
        ''' <summary>
        ''' These switches are only stored and painting never reads them, whereas in ChartFX they
        ''' show or hide the toolbar, point labels and legend box and turn on the 3D view.
        ''' </summary>
        Public ToolBar As Boolean
        Public PointLabels As Boolean
        Public LegendBox As Boolean
        Public Chart3D As Boolean
        Public BorderColor As Color
        Public InsideColor As Color = Color.White
        Private galleryType As Gallery
        Private ReadOnly series As New List(Of List(Of Double))
        Private ReadOnly legends As New List(Of String)
        Private ReadOnly seriesLegends As New List(Of String)

        Public Sub New()
            BackColor = Color.White
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Gallery() As Gallery
            Get
                Return galleryType
            End Get
            Set(ByVal value As Gallery)
                galleryType = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The COD kind and both sizes are ignored here, whereas ChartFX's OpenData sets the chart
        ''' to nSeries series of nPoints points.
        ''' </summary>
        Public Sub OpenData(ByVal what As COD, ByVal nSeries As Integer, ByVal nPoints As Integer)
            series.Clear()
            legends.Clear()
        End Sub

        Public Sub CloseData(ByVal what As COD)
            Invalidate()
        End Sub

        Private Shared Sub Grow(Of T)(ByVal list As List(Of T), ByVal index As Integer)
            While list.Count <= index
                list.Add(Nothing)
            End While
        End Sub

        Public WriteOnly Property Value(ByVal serie As Integer, ByVal point As Integer) As Double
            Set(ByVal v As Double)
                Grow(series, serie)
                If series(serie) Is Nothing Then series(serie) = New List(Of Double)
                Grow(series(serie), point)
                series(serie)(point) = v
            End Set
        End Property

        Public WriteOnly Property Legend(ByVal point As Integer) As String
            Set(ByVal v As String)
                Grow(legends, point)
                legends(point) = v
                Invalidate()
            End Set
        End Property

        Public WriteOnly Property SerLeg(ByVal serie As Integer) As String
            Set(ByVal v As String)
                Grow(seriesLegends, serie)
                seriesLegends(serie) = v
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' A Double array becomes the one series, one point per element.
        ''' </summary>
        Public WriteOnly Property DataSource() As Object
            Set(ByVal v As Object)
                series.Clear()
                series.Add(New List(Of Double)(CType(v, Double())))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim area As New Rectangle(60, 30, Math.Max(Width - 80, 10), Math.Max(Height - 90, 10))
            g.FillRectangle(New SolidBrush(InsideColor), area)
            g.DrawRectangle(Pens.Black, area)
            g.DrawString(AxisY.Title.Text, Font, Brushes.Black, 2, 2)
            g.DrawString(AxisX.Title.Text, Font, Brushes.Black, area.Left + area.Width \ 2, Height - 22)
            g.DrawString(String.Join("  ", seriesLegends.FindAll(Function(s) s IsNot Nothing).ToArray()), Font, Brushes.Black, area.Left + 100, 2)
            Dim max As Double = 0
            Dim count As Integer = 0
            For Each s As List(Of Double) In series
                If s Is Nothing Then Continue For
                For Each v As Double In s
                    max = Math.Max(max, v)
                Next
                count = Math.Max(count, s.Count)
            Next
            If count = 0 Then Return
            If max <= 0 Then max = 1
            g.DrawString(FormatNumber(max, AxisY.LabelsFormat.Decimals), Font, Brushes.Black, 2, area.Top)
            Dim stepX As Single = CSng(area.Width / count)
            For Each s As List(Of Double) In series
                If s Is Nothing Then Continue For
                Dim previous As PointF = PointF.Empty
                For i As Integer = 0 To s.Count - 1
                    Dim h As Single = CSng(s(i) / max * area.Height)
                    Dim x As Single = area.Left + i * stepX
                    ' A Pie gallery falls into the bar branch here, where ChartFX draws a pie.
                    If galleryType = Gallery.Lines Then
                        Dim p As New PointF(x + stepX / 2, area.Bottom - h)
                        If i > 0 Then g.DrawLine(Pens.Blue, previous, p)
                        previous = p
                    Else
                        g.FillRectangle(Brushes.SteelBlue, x + 2, area.Bottom - h, Math.Max(stepX - 4, 1), h)
                    End If
                Next
            Next
            For i As Integer = 0 To legends.Count - 1
                If legends(i) IsNot Nothing AndAlso (count <= 12 OrElse i Mod 5 = 0) Then
                    g.DrawString(legends(i).Trim(), Font, Brushes.Black, area.Left + i * stepX, area.Bottom + 2)
                End If
            Next
        End Sub
    End Class

End Namespace
