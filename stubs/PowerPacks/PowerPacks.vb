' Stand-in for the Visual Basic PowerPacks shapes (ShapeContainer, RectangleShape), which can't be
' had here. Only the members the program's designer sets: the container draws the border of each
' rectangle on it and hands clicks on to them.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Name As String
        Public BackColor As Color
        Public BorderColor As Color
        Public FillColor As Color
        Public Location As Point
        Public Size As Size
        Public Event Click As EventHandler

        Friend Sub OnClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape
    End Class

    Public Class ShapeContainer
        Inherits UserControl
        Public ReadOnly Shapes As New List(Of Shape)


        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each s As Shape In Shapes
                If New Rectangle(s.Location, s.Size).Contains(e.Location) Then s.OnClick(e)
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                Using p As New Pen(s.BorderColor)
                    e.Graphics.DrawRectangle(p, New Rectangle(s.Location, s.Size - New Size(1, 1)))
                End Using
            Next
        End Sub
    End Class

End Namespace
