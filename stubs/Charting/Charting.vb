' Stand-in for System.Windows.Forms.DataVisualization.Charting, the .NET Framework chart control.
' Mono's copy of that assembly throws NotImplementedException and draws nothing, so this small
' library takes its place. It holds only the types and members that the monitor calls, and draws
' them with System.Drawing: areas, axes with grids and labels, line and spline series, doughnut
' gauges, the legend and vertical line annotations. HitTest and Axis.PixelPositionToValue answer
' from the same layout that is drawn.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum GradientStyle
        None
        VerticalCenter
    End Enum

    Public Enum SeriesChartType
        Line
        Spline
        Doughnut
    End Enum

    Public Enum MarkerStyle
        None
        Star10
    End Enum

    Public Enum ChartElementType
        [Nothing]
        PlottingArea
        ChartArea
        LegendItem
    End Enum

    ''' <summary>A rectangle in percent of its container. Auto lets the chart place it.</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single

        Friend Function ToRectangle(container As RectangleF, automatic As RectangleF) As RectangleF
            If Auto Then Return automatic
            Return New RectangleF(container.X + container.Width * X / 100, container.Y + container.Height * Y / 100,
                                  container.Width * Width / 100, container.Height * Height / 100)
        End Function
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class LabelStyle
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        Public Property Interval As Double
        Public Property LabelStyle As New LabelStyle
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property MajorGrid As New Grid
        Public Property MajorTickMark As New TickMark
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property TitleForeColor As Color = Color.Black
        Public Property IsStartedFromZero As Boolean = True

        ' The range and the pixel span of the last layout: the drawing and PixelPositionToValue
        ' both use them.
        Friend ViewMin As Double = 0
        Friend ViewMax As Double = 100
        Friend PixelStart As Single
        Friend PixelEnd As Single = 1
        Friend Shown As Boolean

        Friend Sub SetRange(dataMin As Double, dataMax As Double, start As Single, [end] As Single)
            If Double.IsNaN(Minimum) AndAlso Double.IsNaN(Maximum) AndAlso IsStartedFromZero Then
                dataMin = Math.Min(dataMin, 0)
                dataMax = Math.Max(dataMax, 0)
            End If
            ViewMin = If(Double.IsNaN(Minimum), dataMin, Minimum)
            ViewMax = If(Double.IsNaN(Maximum), dataMax, Maximum)
            If Double.IsNaN(ViewMin) OrElse Double.IsInfinity(ViewMin) Then ViewMin = 0
            If Double.IsNaN(ViewMax) OrElse Double.IsInfinity(ViewMax) Then ViewMax = ViewMin + 100
            If ViewMax <= ViewMin Then ViewMax = ViewMin + 1
            If Double.IsNaN(Minimum) OrElse Double.IsNaN(Maximum) Then
                Dim stepSize = StepValue()
                If Double.IsNaN(Minimum) Then ViewMin = Math.Floor(ViewMin / stepSize) * stepSize
                If Double.IsNaN(Maximum) Then ViewMax = Math.Ceiling(ViewMax / stepSize) * stepSize
                If ViewMax <= ViewMin Then ViewMax = ViewMin + stepSize
            End If
            PixelStart = start
            PixelEnd = [end]
        End Sub

        ''' <summary>
        ''' The distance between grid lines: Interval, or a round fifth of the range when there is none
        ''' or it would crowd the axis with more than 50 lines.
        ''' </summary>
        Friend Function StepValue() As Double
            If Interval > 0 AndAlso (ViewMax - ViewMin) / Interval <= 50 Then Return Interval
            Dim rough = (ViewMax - ViewMin) / 5
            Dim power = Math.Pow(10, Math.Floor(Math.Log10(rough)))
            For Each factor In {1, 2, 5, 10}
                If rough <= factor * power Then Return factor * power
            Next
            Return 10 * power
        End Function

        Friend Function ValueToPixel(value As Double) As Single
            Return CSng(PixelStart + (value - ViewMin) / (ViewMax - ViewMin) * (PixelEnd - PixelStart))
        End Function

        Public Function PixelPositionToValue(position As Double) As Double
            Return ViewMin + (position - PixelStart) / (PixelEnd - PixelStart) * (ViewMax - ViewMin)
        End Function
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Transparent
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle = GradientStyle.None
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property AxisX2 As New Axis
        Public Property AxisY2 As New Axis
        Public Property Position As New ElementPosition
        Public Property InnerPlotPosition As New ElementPosition

        Friend Bounds As RectangleF
        Friend PlotBounds As RectangleF

        Public ReadOnly Property Axes As Axis()
            Get
                Return {AxisX, AxisY, AxisX2, AxisY2}
            End Get
        End Property
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Property BackColor As Color = Color.Transparent
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property IsTextAutoFit As Boolean = True
        Public Property Position As New ElementPosition

        Friend Items As New List(Of KeyValuePair(Of RectangleF, Series))
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property Color As Color = Color.Empty
        Public Property Tag As Object
        ''' <summary>
        ''' MarkerStyle and MarkerSize here, like the marker settings on Series, are never read by
        ''' the drawing code, so no markers appear; the library chart draws a marker at each point
        ''' whose MarkerStyle is set.
        ''' </summary>
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public Property MarkerSize As Integer = 5

        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub

        Public Sub SetValueY(ParamArray yValue As Object())
            YValues = Array.ConvertAll(yValue, Function(v) Convert.ToDouble(v))
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint(Convert.ToDouble(xValue), Convert.ToDouble(yValue)))
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property Legend As String = ""
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        ''' <summary>
        ''' CustomProperties is only kept as text and never parsed, whereas the library chart reads
        ''' settings such as DoughnutRadius from this string.
        ''' </summary>
        Public Property CustomProperties As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property BackSecondaryColor As Color = Color.Empty
        ''' <summary>
        ''' ShadowColor and ShadowOffset are ignored, so no shadow is drawn; the library chart draws
        ''' an offset shadow behind the series when ShadowOffset is above zero.
        ''' </summary>
        Public Property ShadowColor As Color = Color.Empty
        Public Property ShadowOffset As Integer
        Public Property MarkerBorderWidth As Integer = 1
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStep As Integer = 1
        Public Property YAxisType As AxisType = AxisType.Primary
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class VerticalLineAnnotation
        Public Property AxisX As Axis
        Public Property IsInfinitive As Boolean
        Public Property ClipToChartArea As String = ""
        Public Property LineColor As Color = Color.Black
        Public Property LineWidth As Integer = 1
        Public Property X As Double = Double.NaN
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property Series As Series
        Public Property ChartArea As ChartArea
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Series As New Collection(Of Series)
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Annotations As New Collection(Of VerticalLineAnnotation)
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle = GradientStyle.None
        Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
        ''' <summary>
        ''' BorderlineDashStyle and BorderlineColor are stored but never drawn; the library chart
        ''' draws a border around the control when the dash style is not NotSet.
        ''' </summary>
        Public Property BorderlineColor As Color = Color.Black

        ' The real control redraws whenever its data changes; this one redraws on a short timer
        ' while it is visible.
        Private WithEvents RedrawTimer As New Timer With {.Interval = 100, .Enabled = True}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub RedrawTimer_Tick(sender As Object, e As EventArgs) Handles RedrawTimer.Tick
            If Visible Then Invalidate()
        End Sub

        Public Sub UpdateCursor()
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RedrawTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Render(e.Graphics)
        End Sub

        Public Sub SaveImage(imageFileName As String, format As ImageFormat)
            Using image As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                Using g = Graphics.FromImage(image)
                    Render(g)
                End Using
                ' Metafiles can't be encoded by Mono's System.Drawing: PNG data is written in
                ' their place, under the name given, and Image.FromFile reads it back.
                If format.Equals(ImageFormat.Emf) OrElse format.Equals(ImageFormat.Wmf) Then format = ImageFormat.Png
                image.Save(imageFileName, format)
            End Using
        End Sub

        ''' <summary>
        ''' Only legend items, the plotting area, the chart area or Nothing can come back, and
        ''' Series is set only for legend items; the library chart also reports data points, axes,
        ''' gridlines and titles under the cursor.
        ''' </summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            Layout()
            Dim result As New HitTestResult
            For Each legend In Legends
                For Each item In legend.Items
                    If item.Key.Contains(x, y) Then
                        result.ChartElementType = ChartElementType.LegendItem
                        result.Series = item.Value
                        Return result
                    End If
                Next
            Next
            For Each area In ChartAreas
                If area.Bounds.Contains(x, y) Then
                    result.ChartArea = area
                    result.ChartElementType = If(area.PlotBounds.Contains(x, y), ChartElementType.PlottingArea, ChartElementType.ChartArea)
                    Return result
                End If
            Next
            Return result
        End Function

        Private Function SeriesOf(area As ChartArea) As IEnumerable(Of Series)
            Return Series.Where(Function(s) s.ChartArea = area.Name OrElse ChartAreas.Count = 1)
        End Function

        ''' <summary>Places the areas, the plots, the axes' ranges and the legend entries.</summary>
        Private Shadows Sub Layout()
            Dim whole As New RectangleF(0, 0, Width, Height)
            For Each area In ChartAreas
                area.Bounds = area.Position.ToRectangle(whole, whole)
                Dim auto As New RectangleF(area.Bounds.X + area.Bounds.Width * 0.08F, area.Bounds.Y + area.Bounds.Height * 0.04F,
                                           area.Bounds.Width * 0.84F, area.Bounds.Height * 0.86F)
                area.PlotBounds = area.InnerPlotPosition.ToRectangle(area.Bounds, auto)
                Dim lines = SeriesOf(area).Where(Function(s) s.ChartType <> SeriesChartType.Doughnut).ToList()
                Dim allPoints = lines.SelectMany(Function(s) s.Points)
                Dim plot = area.PlotBounds
                area.AxisX.SetRange(MinOf(allPoints.Select(Function(p) p.XValue)), MaxOf(allPoints.Select(Function(p) p.XValue)), plot.Left, plot.Right)
                area.AxisX2.SetRange(area.AxisX.ViewMin, area.AxisX.ViewMax, plot.Left, plot.Right)
                For Each secondary In {False, True}
                    Dim ys = lines.Where(Function(s) (s.YAxisType = AxisType.Secondary) = secondary).SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0))
                    Dim axis = If(secondary, area.AxisY2, area.AxisY)
                    axis.SetRange(MinOf(ys), MaxOf(ys), plot.Bottom, plot.Top)
                    axis.Shown = axis.Enabled = AxisEnabled.True OrElse (axis.Enabled = AxisEnabled.Auto AndAlso ys.Any())
                Next
                area.AxisX.Shown = area.AxisX.Enabled <> AxisEnabled.False AndAlso lines.Any()
            Next
            For Each legend In Legends
                legend.Items.Clear()
                If Not legend.Enabled Then Continue For
                Dim auto As New RectangleF(whole.Width * 0.86F, whole.Height * 0.04F, whole.Width * 0.14F, whole.Height * 0.9F)
                Dim box = legend.Position.ToRectangle(whole, auto)
                Dim rowHeight = legend.Font.GetHeight() + 4
                Dim top = box.Top + 2
                For Each s In Series.Where(Function(i) i.Legend = legend.Name OrElse Legends.Count = 1)
                    legend.Items.Add(New KeyValuePair(Of RectangleF, Series)(New RectangleF(box.Left, top, box.Width, rowHeight), s))
                    top += rowHeight
                Next
            Next
        End Sub

        Private Shared Function MinOf(values As IEnumerable(Of Double)) As Double
            Dim finite = values.Where(Function(v) Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v))
            Return If(finite.Any(), finite.Min(), 0)
        End Function

        Private Shared Function MaxOf(values As IEnumerable(Of Double)) As Double
            Dim finite = values.Where(Function(v) Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v))
            Return If(finite.Any(), finite.Max(), 100)
        End Function

        Private Shared Function MakePen(color As Color, width As Single, style As ChartDashStyle) As Pen
            Dim pen As New Pen(color, width)
            Select Case style
                Case ChartDashStyle.Dash : pen.DashStyle = DashStyle.Dash
                Case ChartDashStyle.Dot : pen.DashStyle = DashStyle.Dot
                Case ChartDashStyle.DashDot : pen.DashStyle = DashStyle.DashDot
                Case ChartDashStyle.DashDotDot : pen.DashStyle = DashStyle.DashDotDot
            End Select
            Return pen
        End Function

        Private Shared Sub FillBack(g As Graphics, bounds As RectangleF, back As Color, secondary As Color, style As GradientStyle)
            If bounds.Width < 1 OrElse bounds.Height < 1 OrElse back.A = 0 Then Return
            If style = GradientStyle.VerticalCenter AndAlso secondary.A > 0 Then
                Using brush As New LinearGradientBrush(bounds, back, back, LinearGradientMode.Vertical)
                    brush.InterpolationColors = New ColorBlend With {.Colors = {back, secondary, back}, .Positions = {0, 0.5F, 1}}
                    g.FillRectangle(brush, bounds)
                End Using
            Else
                Using brush As New SolidBrush(back)
                    g.FillRectangle(brush, bounds)
                End Using
            End If
        End Sub

        Private Sub Render(g As Graphics)
            Layout()
            g.SmoothingMode = SmoothingMode.AntiAlias
            FillBack(g, New RectangleF(0, 0, Width, Height), BackColor, BackSecondaryColor, BackGradientStyle)
            For Each area In ChartAreas
                DrawArea(g, area)
            Next
            For Each legend In Legends
                DrawLegend(g, legend)
            Next
        End Sub

        Private Sub DrawArea(g As Graphics, area As ChartArea)
            Dim plot = area.PlotBounds
            FillBack(g, plot, area.BackColor, area.BackSecondaryColor, area.BackGradientStyle)
            Dim doughnuts = SeriesOf(area).Where(Function(s) s.ChartType = SeriesChartType.Doughnut)
            For Each s In doughnuts
                DrawDoughnut(g, s, area.Bounds)
            Next
            If doughnuts.Count() = SeriesOf(area).Count() AndAlso doughnuts.Any() Then Return
            ' AxisX2 is never drawn and MajorTickMark is never read; the library chart draws the
            ' secondary X axis when it is enabled and draws tick marks on each shown axis.
            For Each pair In {({area.AxisX, True}), ({area.AxisY, False}), ({area.AxisY2, False})}
                If DirectCast(pair(0), Axis).Shown Then DrawAxis(g, DirectCast(pair(0), Axis), CBool(pair(1)), plot, area.AxisY2 Is pair(0))
            Next
            Dim clip = g.Clip
            g.SetClip(plot)
            For Each s In SeriesOf(area).Where(Function(i) i.ChartType <> SeriesChartType.Doughnut)
                ' A series left at Color.Empty has alpha 0 and is skipped, and its legend swatch
                ' is transparent too; the library chart gives such a series a colour from its
                ' palette and draws it.
                If s.Color.A = 0 OrElse s.Points.Count < 2 Then Continue For
                Dim yAxis = If(s.YAxisType = AxisType.Secondary, area.AxisY2, area.AxisY)
                Dim pixels = s.Points.Where(Function(p) Not Double.IsNaN(p.YValues(0))).
                    Select(Function(p) New PointF(area.AxisX.ValueToPixel(p.XValue), yAxis.ValueToPixel(p.YValues(0)))).ToArray()
                If pixels.Length < 2 Then Continue For
                Using pen = MakePen(s.Color, s.BorderWidth, s.BorderDashStyle)
                    ' Spline series go through the same DrawLines call as Line series, so they
                    ' show straight segments rather than the smooth curves the library chart
                    ' draws.
                    g.DrawLines(pen, pixels)
                End Using
            Next
            ' IsInfinitive and ClipToChartArea are not read: each line spans the full plot height
            ' of every area being drawn, whereas the library chart draws a limited-height line
            ' unless IsInfinitive is set.
            For Each line In Annotations
                If line.AxisX Is Nothing OrElse Double.IsNaN(line.X) Then Continue For
                Dim x = line.AxisX.ValueToPixel(line.X)
                Using pen As New Pen(line.LineColor, line.LineWidth)
                    g.DrawLine(pen, x, plot.Top, x, plot.Bottom)
                End Using
            Next
            g.Clip = clip
        End Sub

        Private Sub DrawAxis(g As Graphics, axis As Axis, horizontal As Boolean, plot As RectangleF, secondary As Boolean)
            Dim stepSize = axis.StepValue()
            Dim first = Math.Ceiling(axis.ViewMin / stepSize) * stepSize
            Using grid = MakePen(axis.MajorGrid.LineColor, 1, axis.MajorGrid.LineDashStyle),
                  label As New SolidBrush(axis.LabelStyle.ForeColor),
                  line = MakePen(axis.LineColor, 1, axis.LineDashStyle)
                Dim value = first
                While value <= axis.ViewMax + stepSize / 1000
                    Dim p = axis.ValueToPixel(value)
                    Dim text = Math.Round(value, 6).ToString()
                    Dim size = g.MeasureString(text, Font)
                    If horizontal Then
                        If axis.MajorGrid.Enabled Then g.DrawLine(grid, p, plot.Top, p, plot.Bottom)
                        g.DrawString(text, Font, label, p - size.Width / 2, plot.Bottom + 2)
                    Else
                        If axis.MajorGrid.Enabled Then g.DrawLine(grid, plot.Left, p, plot.Right, p)
                        g.DrawString(text, Font, label, If(secondary, plot.Right + 2, plot.Left - size.Width - 2), p - size.Height / 2)
                    End If
                    value += stepSize
                End While
                If horizontal Then
                    g.DrawLine(line, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                Else
                    Dim x = If(secondary, plot.Right, plot.Left)
                    g.DrawLine(line, x, plot.Top, x, plot.Bottom)
                End If
            End Using
        End Sub

        Private Shared Sub DrawDoughnut(g As Graphics, s As Series, bounds As RectangleF)
            Dim total = s.Points.Sum(Function(p) Math.Max(p.YValues(0), 0))
            If total <= 0 Then Return
            Dim side = Math.Min(bounds.Width, bounds.Height) * 0.9F
            Dim thickness = side * 0.15F
            Dim ring As New RectangleF(bounds.X + (bounds.Width - side + thickness) / 2, bounds.Y + (bounds.Height - side + thickness) / 2,
                                       side - thickness, side - thickness)
            If ring.Width < 1 Then Return
            Dim angle = -90.0F
            For Each p In s.Points
                Dim sweep = CSng(Math.Max(p.YValues(0), 0) / total * 360)
                If sweep > 0 Then
                    Using pen As New Pen(If(p.Color.IsEmpty, s.Color, p.Color), thickness)
                        g.DrawArc(pen, ring, angle, sweep)
                    End Using
                End If
                angle += sweep
            Next
        End Sub

        Private Sub DrawLegend(g As Graphics, legend As Legend)
            If legend.Items.Count = 0 Then Return
            Dim first = legend.Items(0).Key
            Dim last = legend.Items(legend.Items.Count - 1).Key
            FillBack(g, RectangleF.Union(first, last), legend.BackColor, Color.Empty, GradientStyle.None)
            Using text As New SolidBrush(legend.ForeColor)
                For Each item In legend.Items
                    Dim r = item.Key
                    Dim swatch As New RectangleF(r.X + 2, r.Y + r.Height / 2 - 2, 16, 4)
                    Using brush As New SolidBrush(item.Value.Color)
                        g.FillRectangle(brush, swatch)
                    End Using
                    g.DrawString(item.Value.Name, legend.Font, text, r.X + 22, r.Y + 2)
                Next
            End Using
        End Sub
    End Class

End Namespace
