' Stands in for the Visual Basic Power Packs shapes: an ellipse in its bounds, filled with BackColor
' when BackStyle is Opaque, outlined in BorderColor either way.
Public Class OvalShape
    Inherits Shape

    Private Style As BackStyle

    Public Property Name As String
    Public Property Location As Point
    Public Property Size As Size
    Public Property BackColor As Color = SystemColors.Control
    Public Property BorderColor As Color = SystemColors.WindowText
    ''' <summary>
    ''' Kept only: it fills nothing without a fill pattern, which the callers never set.
    ''' </summary>
    Public Property FillColor As Color = Color.Transparent

    Public Property BackStyle As BackStyle
        Get
            Return Style
        End Get
        Set(value As BackStyle)
            Style = value
            If Parent IsNot Nothing Then Parent.Redraw()
        End Set
    End Property

    Friend Overrides Sub Draw(g As Graphics)
        Dim Bounds As New Rectangle(Location, Size)
        If Style = BackStyle.Opaque Then
            Using Fill As New SolidBrush(BackColor)
                g.FillEllipse(Fill, Bounds)
            End Using
        End If
        Using Outline As New Pen(BorderColor)
            g.DrawEllipse(Outline, Bounds)
        End Using
    End Sub
End Class
