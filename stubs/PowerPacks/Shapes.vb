' Stand-in for the line shapes of Microsoft.VisualBasic.PowerPacks, which is not to be had:
' a ShapeContainer control that draws the LineShapes added to it.

Public MustInherit Class Shape
    Public Property Name As String

    Friend MustOverride Sub Draw(g As Graphics)
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(g As Graphics)
        g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s In Shapes
            s.Draw(e.Graphics)
        Next
    End Sub
End Class
