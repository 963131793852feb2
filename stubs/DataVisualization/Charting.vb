' Stand-in for the chart control of System.Windows.Forms.DataVisualization. Mono's own copy leaves
' most of it unimplemented (BeginInit, EndInit and the axis label collections throw), so the form
' could not be built with it. This holds only the members the program uses: it keeps the chart
' areas, axes and series as set, and paints each series as a plain line over its area.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum
    Public Enum ChartDashStyle
        NotSet
        Dash
        Dot
    End Enum
    Public Enum ChartImageWrapMode
        Tile
        TileFlipX
    End Enum
    Public Enum Docking
        Top
    End Enum
    Public Enum GradientStyle
        None
        HorizontalCenter
        VerticalCenter
    End Enum
    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum
    Public Enum LightStyle
        None
        Realistic
    End Enum
    Public Enum MarkerStyle
        None
        Circle
    End Enum
    Public Enum SeriesChartType
        Line
        FastLine
        SplineArea
    End Enum

    ''' <summary>A list whose items are also found by their Name.</summary>
    Public Class NamedCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each e As T In Me
                    If e.Name = name Then Return e
                Next
                Throw New ArgumentException("No element named " & name)
            End Get
        End Property
    End Class

    Public MustInherit Class ChartNamedElement
        Public Property Name As String
    End Class

    Public Class CustomLabel
        Public Property Text As String
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property Enabled As Boolean = True
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Public Property Interval As Double
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property Enabled As AxisEnabled
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LabelAutoFitMinFontSize As Integer
        Public Property LabelAutoFitMaxFontSize As Integer
        Public Property MaximumAutoSize As Single
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property CustomLabels As New Collection(Of CustomLabel)
    End Class

    Public Class ChartArea3DStyle
        Public Property LightStyle As LightStyle
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public Property BackColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImage As String
        Public Property BackImageWrapMode As ChartImageWrapMode
        Public Property BackImageTransparentColor As Color
        Public Property BorderColor As Color
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer
        Public Property ShadowOffset As Integer
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValues = {Convert.ToDouble(yValue)}})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public ReadOnly Property Points As New DataPointCollection
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.SteelBlue
        Public Property BorderWidth As Integer = 1
        Public Property BorderColor As Color
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BackImage As String
        Public Property BackImageTransparentColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property LabelBorderColor As Color
        Public Property LabelBorderWidth As Integer
        Public Property Legend As String
        Public Property MarkerStyle As MarkerStyle
        Public Property MarkerSize As Integer
        Public Property MarkerColor As Color
        Public Property MarkerBorderWidth As Integer
        Public Property ShadowOffset As Integer
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property BackColor As Color
        Public Property Docking As Docking
        Public Property DockedToChartArea As String
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String
        Public Property Docking As Docking
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
        Public ReadOnly Property Series As New NamedCollection(Of Series)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)
        Public ReadOnly Property Titles As New NamedCollection(Of Title)
        Public Property BackSecondaryColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageTransparentColor As Color
        Public Property BorderlineWidth As Integer

        Public Sub New()
            DoubleBuffered = True
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>Draws each series as a line over the bounds of its axes.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Every series is scaled into this one rectangle, the control less a 10-pixel margin,
            ' whatever chart area it names; the library lays out each chart area in its own part
            ' of the control.
            Dim r As Rectangle = ClientRectangle
            r.Inflate(-10, -10)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            e.Graphics.DrawRectangle(Pens.Gray, r)
            ' Each series is drawn as a plain polyline whatever its ChartType, so SplineArea is
            ' neither smoothed nor filled. Markers, grids, tick marks, axis labels, custom labels,
            ' titles and legends set on the chart are stored but never drawn here, though the
            ' library draws them.
            For Each s As Series In Series
                If s.Points.Count = 0 Then Continue For
                Dim area As ChartArea = If(ChartAreas.Count > 0, ChartAreas(0), New ChartArea)
                For Each a As ChartArea In ChartAreas
                    If a.Name = s.ChartArea Then area = a
                Next
                Dim xs As New List(Of Double), ys As New List(Of Double)
                For Each p As DataPoint In s.Points
                    xs.Add(p.XValue)
                    ys.Add(p.YValues(0))
                Next
                Dim x0 As Double = If(Double.IsNaN(area.AxisX.Minimum), xs.Min(), area.AxisX.Minimum)
                Dim x1 As Double = If(Double.IsNaN(area.AxisX.Maximum), xs.Max(), area.AxisX.Maximum)
                Dim y0 As Double = If(Double.IsNaN(area.AxisY.Minimum), Math.Min(0, ys.Min()), area.AxisY.Minimum)
                Dim y1 As Double = If(Double.IsNaN(area.AxisY.Maximum), ys.Max(), area.AxisY.Maximum)
                If x1 <= x0 Then x1 = x0 + 1
                If y1 <= y0 Then y1 = y0 + 1
                Dim pts(xs.Count - 1) As PointF
                For i As Integer = 0 To xs.Count - 1
                    pts(i) = New PointF(CSng(r.Left + (xs(i) - x0) / (x1 - x0) * r.Width), CSng(r.Bottom - (ys(i) - y0) / (y1 - y0) * r.Height))
                Next
                Dim c As Color = If(s.Color.A = 0, Color.SteelBlue, s.Color)
                Using pen As New Pen(c, Math.Max(1, s.BorderWidth))
                    If pts.Length > 1 Then e.Graphics.DrawLines(pen, pts)
                End Using
            Next
        End Sub
    End Class
End Namespace
