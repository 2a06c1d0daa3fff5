Imports System.IO
Imports PaintRibbon

' The start, the first-run offer, About, Register, Exit and close.
Public Class StartTests

    <Fact> Public Sub TheStartOpensForm1WithItsRibbonAndABlankCanvas()
        ' Set before Main so that no first-run offer blocks the start.
        Global.PaintRibbon.My.MySettings.Default.AlreadyOpened = True
        Dim pages As String = Nothing
        Dim has_orb_and_quick_access As Boolean
        Dim blank As Boolean = True
        ' The Tick can only fire once Main runs its message loop, so the checks run inside that
        ' loop; disposing the form at the end lets Main return.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, _
            Sub()
                timer.Stop()
                Dim form As Form1 = Application.OpenForms.OfType(Of Form1)().Last()
                ' In this build the ribbon's tabs are pages of a TabControl among Ribbon1's
                ' controls, so their texts give the tab names.
                pages = String.Join(",", form.Ribbon1.Controls.OfType(Of TabControl)().Single().TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
                has_orb_and_quick_access = FindToolItem(form, form.RibbonOrbMenuItem1) IsNot Nothing AndAlso FindToolItem(form, form.RibbonButton37) IsNot Nothing
                Dim canvas As Bitmap = Ui.Canvas(form)
                ' Samples every 10 pixels and keeps 10 pixels away from the edges.
                For x As Integer = 10 To canvas.Width - 10 Step 10
                    For y As Integer = 10 To canvas.Height - 10 Step 10
                        blank = blank AndAlso canvas.GetPixel(x, y).ToArgb() = Color.White.ToArgb()
                    Next
                Next
                form.Dispose()
            End Sub
        timer.Start()
        Global.PaintRibbon.My.MyApplication.Main(New String() {})
        Assert.Equal("Home,View", pages)
        Assert.True(has_orb_and_quick_access)
        Assert.True(blank)
    End Sub

    <Fact> Public Sub TheOfferIsMadeOnTheFirstStartOnly()
        Dim settings As Global.PaintRibbon.My.MySettings = Global.PaintRibbon.My.MySettings.Default
        settings.AlreadyOpened = False
        Dim form As New Form1()
        Dim offer As Form = Answer(Sub() form.Show(), "Close", 5)
        Assert.IsType(Of BingWindow)(offer)
        Assert.Equal(form.Location, offer.Location)
        ' Reload reads the stored settings, so this proves AlreadyOpened was saved and not only
        ' set in memory.
        settings.Reload()
        Assert.True(settings.AlreadyOpened)
        form.Dispose()

        Dim later As New Form1()
        ' Nothing is returned when no modal window opens within the 2 seconds.
        Assert.Null(Answer(Sub() later.Show(), "Close", 2))
        later.Dispose()
    End Sub

    <Fact> Public Sub AboutShowsTheVersionAtTheWindowsCorner()
        Dim form As Form1 = ShowForm1()
        Dim about As Form = Answer(Sub() Click(form, form.RibbonOrbMenuItem13))
        Assert.IsType(Of Form2)(about)
        Assert.Equal(form.Location, about.Location)
        Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), DirectCast(about, Form2).Label1.Text)
        form.Dispose()
    End Sub

    <Fact> Public Sub TheCloseBoxDuringADownloadOnlyHidesTheWindow()
        Dim form As Form1 = ShowForm1()
        AppVariables.StillDownloading = -1
        form.Close()
        ' Both shared values are reset before the asserts run, so later tests start from the
        ' normal state even if an assert fails.
        AppVariables.StillDownloading = 0
        Assert.False(form.Visible)
        Assert.False(form.IsDisposed)
        Assert.Equal(-1, AppVariables.NeedsToClose)
        AppVariables.NeedsToClose = 0
        form.Dispose()
    End Sub

    <Theory, InlineData("exit"), InlineData("close")>
    Public Sub ExitAndTheCloseBoxEndTheProgram(ByVal job As String)
        ' Exit and close end the whole process, so they run in a child process; exit code 0 rather
        ' than Child's fallback of 3 shows that Form1 ended it.
        Dim program As Process = Child.Start(job)
        Assert.True(program.WaitForExit(30000))
        Assert.Equal(0, program.ExitCode)
    End Sub

End Class
