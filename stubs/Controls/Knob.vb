' Stand-in for AuSharp.Knob, which no registry here serves: a round knob from 0 to Maximum, written
' from what PanelForm sets and handles on it.

Namespace AuSharp

    Public Class Knob
        Inherits Control

        ' The marker sweeps 270 degrees, from lower left (0) clockwise to lower right (Maximum).
        Private Const StartAngle As Double = 135
        Private Const Sweep As Double = 270

        Private _value As Integer
        Private _maximum As Integer = 100
        Private dragging As Boolean

        Public Event ValueChanged As EventHandler

        Public Property KnobColor As Color = Color.DarkGray
        Public Property KnobRadius As Integer = 20
        Public Property MarkerColor As Color = Color.Red
        Public Property TickColor As Color = Color.LightGray

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = Math.Max(1, value)
                If _value > _maximum Then Me.Value = _maximum
                Invalidate()
            End Set
        End Property

        ''' <summary>Every change, from the mouse or from code, raises ValueChanged.</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                value = Math.Max(0, Math.Min(_maximum, value))
                If value <> _value Then
                    _value = value
                    Invalidate()
                    RaiseEvent ValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Private ReadOnly Property Centre As PointF
            Get
                Return New PointF(Width / 2.0F, Height / 2.0F)
            End Get
        End Property

        Private Function PointAt(angle As Double, radius As Single) As PointF
            Dim r As Double = angle * Math.PI / 180
            Return New PointF(CSng(Centre.X + radius * Math.Cos(r)), CSng(Centre.Y + radius * Math.Sin(r)))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(BackColor)
            Dim r As Single = KnobRadius
            Using tick As New Pen(TickColor), body As New SolidBrush(KnobColor), marker As New Pen(MarkerColor, 3)
                For i As Integer = 0 To 10
                    Dim a As Double = StartAngle + Sweep * i / 10
                    g.DrawLine(tick, PointAt(a, r - 2), PointAt(a, r + 2))
                Next
                g.FillEllipse(body, Centre.X - r + 4, Centre.Y - r + 4, 2 * r - 8, 2 * r - 8)
                g.DrawLine(marker, PointAt(StartAngle + Sweep * _value / _maximum, r / 4), PointAt(StartAngle + Sweep * _value / _maximum, r - 6))
            End Using
        End Sub

        ''' <summary>Sets Value from the angle of a point round the centre.</summary>
        Private Sub SetFromPoint(p As Point)
            Dim a As Double = Math.Atan2(p.Y - Centre.Y, p.X - Centre.X) * 180 / Math.PI
            Dim fromStart As Double = (a - StartAngle + 720) Mod 360
            ' The dead zone at the bottom goes to the nearer end.
            If fromStart > Sweep Then fromStart = If(fromStart > Sweep + (360 - Sweep) / 2, 0, Sweep)
            Value = CInt(Math.Round(fromStart / Sweep * _maximum))
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then
                dragging = True
                SetFromPoint(e.Location)
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragging Then SetFromPoint(e.Location)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            dragging = False
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Value += Math.Sign(e.Delta) * Math.Max(1, _maximum \ 50)
        End Sub
    End Class
End Namespace
