' Stand-in for the PowerPacks shapes, which are not to be had here: a container that paints its line shapes.
Namespace Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each linea In Shapes.OfType(Of LineShape)()
                e.Graphics.DrawLine(Pens.Gray, linea.X1, linea.Y1, linea.X2, linea.Y2)
            Next
        End Sub
    End Class
End Namespace
