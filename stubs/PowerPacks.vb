' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not served for Mono: just what
' start.Designer.vb uses. The ShapeContainer paints its rectangles on its parent's background
' and scales them together with itself.
Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BackStyle As BackStyle
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer = 1
        Public Property Location As Point
        Public Property Size As Size
        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape
        Friend Overrides Sub Draw(g As Graphics)
            Dim bounds As New Rectangle(Location, Size)
            If BackStyle = BackStyle.Opaque Then
                Using brush As New SolidBrush(BackColor)
                    g.FillRectangle(brush, bounds)
                End Using
            End If
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawRectangle(pen, bounds)
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        ''' <summary>
        ''' Shapes is a plain list here, whereas PowerPacks uses a ShapeCollection that sets each
        ''' added shape's Parent; this stub sets no Parent.
        ''' </summary>
        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each item As Shape In Shapes
                item.Location = New Point(CInt(item.Location.X * factor.Width), CInt(item.Location.Y * factor.Height))
                item.Size = New Size(CInt(item.Size.Width * factor.Width), CInt(item.Size.Height * factor.Height))
            Next
        End Sub
    End Class
End Namespace
