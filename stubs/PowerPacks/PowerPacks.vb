' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here. It holds only what
' PasswordStrength.Designer.vb uses: a ShapeContainer that draws the line shapes it holds.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Line As LineShape In Shapes
                Using LinePen As New Pen(Line.BorderColor)
                    e.Graphics.DrawLine(LinePen, Line.X1, Line.Y1, Line.X2, Line.Y2)
                End Using
            Next
        End Sub

        ' The form scales its controls to the screen's font; the lines go with them.
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each Line As LineShape In Shapes
                Line.X1 *= factor.Width : Line.X2 *= factor.Width
                Line.Y1 *= factor.Height : Line.Y2 *= factor.Height
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
    End Class
End Namespace
