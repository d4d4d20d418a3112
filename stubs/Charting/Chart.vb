' STAND-IN: a plain replacement for the Chart of System.Windows.Forms.DataVisualization, which Mono
' does not implement. It holds only the members that FormInforme and Module1.hacerchart use, keeps
' the points and strip lines it is given, and draws them plainly: the points of each series as a
' filled area and each strip line as a vertical line of its border colour.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only Area exists here, and OnPaint draws every series as a filled area whatever its
    ''' ChartType; the library's SeriesChartType has many kinds, each drawn its own way.
    ''' </summary>
    Public Enum SeriesChartType
        Area
    End Enum

    ''' <summary>
    ''' Grids, tick marks and the 3D style keep their settings in this stub, but OnPaint never draws
    ''' them, unlike the library's Chart.
    ''' </summary>
    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class StripLine
        Public Property BorderColor As Color
        Public Property IntervalOffset As Double
    End Class

    Public Class Axis
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property StripLines As New ObservableCollection(Of StripLine)
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits ObservableCollection(Of DataPoint)

        ''' <summary>Dates are kept as OLE Automation numbers, as the X axis takes them.</summary>
        Public Sub AddXY(xValue As Object, yValue As Object)
            Dim x As Double = If(TypeOf xValue Is Date, CDate(xValue).ToOADate(), CDbl(xValue))
            Add(New DataPoint With {.XValue = x, .YValues = {CDbl(yValue)}})
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Color As Color = Color.SteelBlue
        Public Property ChartType As SeriesChartType
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class NamedCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly nameSelector As Func(Of T, String)
        ''' <summary>Called with each element added, so the chart can follow what it holds.</summary>
        Friend Added As Action(Of T)

        Public Sub New(nameSelector As Func(Of T, String))
            Me.nameSelector = nameSelector
        End Sub

        ''' <summary>
        ''' A name that is not found makes First throw InvalidOperationException here, where the
        ''' library's named collection throws ArgumentException.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.First(Function(element) nameSelector(element) = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Added(item)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)(Function(area) area.Name)
        Public ReadOnly Property Series As New NamedCollection(Of Series)(Function(s) s.Name)

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.White
            ' It redraws itself when a series' points or an area's strip lines change.
            Series.Added = Sub(s) AddHandler s.Points.CollectionChanged, Sub() Invalidate()
            ChartAreas.Added = Sub(a) AddHandler a.AxisX.StripLines.CollectionChanged, Sub() Invalidate()
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' No axis labels, titles or legend are drawn here; the library's Chart shows axis
            ' labels.
            Dim plot As New Rectangle(30, 10, Width - 40, Height - 40)
            For Each area In ChartAreas
                Dim plotted = Series.Where(Function(s) s.ChartArea = area.Name AndAlso s.Points.Count > 0).ToList()
                Dim points = plotted.SelectMany(Function(s) s.Points).ToList()
                Dim xs = points.Select(Function(p) p.XValue).Concat(area.AxisX.StripLines.Select(Function(s) s.IntervalOffset)).ToList()
                Dim ys = points.Select(Function(p) p.YValues(0)).Concat({0.0}).ToList()
                If xs.Count = 0 Then Continue For
                Dim minX = xs.Min(), maxX = xs.Max(), minY = ys.Min(), maxY = ys.Max()
                Dim toX = Function(x As Double) CSng(plot.Left + If(maxX = minX, plot.Width / 2, (x - minX) / (maxX - minX) * plot.Width))
                Dim toY = Function(y As Double) CSng(plot.Bottom - If(maxY = minY, 0, (y - minY) / (maxY - minY) * plot.Height))
                For Each s In plotted
                    Dim outline As New List(Of PointF) From {New PointF(toX(s.Points(0).XValue), toY(0))}
                    outline.AddRange(s.Points.Select(Function(p) New PointF(toX(p.XValue), toY(p.YValues(0)))))
                    outline.Add(New PointF(toX(s.Points(s.Points.Count - 1).XValue), toY(0)))
                    Using brush As New SolidBrush(s.Color)
                        e.Graphics.FillPolygon(brush, outline.ToArray())
                    End Using
                Next
                For Each strip In area.AxisX.StripLines
                    Using pen As New Pen(strip.BorderColor)
                        e.Graphics.DrawLine(pen, toX(strip.IntervalOffset), plot.Top, toX(strip.IntervalOffset), plot.Bottom)
                    End Using
                Next
                Using pen As New Pen(area.AxisX.LineColor)
                    e.Graphics.DrawLine(pen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                End Using
                Using pen As New Pen(area.AxisY.LineColor)
                    e.Graphics.DrawLine(pen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                End Using
            Next
        End Sub
    End Class

End Namespace
