' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: only the members
' that src/Form1.Designer.vb uses. A ShapeContainer holds line shapes and draws each one on
' its surface.

Public MustInherit Class Shape
    Inherits System.ComponentModel.Component

    Public Property Name As String

    Friend MustOverride Sub Draw(ByVal g As System.Drawing.Graphics)
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As System.Drawing.Graphics)
        g.DrawLine(System.Drawing.Pens.Black, X1, Y1, X2, Y2)
    End Sub
End Class

Public Class ShapeContainer
    Inherits System.Windows.Forms.Control

    Public ReadOnly Property Shapes As New System.Collections.Generic.List(Of Shape)

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            item.Draw(e.Graphics)
        Next
    End Sub
End Class
