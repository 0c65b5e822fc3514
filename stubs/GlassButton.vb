' Stand-in for the GlassButton control library, a third-party Windows Forms button that no package
' registry serves. It keeps only the members that the designers set, and paints a plain button:
' ButtonColor with TextColor, or the Hover, Down or Disabled pair while the mouse is over it, while
' it is pressed, or while it is disabled.
Namespace Global.GlassButton
    Public Class GlassButton
        Inherits System.Windows.Forms.Button

        Public Property ButtonColor As Color
        Public Property ButtonColorDisabled As Color
        Public Property ButtonColorDown As Color
        Public Property ButtonColorHover As Color
        Public Property TextColor As Color
        Public Property TextColorDisabled As Color
        Public Property TextColorDown As Color
        Public Property TextColorHover As Color
        Public Property TextPadding_X As Integer
        Public Property TextPadding_Y As Integer

        Private hover As Boolean
        Private down As Boolean

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim back As Color = ButtonColor
            Dim fore As Color = TextColor
            If Not Enabled Then
                back = ButtonColorDisabled
                fore = TextColorDisabled
            ElseIf down Then
                back = ButtonColorDown
                fore = TextColorDown
            ElseIf hover Then
                back = ButtonColorHover
                fore = TextColorHover
            End If
            e.Graphics.Clear(back)
            Dim area As New Rectangle(TextPadding_X, TextPadding_Y, Width - 2 * TextPadding_X, Height - 2 * TextPadding_Y)
            TextRenderer.DrawText(e.Graphics, Text, Font, area, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            hover = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            hover = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            down = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            down = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub
    End Class
End Namespace
