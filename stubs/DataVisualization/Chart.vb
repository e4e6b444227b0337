' Stand-in for the Windows Forms chart control (System.Windows.Forms.DataVisualization), written
' because Mono's copy of that assembly throws in Chart.BeginInit. It holds only the types and
' members that ZALVATIA calls: it keeps the series and points the program adds and draws each
' enabled series as a line, scaled to its data (or to the X range zoomed to, by dragging the mouse
' where the cursor allows it), and redraws twice a second. Not the real chart library.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum LegendStyle
        Column
        Row
        Table
    End Enum

    Public Enum SeriesChartType
        Point = 0
        FastPoint = 1
        Bubble = 2
        Line = 3
        Spline = 4
        StepLine = 5
        FastLine = 6
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        [Single]
        Int32
        Int64
        UInt32
        UInt64
        [String]
        DateTime
        [Date]
        Time
        DateTimeOffset
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    <Flags>
    Public Enum AntiAliasingStyles
        None = 0
        Text = 1
        Graphics = 2
        All = 3
    End Enum

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class Axis
        Public Property LabelAutoFitMaxFontSize As Integer = 10
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
        ''' <summary>
        ''' The stub never draws grid lines, tick marks or axis labels, whatever Enabled holds,
        ''' while the real chart draws them on each axis by default.
        ''' </summary>
        Public Property MajorGrid As New Grid
        Public Property MajorTickMark As New TickMark
        Public Property LabelStyle As New LabelStyle
        ''' <summary>
        ''' This is kept but never read by OnPaint, which scales each axis to its data; on the real
        ''' Axis, a set Minimum or Maximum fixes that end of the scale.
        ''' </summary>
        Public Property Maximum As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public ReadOnly Property ScaleView As New AxisScaleView
    End Class

    ''' <summary>The part of an axis shown: all of it until zoomed.</summary>
    Public Class AxisScaleView
        Public Property ViewMinimum As Double = Double.NaN
        Public Property ViewMaximum As Double = Double.NaN

        Public ReadOnly Property IsZoomed As Boolean
            Get
                Return Not Double.IsNaN(ViewMinimum)
            End Get
        End Property

        Public Sub Zoom(ByVal viewStart As Double, ByVal viewEnd As Double)
            ViewMinimum = Math.Min(viewStart, viewEnd)
            ViewMaximum = Math.Max(viewStart, viewEnd)
        End Sub

        ''' <summary>Shows the whole axis again (one level of zoom is all the stand-in keeps).</summary>
        Public Sub ZoomReset(ByVal numberOfViews As Integer)
            ViewMinimum = Double.NaN
            ViewMaximum = Double.NaN
        End Sub
    End Class

    Public Class Cursor
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property AxisY2 As New Axis
        Public ReadOnly Property CursorX As New Cursor
    End Class

    ''' <summary>
    ''' Legends are stored but never drawn in the stub, whereas the real chart draws each enabled
    ''' Legend with its series.
    ''' </summary>
    Public Class Legend
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Property LegendStyle As LegendStyle = LegendStyle.Column
    End Class

    Public Class BorderSkin
        Public Property BorderWidth As Integer = 1
        Public Property PageColor As Color = Color.White
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()

        Public Sub New(ByVal x As Double, ByVal y As Double)
            XValue = x
            YValues = New Double() {y}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>Adds a point at x (a number or a DateTime); returns its index.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Dim x As Double
            If TypeOf xValue Is Date Then
                x = CDate(xValue).ToOADate()
            Else
                x = Convert.ToDouble(xValue)
            End If
            Add(New DataPoint(x, Convert.ToDouble(yValue)))
            Return Count - 1
        End Function

        ''' <summary>Adds a point whose x is its position in the series; returns its index.</summary>
        Public Function AddY(ByVal yValue As Object) As Integer
            Return AddXY(Count + 1, yValue)
        End Function
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        ''' <summary>
        ''' OnPaint draws every series as a joined line whatever ChartType says, and it ignores
        ''' BorderDashStyle; the real chart draws points as markers and splines as curves.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public Property YAxisType As AxisType = AxisType.Primary
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property BorderWidth As Integer = 1
        Public Property Color As Color = Color.Empty
        Public Property Enabled As Boolean = True
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                Dim s = Find(Function(x) x.Name = name)
                If s Is Nothing Then Throw New ArgumentException("No series named " & name)
                Return s
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Barve As Color() = {Color.RoyalBlue, Color.OrangeRed, Color.ForestGreen, Color.Goldenrod,
            Color.MediumPurple, Color.Teal, Color.Crimson, Color.SaddleBrown, Color.DeepPink, Color.SlateGray}

        ''' <summary>
        ''' AntiAliasing and BorderSkin are stored but OnPaint uses neither, whereas the real chart
        ''' applies both when drawing.
        ''' </summary>
        Public Property AntiAliasing As AntiAliasingStyles = AntiAliasingStyles.All
        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public Property BorderlineWidth As Integer = 1
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection

        Private ReadOnly osvezitev As New Timer With {.Interval = 500}
        ''' <summary>The X range last drawn and where a mouse drag began, in pixels.</summary>
        Private narisan_x As Double() = {0, 1}
        Private zacetek_izbire As Integer = -1

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            AddHandler osvezitev.Tick, Sub() Invalidate()
            osvezitev.Start()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then osvezitev.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Private Function x_pri(ByVal piksel As Integer) As Double
            Return narisan_x(0) + (piksel - 10) / Math.Max(Width - 20, 1) * (narisan_x(1) - narisan_x(0))
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If ChartAreas.Count > 0 AndAlso ChartAreas(0).CursorX.IsUserSelectionEnabled Then zacetek_izbire = e.X
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If zacetek_izbire >= 0 AndAlso Math.Abs(e.X - zacetek_izbire) > 3 Then ChartAreas(0).AxisX.ScaleView.Zoom(x_pri(zacetek_izbire), x_pri(e.X))
            zacetek_izbire = -1
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.Clear(BackColor)
            Dim area As New Rectangle(10, 10, Width - 20, Height - 20)
            If area.Width < 2 OrElse area.Height < 2 Then Exit Sub
            Dim areaColor = If(ChartAreas.Count > 0 AndAlso Not ChartAreas(0).BackColor.IsEmpty, ChartAreas(0).BackColor, Color.White)
            Using b As New SolidBrush(areaColor)
                g.FillRectangle(b, area)
            End Using
            g.DrawRectangle(Pens.Gray, area)
            If BorderlineDashStyle <> ChartDashStyle.NotSet Then
                Using p As New Pen(BorderlineColor, BorderlineWidth)
                    g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            For Each os In {AxisType.Primary, AxisType.Secondary}
                Dim vidne = Series.FindAll(Function(s) s.Enabled AndAlso s.YAxisType = os AndAlso s.Points.Count > 0)
                If vidne.Count = 0 Then Continue For
                Dim xmin = Double.MaxValue, xmax = Double.MinValue, ymin = Double.MaxValue, ymax = Double.MinValue
                For Each s In vidne
                    For Each p In s.Points
                        xmin = Math.Min(xmin, p.XValue) : xmax = Math.Max(xmax, p.XValue)
                        ymin = Math.Min(ymin, p.YValues(0)) : ymax = Math.Max(ymax, p.YValues(0))
                    Next
                Next
                Dim pogled = If(ChartAreas.Count > 0, ChartAreas(0).AxisX.ScaleView, New AxisScaleView)
                If pogled.IsZoomed Then
                    xmin = pogled.ViewMinimum
                    xmax = pogled.ViewMaximum
                End If
                If xmax = xmin Then xmax = xmin + 1
                narisan_x = {xmin, xmax}
                If ymax = ymin Then ymax = ymin + 1
                For Each s In vidne
                    Dim barva = If(s.Color.IsEmpty, Barve(Series.IndexOf(s) Mod Barve.Length), s.Color)
                    Dim tocke = s.Points.FindAll(Function(p) p.XValue >= xmin AndAlso p.XValue <= xmax).ConvertAll(Function(p) New PointF(
                        CSng(area.Left + (p.XValue - xmin) / (xmax - xmin) * area.Width),
                        CSng(area.Bottom - (p.YValues(0) - ymin) / (ymax - ymin) * area.Height)))
                    Using pero As New Pen(barva, Math.Max(1, s.BorderWidth))
                        If tocke.Count = 0 Then
                        ElseIf tocke.Count = 1 Then
                            g.DrawEllipse(pero, tocke(0).X - 1, tocke(0).Y - 1, 2, 2)
                        Else
                            g.DrawLines(pero, tocke.ToArray())
                        End If
                    End Using
                Next
            Next
        End Sub
    End Class

End Namespace
