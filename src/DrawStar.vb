' Draws a five-pointed star that fills the rectangle between the corners (X1,Y1) and (X2,Y2)
' inherited from DrawRectangle. GetStarPoints builds the star on a unit circle and stretches it to
' that rectangle. Draw fills and outlines the resulting polygon, and IsAt tests clicks against the
' same polygon. NewPoint moves only the second corner, so the first corner stays fixed while the
' user drags.
Imports System.Drawing.Drawing2D
Imports System.Math

<Serializable()> Public Class DrawStar
    Inherits DrawRectangle

    Public Sub New()
    End Sub

    Public Sub New(ByVal fore_color As Color, ByVal fill_color As Color, _
    Optional ByVal line_width As Integer = 0, _
    Optional ByVal new_x1 As Integer = 0, Optional ByVal new_y1 As Integer = 0, _
    Optional ByVal new_x2 As Integer = 1, Optional ByVal new_y2 As Integer = 1)
        MyBase.New(fore_color, fill_color, line_width)
        X1 = new_x1
        Y1 = new_y1
        X2 = new_x2
        Y2 = new_y2
    End Sub

    Public Overrides Sub Draw(ByVal gr As Graphics)
        Dim points() As PointF = GetStarPoints()

        Dim star_brush As New SolidBrush(FillColor)
        gr.FillPolygon(star_brush, points)
        star_brush.Dispose()

        ' Selected stars get a yellow outline and a grab handle on each of the four rectangle
        ' corners.
        If IsSelected Then
            ' Draw the selection.
            Dim outline_pen As New Pen(Color.Yellow, LineWidth)
            gr.DrawPolygon(outline_pen, points)
            outline_pen.Dispose()

            MiscGraphics.DrawGrabHandle(gr, X1, Y1)
            MiscGraphics.DrawGrabHandle(gr, X1, Y2)
            MiscGraphics.DrawGrabHandle(gr, X2, Y2)
            MiscGraphics.DrawGrabHandle(gr, X2, Y1)
        Else
            ' Draw the outline.
            Dim outline_pen As New Pen(ForeColor, LineWidth)
            gr.DrawPolygon(outline_pen, points)
            outline_pen.Dispose()
        End If
    End Sub

    ' Return the star's points.
    Private Function GetStarPoints() As PointF()
        ' Make the points.
        Const num_points As Integer = 5
        Const R As Double = 1
        Const inner_r As Double = 0.5
        Const dth As Double = PI / num_points
        ' Starting at -PI/2 puts the first outer tip straight above the center, because Sin(-PI/2)
        ' is -1 and screen Y grows downward.
        Dim theta As Double = -PI / 2
        Dim points(0 To 2 * num_points - 1) As PointF
        ' Each pass adds an outer tip and then an inner notch, advancing theta by PI/5 each time,
        ' so ten points alternate around the full circle.
        For i As Integer = 0 To 2 * num_points - 1 Step 2
            points(i).X = R * Cos(theta)
            points(i).Y = R * Sin(theta)
            theta += dth
            points(i + 1).X = inner_r * Cos(theta)
            points(i + 1).Y = inner_r * Sin(theta)
            theta += dth
        Next i

        ' Translate and scale.
        Dim cx As Double = Abs(X2 - X1) / 2
        Dim cy As Double = Abs(Y2 - Y1) / 2
        Dim ox As Double = (X2 + X1) / 2
        Dim oy As Double = (Y2 + Y1) / 2
        For i As Integer = 0 To 2 * num_points - 1
            points(i).X = points(i).X * cx + ox
            points(i).Y = points(i).Y * cy + oy
        Next i

        Return points
    End Function

    Public Overrides Function GetBounds() As Rectangle
        Dim rect As New Rectangle( _
            Min(X1, X2), Min(Y1, Y2), _
            Abs(X2 - X1), Abs(Y2 - Y1))
        Return rect
    End Function

    Public Overrides Function IsAt(ByVal x As Integer, ByVal y As Integer) As Boolean
        Return Geometry.PointNearPolygon(x, y, GetStarPoints)
    End Function

    Public Overrides Sub NewPoint(ByVal x As Integer, ByVal y As Integer)
        X2 = x
        Y2 = y
    End Sub

    Public Overrides Function IsEmpty() As Boolean
        ' The star is empty only when both corners coincide, so a zero-width but tall star is not
        ' empty.
        Return (X1 = X2) AndAlso (Y1 = Y2)
    End Function
End Class
