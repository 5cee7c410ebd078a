' Stand-in for the Visual Basic PowerPacks (Microsoft.VisualBasic.PowerPacks.Vs), written for this project:
' ShapeContainer, the control the form designers put behind a panel's other controls to hold its shapes,
' and its ShapeCollection. The container paints its shapes in OnPaint.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        ' The designers place every container at (0, 0) with its parent's client size and set no Dock:
        ' it fills its parent, and keeps doing so when the parent is resized.
        Public Sub New()
            Shapes = New ShapeCollection(Me)
            Dock = DockStyle.Fill
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s In Shapes.Items
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly owner As ShapeContainer
        Friend ReadOnly Items As New List(Of Shape)

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                s.Container = owner
                Items.Add(s)
            Next
            owner.Invalidate()
        End Sub
    End Class

End Namespace
