' Stand-in for Microsoft.VisualBasic.PowerPacks, which no package registry here serves. It holds only
' the members that Main.Designer.vb calls: a container control that draws its line shapes.
Namespace Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String

        Friend MustOverride Sub Draw(ByVal graphics As System.Drawing.Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal graphics As System.Drawing.Graphics)
            graphics.DrawLine(System.Drawing.Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Public Sub AddRange(ByVal shapes As Shape())
            For Each item As Shape In shapes
                Add(item)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Shape coordinates are taken relative to this control, which paints them over its background.
    ''' </summary>
    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control
        Public ReadOnly Property Shapes As New ShapeCollection

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class
End Namespace
