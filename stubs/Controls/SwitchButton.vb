' Stand-in for DevComponents.DotNetBar.Controls.SwitchButton and the few DotNetBar types that
' PanelForm's designer names, which no registry here serves: an ON/OFF switch, written from its
' callers.

Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    ''' <summary>The style object behind SwitchButton.BackgroundStyle.</summary>
    Public Class CornerStyle
        Public Property CornerType As eCornerType
    End Class

    Namespace Controls

        Public Class SwitchButton
            Inherits Control

            Private _value As Boolean

            Public ReadOnly Property BackgroundStyle As New CornerStyle
            Public Property BorderColor As Color = Color.Gray
            Public Property OffBackColor As Color = Color.White
            Public Property OffTextColor As Color = Color.Black
            Public Property OnBackColor As Color = Color.LightGreen
            Public Property OnTextColor As Color = Color.Black
            Public Property Style As eDotNetBarStyle
            Public Property SwitchBackColor As Color = Color.Silver
            Public Property SwitchBorderColor As Color = Color.Gray
            Public Property SwitchFont As Font = Control.DefaultFont
            Public Property SwitchWidth As Integer = 20

            Public Sub New()
                SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            End Sub

            ''' <summary>Setting the state from code raises no Click.</summary>
            Public Property Value As Boolean
                Get
                    Return _value
                End Get
                Set(value As Boolean)
                    _value = value
                    Invalidate()
                End Set
            End Property

            ''' <summary>Click is raised while Value still holds the state from before the click.</summary>
            Protected Overrides Sub OnClick(e As EventArgs)
                MyBase.OnClick(e)
                Value = Not Value
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                Dim g As Graphics = e.Graphics
                Dim all As New Rectangle(0, 0, Width - 1, Height - 1)
                ' The switch part stands on the right when on and on the left when off; the word
                ' fills the rest.
                Dim knob As New Rectangle(If(_value, Width - SwitchWidth - 1, 0), 0, SwitchWidth, Height - 1)
                Dim text As New Rectangle(If(_value, 0, SwitchWidth), 0, Width - SwitchWidth, Height)
                Using back As New SolidBrush(If(_value, OnBackColor, OffBackColor)),
                      sBack As New SolidBrush(SwitchBackColor), sBorder As New Pen(SwitchBorderColor), border As New Pen(BorderColor)
                    g.FillRectangle(back, all)
                    TextRenderer.DrawText(g, If(_value, "ON", "OFF"), SwitchFont, text, If(_value, OnTextColor, OffTextColor),
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                    g.FillRectangle(sBack, knob)
                    g.DrawRectangle(sBorder, knob)
                    g.DrawRectangle(border, all)
                End Using
            End Sub
        End Class
    End Namespace
End Namespace
