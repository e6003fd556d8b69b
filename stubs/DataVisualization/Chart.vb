' A plain stand-in for the framework's chart control (System.Windows.Forms.DataVisualization),
' used where that assembly does not run (Mono, whose Chart.BeginInit throws). It has only the
' members this program uses. It keeps what it is given and paints each enabled series as a line
' over the axis range, with its name in a legend; it is not the real renderer.

Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only StepLine is drawn differently here: every other type, columns and areas included, is
    ''' painted as a plain line through the points, unlike the real control.
    ''' </summary>
    Public Enum SeriesChartType
        Point
        FastPoint
        Line
        FastLine
        StepLine
        Spline
        Column
        Area
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    ''' <summary>The chart: keeps its areas, legends and series and paints the first area.</summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' These colours stand in for the real chart's default palette, so a series without its own
        ''' Color gets a different colour than in the framework.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.RoyalBlue, Color.DarkOrange, Color.ForestGreen,
            Color.Crimson, Color.MediumPurple, Color.SaddleBrown, Color.DeepPink, Color.Teal}
        Private Const MaxLines As Integer = 200

        Private ReadOnly _chartAreas As ChartElementCollection(Of ChartArea)
        Private ReadOnly _legends As ChartElementCollection(Of Legend)
        Private ReadOnly _series As SeriesCollection

        Public Sub New()
            _chartAreas = New ChartElementCollection(Of ChartArea)(Me)
            _legends = New ChartElementCollection(Of Legend)(Me)
            _series = New SeriesCollection(Me)
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        Public ReadOnly Property ChartAreas As ChartElementCollection(Of ChartArea)
            Get
                Return _chartAreas
            End Get
        End Property

        Public ReadOnly Property Legends As ChartElementCollection(Of Legend)
            Get
                Return _legends
            End Get
        End Property

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        ''' <summary>
        ''' Empty here, while the real control holds back its initialisation until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Friend Function SeriesColor(s As Series) As Color
            If s.Color <> Color.Empty Then Return s.Color
            Return Palette(Math.Max(0, _series.IndexOf(s)) Mod Palette.Length)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            ' Only the first chart area is painted; the real control lays out and draws every area
            ' it holds.
            If _chartAreas.Count = 0 Then Return
            Dim area As ChartArea = _chartAreas(0)

            Dim enabled As New List(Of Series)
            For Each s As Series In _series
                If s.Enabled Then enabled.Add(s)
            Next

            Dim xLo, xHi, yLo, yHi As Double
            AxisRange(area.AxisX, enabled, True, xLo, xHi)
            AxisRange(area.AxisY, enabled, False, yLo, yHi)
            Dim xLabels As List(Of Double) = Ticks(xLo, xHi, LabelStep(area.AxisX, xLo, xHi))
            Dim yLabels As List(Of Double) = Ticks(yLo, yHi, LabelStep(area.AxisY, yLo, yHi))

            ' Margins: Y labels on the left, X labels below, the legend on the right.
            Dim fontHeight As Integer = Font.Height
            Dim left As Single = 10
            For Each v As Double In yLabels
                left = Math.Max(left, g.MeasureString(FormatValue(v), Font).Width + 10)
            Next
            Dim showLegend As Boolean = _legends.Count > 0 AndAlso _legends(0).Enabled AndAlso enabled.Count > 0
            Dim legendWidth As Single = 0
            If showLegend Then
                For Each s As Series In enabled
                    legendWidth = Math.Max(legendWidth, g.MeasureString(s.Name, Font).Width + 34)
                Next
            End If
            Dim top As Single = fontHeight \ 2 + 6
            Dim right As Single = If(showLegend, legendWidth + 20, fontHeight * 2)
            Dim bottom As Single = fontHeight + 10
            Dim plot As New RectangleF(left, top, Width - left - right, Height - top - bottom)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return

            Dim toX = Function(v As Double) CSng(Clamp(plot.Left + (v - xLo) / (xHi - xLo) * plot.Width))
            Dim toY = Function(v As Double) CSng(Clamp(plot.Bottom - (v - yLo) / (yHi - yLo) * plot.Height))

            ' Grid lines at the axis intervals.
            Using pen As Pen = GridPen(area.AxisX.MajorGrid)
                ' With Interval left at 0 this draws no grid lines, whereas the real chart picks
                ' an automatic interval for its major grid, which it shows by default.
                For Each v As Double In Ticks(xLo, xHi, area.AxisX.Interval)
                    g.DrawLine(pen, toX(v), plot.Top, toX(v), plot.Bottom)
                Next
            End Using
            Using pen As Pen = GridPen(area.AxisY.MajorGrid)
                For Each v As Double In Ticks(yLo, yHi, area.AxisY.Interval)
                    g.DrawLine(pen, plot.Left, toY(v), plot.Right, toY(v))
                Next
            End Using

            ' Axis lines and labels.
            If area.AxisX.LineWidth > 0 Then
                Using pen As New Pen(Color.Black, area.AxisX.LineWidth)
                    g.DrawLine(pen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                End Using
            End If
            If area.AxisY.LineWidth > 0 Then
                Using pen As New Pen(Color.Black, area.AxisY.LineWidth)
                    g.DrawLine(pen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                End Using
            End If
            Using brush As New SolidBrush(ForeColor)
                For Each v As Double In xLabels
                    Dim text As String = FormatValue(v)
                    Dim size As SizeF = g.MeasureString(text, Font)
                    g.DrawString(text, Font, brush, toX(v) - size.Width / 2, plot.Bottom + 4)
                Next
                For Each v As Double In yLabels
                    Dim text As String = FormatValue(v)
                    Dim size As SizeF = g.MeasureString(text, Font)
                    g.DrawString(text, Font, brush, plot.Left - size.Width - 4, toY(v) - size.Height / 2)
                Next
            End Using

            ' The series, clipped to the plot rectangle.
            Dim state As GraphicsState = g.Save()
            g.SetClip(plot)
            g.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As Series In enabled
                Dim pts As New List(Of PointF)
                For i As Integer = 0 To s.Points.Count - 1
                    Dim p As DataPoint = s.Points(i)
                    Dim y As Double = p.FirstY()
                    If Not IsFinite(p.XValue) OrElse Not IsFinite(y) Then Continue For
                    Dim pt As New PointF(toX(p.XValue), toY(y))
                    If s.ChartType = SeriesChartType.StepLine AndAlso pts.Count > 0 Then
                        pts.Add(New PointF(pt.X, pts(pts.Count - 1).Y))
                    End If
                    pts.Add(pt)
                Next
                If pts.Count >= 2 Then
                    Using pen As New Pen(SeriesColor(s), Math.Max(1, s.BorderWidth))
                        g.DrawLines(pen, pts.ToArray())
                    End Using
                End If
            Next
            g.Restore(state)

            ' The legend: a short line in each enabled series' colour with its name.
            If showLegend Then
                Dim ly As Single = plot.Top
                Dim lx As Single = plot.Right + 10
                Using brush As New SolidBrush(ForeColor)
                    For Each s As Series In enabled
                        Using pen As New Pen(SeriesColor(s), 3)
                            g.DrawLine(pen, lx, ly + fontHeight / 2.0F, lx + 20, ly + fontHeight / 2.0F)
                        End Using
                        g.DrawString(s.Name, Font, brush, lx + 26, ly)
                        ly += fontHeight + 4
                    Next
                End Using
            End If
        End Sub

        ''' <summary>The axis range: Minimum and Maximum where set, else taken from the enabled series.</summary>
        Private Shared Sub AxisRange(axis As Axis, enabled As List(Of Series), isX As Boolean,
                                     ByRef lo As Double, ByRef hi As Double)
            Dim dataLo As Double = Double.PositiveInfinity
            Dim dataHi As Double = Double.NegativeInfinity
            For Each s As Series In enabled
                For i As Integer = 0 To s.Points.Count - 1
                    Dim v As Double = If(isX, s.Points(i).XValue, s.Points(i).FirstY())
                    If IsFinite(v) Then
                        dataLo = Math.Min(dataLo, v)
                        dataHi = Math.Max(dataHi, v)
                    End If
                Next
            Next
            If dataLo > dataHi Then
                dataLo = 0
                dataHi = 1
            End If
            If Not isX Then dataLo = Math.Min(0, dataLo)
            lo = If(IsFinite(axis.Minimum), axis.Minimum, dataLo)
            hi = If(IsFinite(axis.Maximum), axis.Maximum, dataHi)
            If Not (hi > lo) Then hi = lo + 1
        End Sub

        ''' <summary>The label step: LabelStyle.Interval, else Interval, else (or if either gives too
        ''' many labels) a round step of about a fifth of the range.</summary>
        Private Shared Function LabelStep(axis As Axis, lo As Double, hi As Double) As Double
            Dim given As Double = If(axis.LabelStyle.Interval > 0, axis.LabelStyle.Interval, axis.Interval)
            If given > 0 AndAlso (hi - lo) / given <= MaxLines Then Return given
            Dim raw As Double = (hi - lo) / 5
            Dim magnitude As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each f As Double In {1.0, 2.0, 5.0}
                If f * magnitude >= raw Then Return f * magnitude
            Next
            Return 10 * magnitude
        End Function

        ''' <summary>The multiples of stepValue within lo..hi; none if the step is not positive or too small.</summary>
        Private Shared Function Ticks(lo As Double, hi As Double, stepValue As Double) As List(Of Double)
            Dim result As New List(Of Double)
            If Not (stepValue > 0) OrElse Not IsFinite(stepValue) OrElse (hi - lo) / stepValue > MaxLines Then Return result
            Dim first As Double = Math.Ceiling(lo / stepValue - 0.000000001)
            Dim last As Double = Math.Floor(hi / stepValue + 0.000000001)
            For n As Double = first To last
                result.Add(n * stepValue)
            Next
            Return result
        End Function

        Private Shared Function GridPen(grid As Grid) As Pen
            Dim pen As New Pen(grid.LineColor, 1)
            Select Case grid.LineDashStyle
                Case ChartDashStyle.Dot : pen.DashStyle = DashStyle.Dot
                Case ChartDashStyle.Dash : pen.DashStyle = DashStyle.Dash
                Case ChartDashStyle.DashDot : pen.DashStyle = DashStyle.DashDot
                Case ChartDashStyle.DashDotDot : pen.DashStyle = DashStyle.DashDotDot
                Case Else : pen.DashStyle = DashStyle.Solid
            End Select
            Return pen
        End Function

        Private Shared Function FormatValue(v As Double) As String
            If Math.Abs(v) < 0.000000001 Then v = 0
            Return v.ToString("0.###")
        End Function

        Private Shared Function IsFinite(v As Double) As Boolean
            Return Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v)
        End Function

        ''' <summary>Keeps a pixel coordinate within what GDI+ accepts.</summary>
        Private Shared Function Clamp(v As Double) As Double
            Return Math.Max(-100000, Math.Min(100000, v))
        End Function
    End Class

    ''' <summary>Something the chart holds; a change to it repaints the chart that owns it.</summary>
    Public MustInherit Class ChartElement
        Friend Owner As Chart

        Friend Sub Changed()
            If Owner IsNot Nothing AndAlso Not Owner.IsDisposed Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>A list of chart elements that marks each added one as owned by the chart (the
    ''' program never removes any, so removal is left as it is).</summary>
    Public Class ChartElementCollection(Of T As ChartElement)
        Inherits Collection(Of T)

        Protected ReadOnly Chart As Chart

        Friend Sub New(owner As Chart)
            Chart = owner
        End Sub

        ''' <summary>
        ''' No check of names here; the real named collections throw when a second element with the
        ''' same name is added.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            MyBase.InsertItem(index, item)
            item.Owner = Chart
            item.Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            Me(index).Owner = Nothing
            MyBase.SetItem(index, item)
            item.Owner = Chart
            item.Changed()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartElementCollection(Of Series)

        Friend Sub New(owner As Chart)
            MyBase.New(owner)
        End Sub

        ''' <summary>Adds and returns a new series with this name, placed in the first chart area.</summary>
        Public Overloads Function Add(name As String) As Series
            Dim s As New Series(name)
            If Chart.ChartAreas.Count > 0 Then s.ChartArea = Chart.ChartAreas(0).Name
            Add(s)
            Return s
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartElement

        Public Property Name As String = ""
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()

        Public Sub New()
            AxisX = New Axis(Me)
            AxisY = New Axis(Me)
        End Sub
    End Class

    Public Class ChartArea3DStyle
        ''' <summary>
        ''' Kept but never read when painting; the real IsRightAngleAxes starts as True, here as
        ''' False.
        ''' </summary>
        Public Property IsRightAngleAxes As Boolean
    End Class

    Public Class Axis
        Private ReadOnly _area As ChartArea
        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN

        Friend Sub New(area As ChartArea)
            _area = area
        End Sub

        Public Property Interval As Double
        Public Property LineWidth As Integer = 1
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid()

        ''' <summary>The lowest value shown; Double.NaN means taken from the data.</summary>
        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(value As Double)
                _minimum = value
                _area.Changed()
            End Set
        End Property

        ''' <summary>The highest value shown; Double.NaN means taken from the data.</summary>
        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(value As Double)
                _maximum = value
                _area.Changed()
            End Set
        End Property
    End Class

    Public Class LabelStyle
        Public Property Interval As Double
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class Legend
        Inherits ChartElement

        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
    End Class

    Public Class Series
        Inherits ChartElement

        Private _name As String = ""
        ''' <summary>
        ''' Line is the default type here; the real Series starts as Column.
        ''' </summary>
        Private _chartType As SeriesChartType = SeriesChartType.Line
        Private _enabled As Boolean = True

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(name As String)
            Me.New()
            _name = name
        End Sub

        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As DataPointCollection

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
                Changed()
            End Set
        End Property

        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Changed()
            End Set
        End Property
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>Replaces the points by one per x value, paired in order with the y values.</summary>
        Public Sub DataBindXY(xValues As IEnumerable, ParamArray yValues As IEnumerable())
            Items.Clear()
            Dim xs As IEnumerator = xValues.GetEnumerator()
            Dim ys(yValues.Length - 1) As IEnumerator
            For k As Integer = 0 To yValues.Length - 1
                ys(k) = yValues(k).GetEnumerator()
            Next
            Do While xs.MoveNext()
                Dim point As New DataPoint()
                point.XValue = Convert.ToDouble(xs.Current)
                point.YValues = New Double(Math.Max(1, ys.Length) - 1) {}
                For k As Integer = 0 To ys.Length - 1
                    If Not ys(k).MoveNext() Then Exit Do
                    point.YValues(k) = Convert.ToDouble(ys(k).Current)
                Next
                Items.Add(point)
            Loop
            _series.Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Changed()
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}

        Public Sub New()
        End Sub

        Public Sub New(x As Double, y As Double)
            XValue = x
            YValues = {y}
        End Sub

        ''' <summary>The y value that is drawn, NaN if there is none.</summary>
        Friend Function FirstY() As Double
            If YValues Is Nothing OrElse YValues.Length = 0 Then Return Double.NaN
            Return YValues(0)
        End Function
    End Class

End Namespace
