Imports System.Drawing.Drawing2D

' The ellipse in the dragged box.
<Serializable()> Public Class DrawCircle
    Inherits DrawRectangle

    Public Sub New()
    End Sub

    Public Sub New(ByVal fore_color As Color, ByVal fill_color As Color, _
    Optional ByVal line_width As Integer = 0, _
    Optional ByVal new_x1 As Integer = 0, Optional ByVal new_y1 As Integer = 0, _
    Optional ByVal new_x2 As Integer = 1, Optional ByVal new_y2 As Integer = 1)
        MyBase.New(fore_color, fill_color, line_width, new_x1, new_y1, new_x2, new_y2)
    End Sub

    ''' <summary>
    ''' Overrides only the outline: DrawRectangle builds its fill, outline and IsAt test from this
    ''' path, so the circle reuses all of that with the ellipse inscribed in the box.
    ''' </summary>
    Protected Overrides Function GetPath() As GraphicsPath
        Dim path As New GraphicsPath()
        ' GetBounds puts the corners in order, so the ellipse comes out the same whichever way the
        ' drag went.
        path.AddEllipse(GetBounds())
        Return path
    End Function
End Class
