' Stands in for the Visual Basic Power Packs shapes: a control that draws the shapes it holds on its
' parent's surface, under the parent's other controls, and shows no window of its own.
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New ShapeCollection(Me)

    Public Sub New()
        Visible = False
    End Sub

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf DrawShapes
    End Sub

    Private Sub DrawShapes(sender As Object, e As PaintEventArgs)
        e.Graphics.TranslateTransform(Left, Top)
        For Each Item As Shape In Shapes
            Item.Draw(e.Graphics)
        Next
    End Sub

    Friend Sub Redraw()
        If Parent IsNot Nothing Then Parent.Invalidate()
    End Sub
End Class

' Stands in for the Visual Basic Power Packs shapes: the shapes of one container.
Public Class ShapeCollection
    Inherits List(Of Shape)

    Private ReadOnly Owner As ShapeContainer

    Friend Sub New(Owner As ShapeContainer)
        Me.Owner = Owner
    End Sub

    Public Shadows Sub AddRange(Items As Shape())
        For Each Item As Shape In Items
            Item.Parent = Owner
        Next
        MyBase.AddRange(Items)
        Owner.Redraw()
    End Sub
End Class
