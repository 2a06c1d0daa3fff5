' Stand-in for the first-run offer of a search toolbar, an advertisement: one line of offer
' text and a button that closes it. It downloads and installs nothing.
Public Class BingWindow
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.AutoSize = True, .Location = New Point(12, 12), _
        .Text = "A search toolbar is offered with PaintRibbon."}
    Friend WithEvents Button1 As New Button With {.Text = "Close", .DialogResult = DialogResult.Cancel, .Location = New Point(197, 60)}

    Public Sub New()
        Text = "PaintRibbon"
        ClientSize = New Size(284, 95)
        CancelButton = Button1
        Controls.Add(Label1)
        Controls.Add(Button1)
    End Sub
End Class
