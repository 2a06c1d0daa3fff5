Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Form1 as a user does: its ribbon buttons, the mouse on the canvas and the dialogs.
Friend Module Ui

    ' A new main window, shown; the first-run offer is taken as made already.
    Function ShowForm1() As PaintRibbon.Form1
        ' Marks the offer as made, so Show opens no modal window that would block the test.
        Global.PaintRibbon.My.MySettings.Default.AlreadyOpened = True
        Dim form As New PaintRibbon.Form1()
        form.Show()
        ' Processes the messages Show queued, so the form is laid out and painted before the test
        ' acts on it.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Searches depth-first, through drop-downs too, and returns the first match. Only ToolStrip
    ''' items whose Tag is set to a ribbon item can match, which the stub's buttons do and its
    ''' separators do not.
    ''' </summary>
    Function FindToolItem(ByVal items As ToolStripItemCollection, ByVal item As RibbonItem) As ToolStripItem
        For Each tool As ToolStripItem In items
            If tool.Tag Is item Then Return tool
            If TypeOf tool Is ToolStripDropDownItem Then
                Dim found As ToolStripItem = FindToolItem(DirectCast(tool, ToolStripDropDownItem).DropDownItems, item)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    ' The ToolStrip item that shows a ribbon item on the screen.
    Function FindToolItem(ByVal control As Control, ByVal item As RibbonItem) As ToolStripItem
        Dim found As ToolStripItem = Nothing
        If TypeOf control Is ToolStrip Then found = FindToolItem(DirectCast(control, ToolStrip).Items, item)
        For Each child As Control In control.Controls
            If found Is Nothing Then found = FindToolItem(child, item)
        Next
        Return found
    End Function

    Sub Click(ByVal form As Form, ByVal item As RibbonItem)
        FindToolItem(form, item).PerformClick()
        Application.DoEvents()
    End Sub

    Sub Mouse(ByVal box As Control, ByVal name As String, ByVal x As Integer, ByVal y As Integer)
        ' A left-button single click at (x,y) with no wheel movement.
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        ' The On methods are protected, so they are reached by reflection; Invoke still runs
        ' Form1's overrides and raises the events that its handlers see, without real input.
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {args})
    End Sub

    ' A drag with the left button on the canvas.
    Sub Drag(ByVal form As PaintRibbon.Form1, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        Mouse(form.PictureBox1, "OnMouseDown", x1, y1)
        ' One move at the midpoint, by integer division, comes before the end: a drag from 20,50
        ' to 200,50 moves through 110,50.
        Mouse(form.PictureBox1, "OnMouseMove", (x1 + x2) \ 2, (y1 + y2) \ 2)
        Mouse(form.PictureBox1, "OnMouseMove", x2, y2)
        Mouse(form.PictureBox1, "OnMouseUp", x2, y2)
        Application.DoEvents()
    End Sub

    ' The canvas as its Paint draws it.
    Function Canvas(ByVal form As PaintRibbon.Form1) As Bitmap
        Dim bmp As New Bitmap(form.PictureBox1.Width, form.PictureBox1.Height)
        ' DrawToBitmap renders the control through its Paint, so the bitmap shows what the picture
        ' model draws, not what is on the screen.
        form.PictureBox1.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        Return bmp
    End Function

    ''' <summary>
    ''' Polls every 20 ms and pumps messages, so timers and async completions on this thread can
    ''' run; gives up silently when time runs out, and with 0 seconds it checks the condition only
    ''' once.
    ''' </summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Depth-first search for the first Button whose text matches exactly; Nothing if there is
    ''' none.
    ''' </summary>
    Function FindButton(ByVal control As Control, ByVal text As String) As Button
        For Each child As Control In control.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then Return DirectCast(child, Button)
            Dim found As Button = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ' Runs action and answers the modal dialog it opens, at once or within seconds, with its
    ' accept button, else the button named button_text; returns the dialog.
    Function Answer(ByVal action As Action, Optional ByVal button_text As String = "OK", Optional ByVal seconds As Integer = 0) As Form
        Dim dialog As Form = Nothing
        ' A Windows Forms timer ticks even inside the modal loop that action starts, so it can
        ' close the dialog before action returns.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, _
            Sub()
                ' Takes the last open form that is shown modally, the newest dialog.
                dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                If dialog.AcceptButton IsNot Nothing Then
                    dialog.AcceptButton.PerformClick()
                Else
                    FindButton(dialog, button_text).PerformClick()
                End If
            End Sub
        timer.Start()
        action()
        WaitFor(Function() dialog IsNot Nothing, seconds)
        ' Disposing stops the timer too, so a dialog that opens later is no longer answered;
        ' dialog is Nothing if none appeared in time.
        timer.Dispose()
        Return dialog
    End Function

    ' Serves files on 127.0.0.1 for the rest of the run; a request for a setup file
    ' waits for gate where one is given. Returns the folder's address.
    Function Serve(ByVal files As Dictionary(Of String, Byte()), Optional ByVal gate As ManualResetEvent = Nothing) As String
        Dim address As String = "http://127.0.0.1:" & FreePort() & "/"
        Dim listener As New HttpListener()
        listener.Prefixes.Add(address)
        listener.Start()
        Dim serving As New Thread( _
            Sub()
                ' GetContext throws once the listener is closed, which ends this thread through
                ' the Catch below.
                While listener.IsListening
                    Dim context As HttpListenerContext
                    Try
                        context = listener.GetContext()
                    Catch ex As Exception
                        Return
                    End Try
                    ' The leading slash is dropped so that "/version.txt" looks up the key
                    ' "version.txt".
                    Dim name As String = context.Request.Url.AbsolutePath.TrimStart("/"c)
                    ' Every .exe request waits until gate is set, so a test can act while the
                    ' download is still running; version.txt is served at once.
                    If gate IsNot Nothing AndAlso name.EndsWith(".exe") Then gate.WaitOne()
                    If files.ContainsKey(name) Then
                        context.Response.OutputStream.Write(files(name), 0, files(name).Length)
                    Else
                        ' A missing file gives 404, which WebClient reports as a WebException.
                        context.Response.StatusCode = 404
                    End If
                    context.Response.Close()
                End While
            End Sub)
        ' A background thread does not keep the test process alive after the tests end.
        serving.IsBackground = True
        serving.Start()
        Return address
    End Function

    Function FreePort() As Integer
        ' Port 0 asks the system for a free port; it is read and released again, so the listener
        ' can bind it.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = DirectCast(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

End Module
