' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono build throws in
' Chart.BeginInit: a line chart with the members that Form1's and PanelForm's designers and code use.
' Properties that only style the real chart are kept and left out of the drawing.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' The real ChartColorPalette has more palettes than these four, such as Bright and Pastel, so
    ''' only these four can be chosen with this stub.
    ''' </summary>
    Public Enum ChartColorPalette
        None
        Berry
        EarthTones
        SemiTransparent
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        Dot
        Solid
    End Enum

    Public Enum ChartImageAlignmentStyle
        TopLeft
        BottomLeft
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum GradientStyle
        None
        HorizontalCenter
    End Enum

    <Flags>
    Public Enum LabelAutoFitStyles
        None = 0
    End Enum

    ''' <summary>
    ''' The real SeriesChartType has many more types, such as Point, Column and Area; this stub has
    ''' only these two and draws both as the same plain line.
    ''' </summary>
    Public Enum SeriesChartType
        Line
        FastLine
    End Enum

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Gray
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 7)
        Public Property IsEndLabelVisible As Boolean = True
    End Class

    Public Class Axis
        Public Property IsLabelAutoFit As Boolean = True
        Public Property IsStartedFromZero As Boolean = True
        Public Property LabelAutoFitStyle As LabelAutoFitStyles
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark With {.Enabled = False}
        ''' <summary>NaN (the default) scales the axis to the data.</summary>
        Public Property Maximum As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
    End Class

    Public Class Cursor
        Public Property IsUserSelectionEnabled As Boolean
        ''' <summary>The X range marked by the last drag, as point indexes; NaN while none.</summary>
        Public Property SelectionStart As Double = Double.NaN
        Public Property SelectionEnd As Double = Double.NaN
    End Class

    Public Class ChartArea
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public Property BackColor As Color = Color.White
        Public Property BackImageTransparentColor As Color
        Public Property BorderColor As Color = Color.Black
        Public Property BorderDashStyle As ChartDashStyle
        Public Property Name As String = ""
        Public Property ShadowColor As Color
    End Class

    Public Class Legend
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color = Color.Transparent
        Public Property DockedToChartArea As String = ""
        Public Property Docking As Docking = Docking.Right
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 8)
        Public Property ForeColor As Color = Color.Black
        Public Property IsTextAutoFit As Boolean = True
        Public Property Name As String = ""
        Public Property TitleBackColor As Color
        Public Property TitleForeColor As Color
    End Class

    Public Class DataPoint
        Public Property XValue As Object
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Collections.ObjectModel.Collection(Of DataPoint)

        ''' <summary>
        ''' Adds a point. Y may be a number or its text in invariant form; text that is no number
        ''' (such as "nan") makes an empty point, which the line skips.
        ''' </summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Dim y As Double
            If Not Double.TryParse(Convert.ToString(yValue, Globalization.CultureInfo.InvariantCulture),
                                   Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, y) Then
                y = Double.NaN
            End If
            Add(New DataPoint With {.XValue = xValue, .YValue = y})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Font As Font
        Public Property LabelBackColor As Color
        Public Property LabelBorderColor As Color
        Public Property LabelForeColor As Color
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property MarkerBorderColor As Color
        Public Property MarkerColor As Color
        Public Property MarkerImageTransparentColor As Color
        Public Property Name As String = ""
        Public Property Palette As ChartColorPalette
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collections.ObjectModel.Collection(Of Series)

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each s As Series In Me
                    If s.Name = name Then Return s
                Next
                Throw New ArgumentException("No series named " & name)
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        ' Line colours per palette.
        Private Shared ReadOnly PaletteColors As New Dictionary(Of ChartColorPalette, Color) From {
            {ChartColorPalette.None, Color.RoyalBlue}, {ChartColorPalette.Berry, Color.BlueViolet},
            {ChartColorPalette.EarthTones, Color.Peru}, {ChartColorPalette.SemiTransparent, Color.Tomato}}

        Private dragFrom As Integer = -1

        ''' <summary>
        ''' The real Chart keeps its areas and legends in named collections that can also be indexed
        ''' by name; these plain lists take only an index.
        ''' </summary>
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BackSecondaryColor As Color
        Public Property BorderlineColor As Color
        Public Property Palette As ChartColorPalette

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>The plot: the control less a margin for the labels at the left and the bottom.</summary>
        Private ReadOnly Property PlotArea As Rectangle
            Get
                Return New Rectangle(28, 6, Math.Max(1, Width - 36), Math.Max(1, Height - 22))
            End Get
        End Property

        Private Function PointCount() As Integer
            Return If(Series.Count = 0, 0, Series(0).Points.Count)
        End Function

        ''' <summary>The point index under a pixel column of the plot.</summary>
        Private Function IndexAt(x As Integer) As Integer
            Dim n As Integer = PointCount()
            If n < 2 Then Return 0
            Return CInt(Math.Round(Math.Max(0, Math.Min(1, (x - PlotArea.Left) / CDbl(PlotArea.Width))) * (n - 1)))
        End Function

        Private Function XAt(index As Double, n As Integer) As Single
            Return CSng(PlotArea.Left + If(n < 2, 0, PlotArea.Width * index / (n - 1)))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            ' Only the first chart area is drawn here, while the real chart lays out and draws
            ' every area in ChartAreas.
            If ChartAreas.Count = 0 Then Return
            Dim area As ChartArea = ChartAreas(0)
            Dim plot As Rectangle = PlotArea
            Using back As New SolidBrush(area.BackColor), axisPen As New Pen(area.AxisX.LineColor), grid As New Pen(area.AxisY.MajorGrid.LineColor)
                g.FillRectangle(back, plot)
                ' These three lines at the quarters of the height are always drawn, whatever
                ' MajorGrid.Enabled holds; the real chart leaves out a disabled grid and spaces
                ' its lines by the axis interval.
                For i As Integer = 1 To 3
                    g.DrawLine(grid, plot.Left, plot.Top + plot.Height * i \ 4, plot.Right, plot.Top + plot.Height * i \ 4)
                Next
                g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            End Using

            Dim n As Integer = PointCount()
            If area.CursorX.IsUserSelectionEnabled AndAlso Not Double.IsNaN(area.CursorX.SelectionStart) Then
                Dim x1 As Single = XAt(Math.Min(area.CursorX.SelectionStart, area.CursorX.SelectionEnd), n)
                Dim x2 As Single = XAt(Math.Max(area.CursorX.SelectionStart, area.CursorX.SelectionEnd), n)
                Using sel As New SolidBrush(Color.FromArgb(80, Color.LightSkyBlue))
                    g.FillRectangle(sel, x1, plot.Top, Math.Max(2, x2 - x1), plot.Height)
                End Using
            End If

            ' Y runs over the data, or over AxisY.Minimum/Maximum where they are set.
            Dim values As New List(Of Double)
            For Each s As Series In Series
                For Each p As DataPoint In s.Points
                    If Not Double.IsNaN(p.YValue) Then values.Add(p.YValue)
                Next
            Next
            ' With Minimum left at NaN, the low end is the smallest Y value and IsStartedFromZero
            ' is ignored. The real axis starts at zero by default when all values are positive.
            ' For values from 11.8 to 12.6, this stub spans 11.8 to 12.6, while the real chart
            ' spans from 0.
            Dim lo As Double = If(Double.IsNaN(area.AxisY.Minimum), If(values.Count = 0, 0, Linq.Enumerable.Min(values)), area.AxisY.Minimum)
            Dim hi As Double = If(Double.IsNaN(area.AxisY.Maximum), If(values.Count = 0, 1, Linq.Enumerable.Max(values)), area.AxisY.Maximum)
            If hi - lo < 0.000001 Then
                lo -= 1
                hi += 1
            End If

            Dim labelFont As Font = area.AxisX.LabelStyle.Font
            Using textBrush As New SolidBrush(ForeColor)
                ' Only the two ends of each axis are labelled here; the real chart puts labels at
                ' intervals along both axes.
                g.DrawString(hi.ToString("0.#"), labelFont, textBrush, 0, plot.Top)
                g.DrawString(lo.ToString("0.#"), labelFont, textBrush, 0, plot.Bottom - 10)
                If n > 0 Then
                    g.DrawString(Convert.ToString(Series(0).Points(0).XValue), labelFont, textBrush, plot.Left, plot.Bottom + 2)
                    Dim last As String = Convert.ToString(Series(0).Points(n - 1).XValue)
                    g.DrawString(last, labelFont, textBrush, plot.Right - g.MeasureString(last, labelFont).Width, plot.Bottom + 2)
                End If

                Dim legendY As Single = plot.Top + 2
                For Each s As Series In Series
                    ' Every series is drawn in the one colour of the chart's Palette; the real
                    ' chart gives each series its own colour from the palette.
                    Using line As New Pen(PaletteColors(Palette), 2)
                        Dim previous As PointF? = Nothing
                        For i As Integer = 0 To s.Points.Count - 1
                            Dim y As Double = s.Points(i).YValue
                            If Double.IsNaN(y) Then
                                previous = Nothing
                                Continue For
                            End If
                            Dim here As New PointF(XAt(i, s.Points.Count), CSng(plot.Bottom - (Math.Max(lo, Math.Min(hi, y)) - lo) / (hi - lo) * plot.Height))
                            If previous.HasValue Then g.DrawLine(line, previous.Value, here) Else g.FillRectangle(line.Brush, here.X - 1, here.Y - 1, 3, 3)
                            previous = here
                        Next
                        Dim legend As Legend = Linq.Enumerable.FirstOrDefault(Legends, Function(l) l.Name = s.Legend)
                        Using legendBrush As New SolidBrush(If(legend Is Nothing, ForeColor, legend.ForeColor))
                            Dim font As Font = If(legend Is Nothing, labelFont, legend.Font)
                            Dim size As SizeF = g.MeasureString(s.LegendText, font)
                            ' The legend always goes at the top right inside the plot, and
                            ' Docking, Alignment and DockedToChartArea are ignored; the real chart
                            ' places its legend by them.
                            g.DrawLine(line, plot.Right - size.Width - 14, legendY + size.Height / 2, plot.Right - size.Width - 4, legendY + size.Height / 2)
                            g.DrawString(s.LegendText, font, legendBrush, plot.Right - size.Width - 2, legendY)
                            legendY += size.Height
                        End Using
                    End Using
                Next
            End Using
        End Sub

        ' Where the first area allows it, a drag across the plot marks an X range.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If ChartAreas.Count > 0 AndAlso ChartAreas(0).CursorX.IsUserSelectionEnabled AndAlso e.Button = MouseButtons.Left Then
                dragFrom = IndexAt(e.X)
                ChartAreas(0).CursorX.SelectionStart = dragFrom
                ChartAreas(0).CursorX.SelectionEnd = dragFrom
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragFrom >= 0 Then
                ChartAreas(0).CursorX.SelectionEnd = IndexAt(e.X)
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            dragFrom = -1
        End Sub
    End Class
End Namespace
