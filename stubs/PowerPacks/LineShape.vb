' Stand-in for the Visual Basic PowerPacks (Microsoft.VisualBasic.PowerPacks.Vs), written for this project:
' Shape and LineShape with the members billing1's form designers set. A shape draws itself in the
' ShapeContainer it was added to, which repaints when a shape changes.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Private _borderColor As Color = SystemColors.WindowText

        Friend Container As ShapeContainer

        Public Property Name As String

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Redraw()
            End Set
        End Property

        Protected Sub Redraw()
            If Container IsNot Nothing Then Container.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    ' A straight line from (X1, Y1) to (X2, Y2) in its container's coordinates, one pixel wide.
    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(value As Integer)
                _x1 = value
                Redraw()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(value As Integer)
                _y1 = value
                Redraw()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(value As Integer)
                _x2 = value
                Redraw()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(value As Integer)
                _y2 = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Using p As New Pen(BorderColor)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
