' Stand-in for DmitryBrant.CustomControls.SevenSegmentArray, which no registry here serves: a row
' of seven-segment digits, written from what PanelForm sets on it.

Namespace DmitryBrant.CustomControls

    Public Class SevenSegmentArray
        Inherits Control

        ' Lit segments a-g (bit 0 = a, top; then b, c clockwise, d bottom, e, f, g middle).
        Private Shared ReadOnly Patterns As New Dictionary(Of Char, Integer) From {
            {"0"c, &H3F}, {"1"c, &H6}, {"2"c, &H5B}, {"3"c, &H4F}, {"4"c, &H66}, {"5"c, &H6D},
            {"6"c, &H7D}, {"7"c, &H7}, {"8"c, &H7F}, {"9"c, &H6F}, {"-"c, &H40}, {" "c, 0}}

        Private _value As String = ""
        Private _count As Integer = 4

        Public Property ColorBackground As Color = Color.Black
        Public Property ColorDark As Color = Color.DimGray
        Public Property ColorLight As Color = Color.Red
        Public Property DecimalShow As Boolean = True
        Public Property ElementPadding As Padding = New Padding(4)
        Public Property ElementWidth As Integer = 10
        Public Property ItalicFactor As Single

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ArrayCount As Integer
            Get
                Return _count
            End Get
            Set(value As Integer)
                _count = Math.Max(1, value)
                Invalidate()
            End Set
        End Property

        Public Property Value As String
            Get
                Return _value
            End Get
            Set(value As String)
                _value = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Splits Value into one segment pattern per digit; a "." lights the point of the digit
        ''' before it. Characters that are no digit show blank.
        ''' </summary>
        Private Function DigitCells() As List(Of KeyValuePair(Of Integer, Boolean))
            Dim list As New List(Of KeyValuePair(Of Integer, Boolean))
            For Each c As Char In _value
                If c = "."c AndAlso DecimalShow AndAlso list.Count > 0 Then
                    list(list.Count - 1) = New KeyValuePair(Of Integer, Boolean)(list(list.Count - 1).Key, True)
                ElseIf list.Count < _count Then
                    Dim bits As Integer = 0
                    Patterns.TryGetValue(c, bits)
                    list.Add(New KeyValuePair(Of Integer, Boolean)(bits, False))
                End If
            Next
            While list.Count < _count
                list.Add(New KeyValuePair(Of Integer, Boolean)(0, False))
            End While
            Return list
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(ColorBackground)
            Dim cellW As Single = CSng(Width) / _count
            Dim cells = DigitCells()
            For i As Integer = 0 To _count - 1
                Dim box As New RectangleF(i * cellW + ElementPadding.Left, ElementPadding.Top,
                                          cellW - ElementPadding.Horizontal, Height - ElementPadding.Vertical)
                DrawDigit(g, box, cells(i).Key, cells(i).Value)
            Next
        End Sub

        Private Sub DrawDigit(g As Graphics, box As RectangleF, bits As Integer, point As Boolean)
            ' Segment thickness follows ElementWidth, scaled to the room of one digit.
            Dim t As Single = Math.Max(1.0F, Math.Min(box.Width, box.Height) * ElementWidth / 50.0F)
            Dim w As Single = box.Width - t * 1.5F
            Dim h As Single = (box.Height - t) / 2
            Dim x0 As Single = box.Left, y0 As Single = box.Top
            ' a b c d e f g as rectangles: x, y, width, height.
            Dim segs As RectangleF() = {
                New RectangleF(x0 + t, y0, w - 2 * t, t),
                New RectangleF(x0 + w - t, y0 + t / 2, t, h),
                New RectangleF(x0 + w - t, y0 + h + t / 2, t, h),
                New RectangleF(x0 + t, y0 + 2 * h, w - 2 * t, t),
                New RectangleF(x0, y0 + h + t / 2, t, h),
                New RectangleF(x0, y0 + t / 2, t, h),
                New RectangleF(x0 + t, y0 + h, w - 2 * t, t)}
            Using lit As New SolidBrush(ColorLight), dark As New SolidBrush(ColorDark)
                Dim state = g.Save()
                ' ItalicFactor slants the digit: the top leans right by that share of its height.
                g.Transform = New Matrix(1, 0, -ItalicFactor, 1, ItalicFactor * (y0 + box.Height), 0)
                For s As Integer = 0 To 6
                    g.FillRectangle(If((bits And (1 << s)) <> 0, lit, dark), segs(s))
                Next
                If DecimalShow Then
                    g.FillEllipse(If(point, lit, dark), x0 + w + t * 0.25F, y0 + 2 * h, t, t)
                End If
                g.Restore(state)
            End Using
        End Sub
    End Class
End Namespace
