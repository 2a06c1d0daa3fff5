Imports System.IO
Imports System.Text
Imports System.Threading
Imports PaintRibbon

' Check For Updates against a server of the test's own on 127.0.0.1.
Public Class UpdatesTests

    ''' <summary>
    ''' The test deletes this path first, so only a fresh download can pass the byte comparison.
    ''' </summary>
    Private Shared ReadOnly SetupFile As String = Path.Combine(Path.GetTempPath(), "PaintRibbonSetup.exe")
    Private Shared ReadOnly Setup As Byte() = {77, 90, 1, 2, 3}

    ''' <summary>
    ''' Builds the served folder: version.txt holds the given version plus a line feed, and the
    ''' setup file holds the fixed bytes above.
    ''' </summary>
    Private Shared Function Files(ByVal version As String) As Dictionary(Of String, Byte())
        Return New Dictionary(Of String, Byte()) From { _
            {"version.txt", Encoding.ASCII.GetBytes(version & vbLf)}, _
            {"PaintRibbonSetup.exe", Setup}}
    End Function

    ' Opens the Updates window from the orb against the folder at address.
    Private Shared Function CheckForUpdates(ByVal form As Form1, ByVal address As String) As Updates
        ' The setting must be written before the click, so the check the click starts uses this
        ' address.
        Global.PaintRibbon.My.MySettings.Default("UpdateUrl") = address
        Click(form, form.RibbonOrbOptionButton1)
        ' Single throws unless exactly one Updates window is open, which is why each test closes
        ' or disposes the window it opened.
        Return Application.OpenForms.OfType(Of Updates)().Single()
    End Function

    <Fact> Public Sub ANewerVersionIsFoundAndDownloaded()
        File.Delete(SetupFile)
        Dim form As Form1 = ShowForm1()
        Dim updates As Updates = CheckForUpdates(form, Serve(Files("9.9")))
        Assert.Contains("9.9", updates.Label1.Text)
        updates.Button1.PerformClick()
        ' Right after the click the flag reads -1 while the download runs; the wait below expects
        ' it to reach 0 when done.
        Assert.Equal(-1, AppVariables.StillDownloading)
        WaitFor(Function() AppVariables.StillDownloading = 0)
        Assert.Equal(Setup, File.ReadAllBytes(SetupFile))
        Assert.Contains(SetupFile, updates.Label1.Text)
        updates.Dispose()
        form.Dispose()
    End Sub

    <Fact> Public Sub AnUpToDateOrUnreachableServerIsSaidInTheWindow()
        Dim form As Form1 = ShowForm1()
        Dim updates As Updates = CheckForUpdates(form, Serve(Files("1.0")))
        Assert.Contains("up to date", updates.Label1.Text)
        Assert.False(updates.Button1.Visible)
        updates.Close()

        ' A port from FreePort that the test expects nothing to answer, so the check fails to
        ' connect.
        updates = CheckForUpdates(form, "http://127.0.0.1:" & FreePort() & "/")
        Assert.Contains("could not be reached", updates.Label1.Text)
        updates.Close()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Runs once with "close" and once with "exit", passed as the child's last argument.
    ''' </summary>
    <Theory, InlineData("close"), InlineData("exit")>
    Public Sub ClosingTheMainWindowDuringADownloadWaitsForItThenEnds(ByVal job As String)
        ' The gate goes to Serve, and it is set only after the child is seen still running.
        Dim gate As New ManualResetEvent(False)
        Dim program As Process = Child.Start("download " & Serve(Files("9.9"), gate) & " " & job)
        Assert.Equal("hidden True", program.StandardOutput.ReadLine())
        ' After half a second the child must still be alive, held by the unfinished download.
        Thread.Sleep(500)
        Assert.False(program.HasExited)
        gate.Set()
        ' Once the gate opens, the child must end cleanly within thirty seconds.
        Assert.True(program.WaitForExit(30000))
        Assert.Equal(0, program.ExitCode)
    End Sub

End Class
