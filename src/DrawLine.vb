Imports System.Math

''' <summary>
''' A straight segment from X1, Y1 to X2, Y2. Unlike the boxed shapes it has no fill colour, and its
''' hit test measures the distance to the segment.
''' </summary>
<Serializable()> Public Class DrawLine
    Inherits Drawable

    Public Sub New()
    End Sub

    Public Sub New(ByVal fore_color As Color, _
    Optional ByVal line_width As Integer = 0, _
    Optional ByVal new_x1 As Integer = 0, Optional ByVal new_y1 As Integer = 0, _
    Optional ByVal new_x2 As Integer = 1, Optional ByVal new_y2 As Integer = 1)
        ForeColor = fore_color
        LineWidth = line_width
        X1 = new_x1
        Y1 = new_y1
        X2 = new_x2
        Y2 = new_y2
    End Sub

    Public Overrides Sub Draw(ByVal gr As Graphics)
        ' A selected line is drawn in yellow at its own width instead of ForeColor, with a handle
        ' on each end.
        If IsSelected Then
            ' Draw the selection.
            Dim selected_pen As New Pen(Color.Yellow, LineWidth)
            gr.DrawLine(selected_pen, X1, Y1, X2, Y2)
            selected_pen.Dispose()

            MiscGraphics.DrawGrabHandle(gr, X1, Y1)
            MiscGraphics.DrawGrabHandle(gr, X2, Y2)
        Else
            Dim line_pen As New Pen(ForeColor, LineWidth)
            gr.DrawLine(line_pen, X1, Y1, X2, Y2)
            line_pen.Dispose()
        End If
    End Sub

    Public Overrides Function GetBounds() As Rectangle
        ' Puts the corners in order: a drag from (50, 40) to (10, 20) gives X 10, Y 20, width 40
        ' and height 20.
        Dim rect As New Rectangle( _
            Min(X1, X2), Min(Y1, Y2), _
            Abs(X2 - X1), Abs(Y2 - Y1))
        Return rect
    End Function

    ' Within a few pixels of the segment, or of its width.
    Public Overrides Function IsAt(ByVal x As Integer, ByVal y As Integer) As Boolean
        ' The margin grows with the pen. For example, LineWidth 4 allows 3 + 2 = 5 pixels, and
        ' width 5 allows 5.5 because / divides in floating point.
        Return Geometry.DistanceToSegment(x, y, New PointF(X1, Y1), New PointF(X2, Y2)) <= _
            Geometry.CloseDistance + LineWidth / 2
    End Function

    ''' <summary>
    ''' Only the end point follows the mouse; X1, Y1 stays where the drag began.
    ''' </summary>
    Public Overrides Sub NewPoint(ByVal x As Integer, ByVal y As Integer)
        X2 = x
        Y2 = y
    End Sub

    Public Overrides Function IsEmpty() As Boolean
        ' A line is empty only when both ends coincide, so a purely horizontal or vertical line is
        ' kept, unlike a DrawRectangle.
        Return (X1 = X2) AndAlso (Y1 = Y2)
    End Function
End Class
