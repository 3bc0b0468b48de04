' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here: only the members that
' information.Designer.vb calls. The container draws the outline of each rectangle shape.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class Shape
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property Location As System.Drawing.Point
        Public Property Name As String
        Public Property Size As System.Drawing.Size
    End Class

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property Shapes As New System.Collections.Generic.List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each rectangle As RectangleShape In Shapes.OfType(Of RectangleShape)()
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, New System.Drawing.Rectangle(rectangle.Location, rectangle.Size))
            Next
        End Sub
    End Class

End Namespace
