''' <summary>
''' Draws the square handles that DrawLine and DrawRectangle place on the corners of a selected
''' shape.
''' </summary>
Public Class MiscGraphics
    Public Const GrabHandleHalfWidth As Integer = 3

    ' Draw a small square handle centred on the point.
    Public Shared Sub DrawGrabHandle(ByVal gr As Graphics, ByVal x As Integer, ByVal y As Integer)
        ' With half-width 3, a handle at (10, 10) covers 7 to 13.
        Dim rect As New Rectangle( _
            x - GrabHandleHalfWidth, y - GrabHandleHalfWidth, _
            2 * GrabHandleHalfWidth, 2 * GrabHandleHalfWidth)
        gr.FillRectangle(Brushes.White, rect)
        gr.DrawRectangle(Pens.Black, rect)
    End Sub
End Class
