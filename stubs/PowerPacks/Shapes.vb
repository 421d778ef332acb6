' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry serves: only the members that
' Form1's designer uses. ShapeContainer paints its lines in their BorderColor and BorderWidth.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property BorderColor As System.Drawing.Color = System.Drawing.SystemColors.WindowText
        Public Property BorderWidth As Integer = 1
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
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property Shapes As New System.Collections.Generic.List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            ' Every entry is cast to LineShape, so other shapes throw; PowerPacks also draws ovals
            ' and rectangles.
            For Each line As LineShape In Shapes
                Using pen As New System.Drawing.Pen(line.BorderColor, line.BorderWidth)
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                End Using
            Next
        End Sub
    End Class

End Namespace
