Imports System.Drawing.Drawing2D
Imports System.Math

''' <summary>
''' A filled box between the two corners, and the base of DrawCircle. Drawing and hit testing both
''' go through GetPath, so a subclass changes only the outline.
''' </summary>
<Serializable()> Public Class DrawRectangle
    Inherits Drawable

    Public Sub New()
    End Sub

    Public Sub New(ByVal fore_color As Color, ByVal fill_color As Color, _
    Optional ByVal line_width As Integer = 0, _
    Optional ByVal new_x1 As Integer = 0, Optional ByVal new_y1 As Integer = 0, _
    Optional ByVal new_x2 As Integer = 1, Optional ByVal new_y2 As Integer = 1)
        ForeColor = fore_color
        FillColor = fill_color
        LineWidth = line_width
        X1 = new_x1
        Y1 = new_y1
        X2 = new_x2
        Y2 = new_y2
    End Sub

    ' Return the outline of the shape; DrawCircle gives its ellipse here.
    Protected Overridable Function GetPath() As GraphicsPath
        Dim path As New GraphicsPath()
        path.AddRectangle(GetBounds())
        Return path
    End Function

    Public Overrides Sub Draw(ByVal gr As Graphics)
        ' One path serves both the fill and the outline, and it is disposed once both are drawn.
        Dim path As GraphicsPath = GetPath()

        Dim fill_brush As New SolidBrush(FillColor)
        ' The fill goes first so the outline is painted over its edge.
        gr.FillPath(fill_brush, path)
        fill_brush.Dispose()

        ' Selection swaps the outline colour for yellow and puts handles on the four raw corners
        ' of the box, which for DrawCircle lie outside the ellipse.
        If IsSelected Then
            ' Draw the selection.
            Dim outline_pen As New Pen(Color.Yellow, LineWidth)
            gr.DrawPath(outline_pen, path)
            outline_pen.Dispose()

            MiscGraphics.DrawGrabHandle(gr, X1, Y1)
            MiscGraphics.DrawGrabHandle(gr, X1, Y2)
            MiscGraphics.DrawGrabHandle(gr, X2, Y2)
            MiscGraphics.DrawGrabHandle(gr, X2, Y1)
        Else
            ' Draw the outline.
            Dim outline_pen As New Pen(ForeColor, LineWidth)
            gr.DrawPath(outline_pen, path)
            outline_pen.Dispose()
        End If
        path.Dispose()
    End Sub

    Public Overrides Function GetBounds() As Rectangle
        ' Width or height is 0 when the corners share a column or row, which IsEmpty reports as
        ' empty.
        Dim rect As New Rectangle( _
            Min(X1, X2), Min(Y1, Y2), _
            Abs(X2 - X1), Abs(Y2 - Y1))
        Return rect
    End Function

    ' Inside the shape.
    Public Overrides Function IsAt(ByVal x As Integer, ByVal y As Integer) As Boolean
        Dim path As GraphicsPath = GetPath()
        ' IsVisible tests only the interior of the path, so there is no CloseDistance margin, and
        ' the outer half of a thick outline does not count as a hit.
        IsAt = path.IsVisible(x, y)
        path.Dispose()
    End Function

    Public Overrides Sub NewPoint(ByVal x As Integer, ByVal y As Integer)
        X2 = x
        Y2 = y
    End Sub

    ' Empty when the box has no width or no height.
    Public Overrides Function IsEmpty() As Boolean
        ' A drag that leaves no area makes the shape empty, and Form1 removes it from the picture
        ' when the mouse is released.
        Return (X1 = X2) OrElse (Y1 = Y2)
    End Function
End Class
