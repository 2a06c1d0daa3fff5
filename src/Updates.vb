Imports System.ComponentModel
Imports System.IO
Imports System.Net

' Checks the folder at My.Settings.UpdateUrl for a newer version and downloads its setup file.
Public Class Updates
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(360, 60)}
    Friend WithEvents Button1 As New Button With {.Text = "Download", .Location = New Point(297, 80), .Visible = False}
    ''' <summary>
    ''' One WebClient serves both the blocking version check in Load and the asynchronous setup
    ''' download; WithEvents routes its DownloadFileCompleted to the handler below, which WebClient
    ''' raises on the UI thread that started the download.
    ''' </summary>
    Private WithEvents m_Client As New WebClient()
    ''' <summary>
    ''' The setup file always goes to this one path in the temp folder, which the completion message
    ''' reports.
    ''' </summary>
    Private m_SetupFile As String = Path.Combine(Path.GetTempPath(), "PaintRibbonSetup.exe")

    ''' <summary>
    ''' Download stays hidden until Load finds a newer version, so a download can only start after a
    ''' successful check.
    ''' </summary>
    Public Sub New()
        Text = "Updates"
        ClientSize = New Size(384, 115)
        Controls.Add(Label1)
        Controls.Add(Button1)
    End Sub

    Private Sub Updates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' version.txt holds one line, the newest version number.
        Try
            ' UpdateUrl is joined with no separator, so it must end with a slash. Trim drops the
            ' line break. Text that is no version raises FormatException or ArgumentException,
            ' which is caught below.
            Dim newest As New Version(m_Client.DownloadString(My.Settings.UpdateUrl & "version.txt").Trim())
            If newest > My.Application.Info.Version Then
                Label1.Text = "PaintRibbon " & newest.ToString() & " is available."
                Button1.Visible = True
            Else
                Label1.Text = "PaintRibbon is up to date."
            End If
        Catch ex As Exception When TypeOf ex Is WebException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
            ' Only these three kinds of failure are shown here; any other exception leaves Load.
            Label1.Text = "The update server could not be reached: " & ex.Message
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disabled at once because a WebClient refuses a second operation while one is still
        ' running.
        Button1.Enabled = False
        ' -1 is True in VB; while it is set, closing Form1 only hides the window and sets
        ' NeedsToClose, as StartTests checks.
        AppVariables.StillDownloading = -1
        Label1.Text = "Downloading..."
        ' Returns at once, so the form stays responsive; the completion handler runs when the file
        ' is written or the request fails.
        m_Client.DownloadFileAsync(New Uri(My.Settings.UpdateUrl & "PaintRibbonSetup.exe"), m_SetupFile)
    End Sub

    Private Sub m_Client_DownloadFileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs) Handles m_Client.DownloadFileCompleted
        ' Cleared on success and failure alike, so Form1's close box acts normally again.
        AppVariables.StillDownloading = 0
        If e.Error Is Nothing Then
            Label1.Text = "The setup file is at " & m_SetupFile
        Else
            Label1.Text = "The download failed: " & e.Error.Message
        End If
        ' The main window was closed while the download ran: end now, as Form1 does.
        If AppVariables.NeedsToClose = -1 Then
            System.Environment.Exit(0)
        End If
    End Sub
End Class
