Imports System.Drawing.Drawing2D
Imports System.Math

Public Class Geometry
    ' How many pixels away a point may be and still be on a line.
    Public Const CloseDistance As Integer = 3

    ' True inside the polygon or within CloseDistance of one of its edges.
    Public Shared Function PointNearPolygon(ByVal x As Integer, ByVal y As Integer, ByVal points() As PointF) As Boolean
        Dim path As New GraphicsPath()
        path.AddPolygon(points)
        Dim inside As Boolean = path.IsVisible(x, y)
        path.Dispose()
        If inside Then Return True

        For i As Integer = 0 To points.Length - 1
            Dim j As Integer = (i + 1) Mod points.Length
            If DistanceToSegment(x, y, points(i), points(j)) <= CloseDistance Then Return True
        Next i
        Return False
    End Function

    ' The distance from the point to the segment from p1 to p2.
    Public Shared Function DistanceToSegment(ByVal x As Integer, ByVal y As Integer, ByVal p1 As PointF, ByVal p2 As PointF) As Double
        Dim dx As Double = p2.X - p1.X
        Dim dy As Double = p2.Y - p1.Y
        ' t is where the nearest point lies along the segment, from 0 at p1 to 1 at p2.
        Dim t As Double = 0
        If dx <> 0 OrElse dy <> 0 Then
            t = Max(0, Min(1, ((x - p1.X) * dx + (y - p1.Y) * dy) / (dx * dx + dy * dy)))
        End If
        Return Sqrt((x - p1.X - t * dx) ^ 2 + (y - p1.Y - t * dy) ^ 2)
    End Function
End Class
