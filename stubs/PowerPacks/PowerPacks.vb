' Stand-in for Microsoft.VisualBasic.PowerPacks (line and rectangle shapes), which cannot be had:
' a ShapeContainer is a control that draws the lines and rectangles added to its Shapes.
Imports System.ComponentModel

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits Component

        Public Property Name As String = ""
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawRectangle(pen, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
        End Sub

        ''' <summary>
        ''' Shapes is a plain list, so adding a shape or changing one does not repaint the
        ''' container. The PowerPacks ShapeCollection sets each shape's Parent and redraws it.
        ''' </summary>
        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
