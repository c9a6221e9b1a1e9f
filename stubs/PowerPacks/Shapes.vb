' Stand-in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, RectangleShape), which is
' not to be had here: a ShapeContainer is a transparent control that paints the rectangles it holds,
' each filled with its BackColor and outlined with its BorderColor and BorderWidth.
Namespace Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BackColor As Color = SystemColors.Control
        Public Property BorderColor As Color = SystemColors.ControlText
        Public Property BorderWidth As Integer = 1
        Public Property Location As Point
        Public Property Size As Size

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Dim r As New Rectangle(Location, Size)
            ' This always fills with BackColor, while the library fills only when BackStyle is
            ' Opaque, which is not its default.
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, r)
            End Using
            Using p As New Pen(BorderColor, BorderWidth)
                p.Alignment = Drawing2D.PenAlignment.Inset
                g.DrawRectangle(p, r)
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly Owner As ShapeContainer

        Friend Sub New(ByVal container As ShapeContainer)
            Owner = container
        End Sub

        Public Sub AddRange(ByVal items() As Shape)
            For Each s As Shape In items
                Add(s)
            Next
            Owner.Invalidate()
        End Sub
    End Class
End Namespace
