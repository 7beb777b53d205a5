' Stand-in for the PowerPacks shapes: a container control that draws the lines put in it.

''' <summary>A shape drawn by the ShapeContainer that holds it.</summary>
Public MustInherit Class Shape
    Public Property Name As String

    Friend MustOverride Sub Draw(ByVal graphic As Graphics)
End Class

''' <summary>A straight line from (X1, Y1) to (X2, Y2), in the container's coordinates.</summary>
Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal graphic As Graphics)
        graphic.DrawLine(Pens.Black, X1, Y1, X2, Y2)
    End Sub
End Class

''' <summary>A see-through control that paints its shapes over its parent's background.</summary>
Public Class ShapeContainer
    Inherits UserControl

    Public ReadOnly Property Shapes As New List(Of Shape)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            item.Draw(e.Graphics)
        Next
    End Sub
End Class
