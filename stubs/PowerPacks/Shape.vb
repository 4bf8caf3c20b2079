' Stands in for the Visual Basic Power Packs shapes: what every shape of a container has.
Public MustInherit Class Shape
    Friend Parent As ShapeContainer

    Friend MustOverride Sub Draw(g As Graphics)
End Class

' Stands in for the Visual Basic Power Packs shapes: Opaque fills a shape with its BackColor.
Public Enum BackStyle
    Transparent
    Opaque
End Enum
