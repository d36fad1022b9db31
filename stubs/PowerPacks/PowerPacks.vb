' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here: only the shapes that
' MainWindow uses, a line drawn by the container that holds it.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Event Click As EventHandler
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
            For Each line As LineShape In Shapes.OfType(Of LineShape)()
                e.Graphics.DrawLine(Pens.Black, line.X1, line.Y1, line.X2, line.Y2)
            Next
        End Sub
    End Class

End Namespace
