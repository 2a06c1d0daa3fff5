' A shape of the picture. X1, Y1 is the corner where the drag started and X2, Y2 the one that
' follows the mouse.
<Serializable()> Public MustInherit Class Drawable
    Public ForeColor As Color
    Public FillColor As Color
    Public LineWidth As Integer
    Public IsSelected As Boolean
    Public X1 As Integer
    Public Y1 As Integer
    Public X2 As Integer
    Public Y2 As Integer

    Public MustOverride Sub Draw(ByVal gr As Graphics)
    Public MustOverride Function GetBounds() As Rectangle
    Public MustOverride Function IsAt(ByVal x As Integer, ByVal y As Integer) As Boolean
    Public MustOverride Sub NewPoint(ByVal x As Integer, ByVal y As Integer)
    Public MustOverride Function IsEmpty() As Boolean
End Class
