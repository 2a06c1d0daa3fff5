' The About dialog: the program's title and version.
Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AutoSize lets the label grow to fit the two lines the constructor puts in it.
    ''' </summary>
    Friend WithEvents Label1 As New Label With {.AutoSize = True, .Location = New Point(12, 12)}
    ''' <summary>
    ''' DialogResult OK makes a click close the modal dialog without a click handler.
    ''' </summary>
    Friend WithEvents Button1 As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(197, 60)}

    Public Sub New()
        Text = "About " & My.Application.Info.Title
        Label1.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString()
        ClientSize = New Size(284, 95)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ' Enter closes the dialog the same way as clicking OK.
        AcceptButton = Button1
        Controls.Add(Label1)
        Controls.Add(Button1)
    End Sub
End Class
