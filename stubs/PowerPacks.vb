' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry serves: only the line shapes that
' modifystruct.Designer.vb places. The container is a plain control that draws its lines.
Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each l As LineShape In Shapes.OfType(Of LineShape)()
                e.Graphics.DrawLine(Pens.Black, l.X1, l.Y1, l.X2, l.Y2)
            Next
        End Sub
    End Class
End Namespace
