' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had on this machine. It holds
' only what Form1.Designer.vb calls: a ShapeContainer that draws its line shapes on itself.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Cursor As Cursor
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property BorderWidth As Integer = 1
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits UserControl
        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each line As LineShape In Shapes
                Using pen As New Pen(ForeColor, line.BorderWidth)
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                End Using
            Next
        End Sub
    End Class
End Namespace
