' Stand-in for Visual Basic PowerPacks' ShapeContainer and LineShape, which cannot be had here.
' The container is a control that draws each line shape it holds.
Namespace Microsoft.VisualBasic.PowerPacks
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class
End Namespace
