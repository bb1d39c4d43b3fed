' Stand-in for Microsoft.VisualBasic.PowerPacks, which no package registry here serves: only the
' members that MainForm.Designer.vb calls. The container draws its line shapes on itself.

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
            For Each Line As LineShape In Shapes.OfType(Of LineShape)()
                e.Graphics.DrawLine(SystemPens.WindowText, Line.X1, Line.Y1, Line.X2, Line.Y2)
            Next
        End Sub
    End Class

End Namespace
