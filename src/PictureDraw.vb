Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

' The picture: a back colour and its shapes, drawn in the order they were added.
<Serializable()> Public Class PictureDraw
    Public BackColor As Color
    Private m_Drawables As New List(Of Drawable)

    Public Sub New(ByVal back_color As Color)
        BackColor = back_color
    End Sub

    Public Sub Draw(ByVal gr As Graphics)
        gr.Clear(BackColor)
        For Each drawable As Drawable In m_Drawables
            drawable.Draw(gr)
        Next
    End Sub

    Public Sub Add(ByVal drawable As Drawable)
        m_Drawables.Add(drawable)
    End Sub

    Public Sub Remove(ByVal drawable As Drawable)
        m_Drawables.Remove(drawable)
    End Sub

    ' Select the topmost shape at the point, and only that one.
    Public Sub SelectObjectAt(ByVal x As Integer, ByVal y As Integer)
        For Each drawable As Drawable In m_Drawables
            drawable.IsSelected = False
        Next
        For i As Integer = m_Drawables.Count - 1 To 0 Step -1
            If m_Drawables(i).IsAt(x, y) Then
                m_Drawables(i).IsSelected = True
                Exit For
            End If
        Next i
    End Sub

    ' Move the selected shape so that the centre of its bounds is on the point.
    Public Sub MoveSelectedDrawableToMouse(ByVal x As Integer, ByVal y As Integer)
        For Each drawable As Drawable In m_Drawables
            If drawable.IsSelected Then
                Dim bounds As Rectangle = drawable.GetBounds()
                Dim dx As Integer = x - (bounds.X + bounds.Width \ 2)
                Dim dy As Integer = y - (bounds.Y + bounds.Height \ 2)
                drawable.X1 += dx
                drawable.X2 += dx
                drawable.Y1 += dy
                drawable.Y2 += dy
            End If
        Next
    End Sub

    Public Sub SavePicture(ByVal file_name As String)
        Using stream As New FileStream(file_name, FileMode.Create)
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, Me)
        End Using
    End Sub

    ' Return the picture saved in the file, or Nothing where the file holds no picture.
    Public Shared Function LoadPicture(ByVal file_name As String) As PictureDraw
        Using stream As New FileStream(file_name, FileMode.Open, FileAccess.Read)
            Try
                Dim formatter As New BinaryFormatter()
                Return TryCast(formatter.Deserialize(stream), PictureDraw)
            Catch ex As SerializationException
                Return Nothing
            End Try
        End Using
    End Function
End Class
