' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had on this machine.
' It holds only the members that the designer files of NightBar use, and it really draws
' the shapes: a ShapeContainer paints each shape in its Shapes list.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property BackColor As Color
        Public Property BackStyle As BackStyle
        Public Property FillGradientColor As Color
        Public Property SelectionColor As Color
        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Dim bounds As New Rectangle(Location, Size)
            If BackStyle = BackStyle.Opaque Then
                Using fill As New SolidBrush(BackColor)
                    g.FillRectangle(fill, bounds)
                End Using
            End If
            g.DrawRectangle(Pens.Black, bounds)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
