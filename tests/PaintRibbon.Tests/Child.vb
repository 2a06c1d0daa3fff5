' The program as a child process of the exit tests: it runs one job of Form1 and ends with 3
' where Form1 did not end the process itself.
Module Child

    Sub Main(ByVal args() As String)
        Dim form As PaintRibbon.Form1 = ShowForm1()
        Select Case args(0)
            Case "exit"
                Click(form, form.RibbonOrbMenuItem14)
            Case "close"
                form.Close()
            Case "download"
                Global.PaintRibbon.My.MySettings.Default("UpdateUrl") = args(1)
                Click(form, form.RibbonOrbOptionButton1)
                Application.OpenForms.OfType(Of PaintRibbon.Updates)().Single().Button1.PerformClick()
                If args(2) = "exit" Then Click(form, form.RibbonOrbMenuItem14) Else form.Close()
                Console.WriteLine("hidden " & Not form.Visible)
                Console.Out.Flush()
                Application.Run()
        End Select
        Environment.Exit(3)
    End Sub

    Function Start(ByVal args As String) As Process
        Dim info As New ProcessStartInfo("mono", """" & New Uri(GetType(Child).Assembly.CodeBase).LocalPath & """ " & args)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Return Process.Start(info)
    End Function

End Module
