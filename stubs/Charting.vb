' Stand-in for the chart control of System.Windows.Forms.DataVisualization, which Mono does not
' implement (its Chart throws NotImplementedException). It keeps what the designer sets and draws
' a plain pie of the first series' points, with the first title above it. Only the members the
' program uses are here.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Pie = 17
    End Enum

    Public Enum LegendStyle
        Column
        Row
        Table
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            Series = New ChartCollection(Of Series)(Sub(s) s.Chart = Me)
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Titles As New List(Of Title)
        Public ReadOnly Property Series As ChartCollection(Of Series)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Only the first series is drawn, always as a flat pie whatever its ChartType, and
        ''' legends, chart areas, 3D style, labels and other titles are ignored. The library's Chart
        ''' draws every series by its chart type, with its legends and areas.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim top As Single = 0
            If Titles.Count > 0 Then
                e.Graphics.DrawString(Titles(0).Text, If(Titles(0).Font, Font), Brushes.Black, 0, 0)
                top = Font.GetHeight(e.Graphics) * 1.5F
            End If
            If Series.Count = 0 Then Exit Sub
            Dim total As Double = Series(0).Points.Sum(Function(p) p.YValues(0))
            If total <= 0 Then Exit Sub
            Dim size As Single = Math.Min(Width, Height - top) - 4
            Dim pie As New RectangleF((Width - size) / 2, top, size, size)
            Dim angle As Single = -90
            For Each point As DataPoint In Series(0).Points
                Dim sweep As Single = CSng(360 * point.YValues(0) / total)
                Using brush As New SolidBrush(point.Color)
                    e.Graphics.FillPie(brush, pie.X, pie.Y, pie.Width, pie.Height, angle, sweep)
                End Using
                angle += sweep
            Next
        End Sub
    End Class

    ' A collection that tells each item added who holds it, so a new value redraws the chart.
    Public Class ChartCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly _added As Action(Of T)

        Friend Sub New(ByVal added As Action(Of T))
            _added = added
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            _added(item)
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property Height As Single
        Public Property Width As Single
        Public Property Y As Single
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property IsSameFontSizeForAllAxes As Boolean
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()
        Public ReadOnly Property Position As New ElementPosition()
    End Class

    Public Class LegendCell
        Public Property Name As String
        Public Property Text As String
        Public Property BackColor As Color
    End Class

    Public Class LegendItem
        Public ReadOnly Property Cells As New List(Of LegendCell)
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Font As Font
        Public Property TitleFont As Font
        Public Property IsTextAutoFit As Boolean
        Public Property LegendStyle As LegendStyle
        Public ReadOnly Property CustomItems As New List(Of LegendItem)
        Public ReadOnly Property Position As New ElementPosition()
    End Class

    Public Class Title
        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
    End Class

    Public Class Series
        Public Sub New()
            Points = New ChartCollection(Of DataPoint)(Sub(p) p.Series = Me)
        End Sub

        Friend Property Chart As Chart
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property Font As Font
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property Points As ChartCollection(Of DataPoint)
    End Class

    Public Class DataPoint
        Private _yValues() As Double

        ''' <summary>
        ''' The x value is dropped here, whereas the library's DataPoint keeps it as XValue.
        ''' </summary>
        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            _yValues = New Double() {yValue}
        End Sub

        Friend Property Series As Series
        Public Property Color As Color
        Public Property Label As String

        ' A new value redraws the chart.
        Public Property YValues As Double()
            Get
                Return _yValues
            End Get
            Set(ByVal value As Double())
                _yValues = value
                If Series IsNot Nothing AndAlso Series.Chart IsNot Nothing Then Series.Chart.Invalidate()
            End Set
        End Property
    End Class

End Namespace
