' Stand-in for Microsoft.VisualBasic.PowerPacks (no package registry serves it): only the shape
' members the program's designer code uses. A ShapeContainer is a plain control that draws its
' line shapes.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Friend Overridable Sub Draw(ByVal g As Graphics)
        End Sub

        Friend Overridable Sub Scale(ByVal factor As SizeF)
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub

        Friend Overrides Sub Scale(ByVal factor As SizeF)
            X1 = CInt(X1 * factor.Width)
            X2 = CInt(X2 * factor.Width)
            Y1 = CInt(Y1 * factor.Height)
            Y2 = CInt(Y2 * factor.Height)
        End Sub
    End Class

    ''' <summary>Declared by a form but never placed, so it has no members of its own.</summary>
    Public Class OvalShape
        Inherits Shape
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        ' The shapes scale with the container when the form scales to its font.
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In Shapes
                s.Scale(factor)
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
