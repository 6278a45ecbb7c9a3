' Stand-in for the shapes of Microsoft.VisualBasic.PowerPacks, which cannot be had here: a
' container control that paints the outlines of its rectangles, with only the members the designers use.
Namespace Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BackColor As Color
        Public Property FillColor As Color

        Friend MustOverride Sub Draw(ByVal graphics As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        ' No fill style is set by the designers, so only the border is drawn.
        Friend Overrides Sub Draw(ByVal graphics As Graphics)
            Using pen As New Pen(BorderColor)
                graphics.DrawRectangle(pen, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class
End Namespace
