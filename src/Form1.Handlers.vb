' Event handlers for the main drawing window. Mouse events on PictureBox1 build shapes and
' freehand strokes into m_Picture, ribbon buttons pick the tool, colours and line width, and the
' orb menu items create, open, save or close the picture. The checked tool button (RibbonButton8,
' 13 or 16 to 19) decides what a press does, and colour buttons write the fore or fill colour
' depending on whether RibbonButton24 or RibbonButton25 is checked. m_Picture is the shared model:
' Paint draws it, the mouse handlers add to it and opening a file replaces it. Closing and first
' start depend on AppVariables flags and My.Settings.
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends a freehand stroke. With m_Drawing cleared, PictureBox1_MouseMove adds no segments until
    ''' the next left press in freehand mode.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp

        m_Drawing = False

    End Sub
    ''' <summary>
    ''' Repaints from the model, so anything added to m_Picture appears after Invalidate. Drawing
    ''' done straight onto a CreateGraphics surface lasts only until this runs again.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        m_Picture.Draw(e.Graphics)
    End Sub
    Private Sub RibbonOrbMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem1.Click
        ' A blank picture with a white background replaces the old one. It is drawn at once on a
        ' temporary Graphics rather than through Invalidate, and the Using block disposes that
        ' Graphics.
        m_Picture = New PictureDraw(Color.White)
        Using gr As Graphics = PictureBox1.CreateGraphics()
            m_Picture.Draw(gr)
        End Using
    End Sub

    Private Sub RibbonOrbMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem14.Click
        ' Closes the window, so FormClosing waits for a running download before the process ends.
        Me.Close()

    End Sub

    Private Sub RibbonOrbMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem2.Click
        Dim Picture As PictureDraw

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Picture = PictureDraw.LoadPicture(OpenFileDialog1.FileName)

            ' A Nothing result leaves the current picture in place. Only a loaded picture replaces
            ' m_Picture and queues a repaint.
            If Not (Picture Is Nothing) Then
                m_Picture = Picture
                PictureBox1.Invalidate()
            End If
            ' This runs whether or not the load succeeded, so the next save dialog opens in the
            ' folder the file was picked from.
            SaveFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Only the left button starts anything. Each tool flag is tested on its own, but the tool
    ''' buttons' click handlers uncheck the others, so normally one branch runs.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RibbonButton16.Checked Then
                ' Shape tools add a drawable whose start and end are both the press point. They
                ' then attach two per-gesture handlers: NewDrawable_MouseMove moves the second
                ' point and NewDrawable_MouseUp detaches both.
                m_NewDrawable = New DrawLine(m_CurrentForeColor, m_CurrentLineWidth, e.X, e.Y, e.X, e.Y)
                m_Picture.Add(m_NewDrawable)
                AddHandler PictureBox1.MouseMove, AddressOf NewDrawable_MouseMove
                AddHandler PictureBox1.MouseUp, AddressOf NewDrawable_MouseUp
            End If
            If RibbonButton13.Checked Then
                ' The selection tool picks the drawable under the press point. Dragging it happens
                ' in PictureBox1_MouseMove.
                m_Picture.SelectObjectAt(e.X, e.Y)
            End If
            If RibbonButton18.Checked Then
                ' Circle, rectangle and star take m_CurrentFillColor as well as the fore colour
                ' and width. The line tool uses only the fore colour.
                m_NewDrawable = New DrawCircle(m_CurrentForeColor, m_CurrentFillColor, m_CurrentLineWidth, e.X, e.Y, e.X, e.Y)
                m_Picture.Add(m_NewDrawable)
                AddHandler PictureBox1.MouseMove, AddressOf NewDrawable_MouseMove
                AddHandler PictureBox1.MouseUp, AddressOf NewDrawable_MouseUp
            End If
            If RibbonButton19.Checked Then
                m_NewDrawable = New DrawRectangle(m_CurrentForeColor, m_CurrentFillColor, m_CurrentLineWidth, e.X, e.Y, e.X, e.Y)
                m_Picture.Add(m_NewDrawable)
                AddHandler PictureBox1.MouseMove, AddressOf NewDrawable_MouseMove
                AddHandler PictureBox1.MouseUp, AddressOf NewDrawable_MouseUp
            End If
            If RibbonButton17.Checked Then
                m_NewDrawable = New DrawStar(m_CurrentForeColor, m_CurrentFillColor, m_CurrentLineWidth, e.X, e.Y, e.X, e.Y)
                m_Picture.Add(m_NewDrawable)
                AddHandler PictureBox1.MouseMove, AddressOf NewDrawable_MouseMove
                AddHandler PictureBox1.MouseUp, AddressOf NewDrawable_MouseUp
            End If
            ' Freehand mode only records the starting point here. Each move adds a segment.
            If RibbonButton8.Checked Then
                m_Drawing = True
                m_LastX = e.X
                m_LastY = e.Y
            End If
        End If
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Dim gr As Graphics

        ' Outside freehand mode, any move with the left button held calls
        ' MoveSelectedDrawableToMouse and queues a repaint. Invalidate only queues, so the repaint
        ' also shows the point that NewDrawable_MouseMove sets during a shape drag.
        If Not RibbonButton8.Checked = True Then
            If e.Button = MouseButtons.Left Then
                m_Picture.MoveSelectedDrawableToMouse(e.X, e.Y)
                PictureBox1.Invalidate()
            End If
        End If
        If RibbonButton8.Checked = True Then


            ' m_Drawing is true only between a freehand press and PictureBox1_MouseUp, so moving
            ' without a press adds nothing.
            If m_Drawing Then

                ' Each freehand segment joins m_Picture in colour 1 at the chosen width, so a repaint
                ' or a save keeps it, and goes straight onto the control's surface at once.
                Dim segment As New DrawLine(m_CurrentForeColor, m_CurrentLineWidth, m_LastX, m_LastY, e.X, e.Y)
                m_Picture.Add(segment)
                ' Only the new segment is drawn, which avoids repainting the whole picture on
                ' every move. The Graphics is disposed straight away.
                gr = PictureBox1.CreateGraphics()
                segment.Draw(gr)
                gr.Dispose()

                ' The next segment starts where this one ended, so a stroke is a chain of joined
                ' lines. A press at (10,10) followed by moves to (12,11) and (15,13) adds
                ' (10,10)-(12,11) and (12,11)-(15,13).
                m_LastX = e.X
                m_LastY = e.Y

            End If
        End If
    End Sub
    Private Sub NewDrawable_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' This handler is attached only during a shape drag. It moves the new shape's second point
        ' to the cursor without repainting, and the repaint comes from PictureBox1_MouseMove.
        m_NewDrawable.NewPoint(e.X, e.Y)
    End Sub
    Private Sub NewDrawable_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Detaching both handlers ends the gesture, so later moves no longer reshape this
        ' drawable. MouseDown attaches them once per press, so each press relies on this release
        ' to remove them.
        RemoveHandler PictureBox1.MouseMove, AddressOf NewDrawable_MouseMove
        RemoveHandler PictureBox1.MouseUp, AddressOf NewDrawable_MouseUp
        ' When IsEmpty reports the new shape as empty, it is taken back out of m_Picture.
        If m_NewDrawable.IsEmpty Then
            m_Picture.Remove(m_NewDrawable)
        End If
        If RibbonButton8.Checked Then
            m_NewDrawable = Nothing
        End If


    End Sub
    '************************************************************************
    '***                  END of sub for drawing lines                           ***
    '************************************************************************

    Private Sub RibbonButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton32.Click

        ' Colour buttons set whichever slot is active, RibbonButton24 for the fore colour or
        ' RibbonButton25 for the fill colour, and show the matching swatch image on that button.
        ' Drawables already in the picture keep the colours they were created with.
        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image4
            m_CurrentForeColor = Color.Red
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image4
            m_CurrentFillColor = Color.Red

        End If

    End Sub

    Private Sub RibbonButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton31.Click
        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image6
            m_CurrentForeColor = Color.DarkRed
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image6
            m_CurrentFillColor = Color.DarkRed
        End If

    End Sub

    Private Sub RibbonButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton29.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image3
            m_CurrentForeColor = Color.Black
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image3
            m_CurrentFillColor = Color.Black
        End If

    End Sub

    Private Sub RibbonButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton30.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image8
            m_CurrentForeColor = Color.Gray
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image8
            m_CurrentFillColor = Color.Gray
        End If

    End Sub

    Private Sub RibbonButton43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton43.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image9
            m_CurrentForeColor = Color.Orange
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image9
            m_CurrentFillColor = Color.Orange
        End If

    End Sub

    Private Sub RibbonButton44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton44.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image11
            m_CurrentForeColor = Color.Yellow
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image11
            m_CurrentFillColor = Color.Yellow
        End If

    End Sub

    Private Sub RibbonButton45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton45.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image13
            m_CurrentForeColor = Color.LimeGreen
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image13
            m_CurrentFillColor = Color.LimeGreen
        End If

    End Sub

    Private Sub RibbonButton46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton46.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image15
            m_CurrentForeColor = Color.SkyBlue
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image15
            m_CurrentFillColor = Color.SkyBlue
        End If

    End Sub

    Private Sub RibbonButton47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton47.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image17
            m_CurrentForeColor = Color.DarkBlue
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image17
            m_CurrentFillColor = Color.DarkBlue
        End If

    End Sub

    Private Sub RibbonButton48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton48.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image19
            m_CurrentForeColor = Color.Purple
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image19
            m_CurrentFillColor = Color.Purple
        End If

    End Sub

    Private Sub RibbonButton49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton49.Click

        If RibbonButton24.Checked = True Then
            RibbonButton24.Image = My.Resources.Image21
            m_CurrentForeColor = Color.White
        End If

        If RibbonButton25.Checked = True Then
            RibbonButton25.Image = My.Resources.Image21
            m_CurrentFillColor = Color.White
        End If

    End Sub

    Private Sub RibbonButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton26.Click
        ' Line widths offered are 1, 3, 5, 7 and 10. The width is only used for shapes drawn
        ' after this.
        m_CurrentLineWidth = 1
    End Sub

    Private Sub RibbonButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton33.Click
        m_CurrentLineWidth = 3
    End Sub

    Private Sub RibbonButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton34.Click
        m_CurrentLineWidth = 5
    End Sub

    Private Sub RibbonButton35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton35.Click
        m_CurrentLineWidth = 7
    End Sub

    Private Sub RibbonButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton36.Click
        m_CurrentLineWidth = 10
    End Sub

    Private Sub RibbonOrbMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem3.Click
        ' Saving points the open dialog at the saved file's folder, mirroring the open handler. A
        ' cancelled dialog changes nothing.
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            m_Picture.SavePicture(SaveFileDialog1.FileName)
            OpenFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub RibbonButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton37.Click
        ' This follows the same save path as the orb menu's save item.
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            m_Picture.SavePicture(SaveFileDialog1.FileName)
            OpenFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        End If
    End Sub
    Private Sub RibbonOrbMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem13.Click
        ' Manual start position makes the dialog honour Location, so it opens at this form's
        ' top-left corner. ShowDialog blocks this form until the dialog closes.
        Form2.StartPosition = FormStartPosition.Manual
        Form2.Location = Me.Location
        Form2.ShowDialog()
    End Sub

    Private Sub RibbonButton54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton54.Click
        ' The colour dialog opens only for the active slot, and a cancel keeps the current colour.
        ' A picked colour has no swatch, so the slot button's image is left as it was.
        If RibbonButton24.Checked = True Then
            If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                m_CurrentForeColor = ColorDialog1.Color()
            End If
        End If

        If RibbonButton25.Checked = True Then
            If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                m_CurrentFillColor = ColorDialog1.Color()
            End If
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' While AppVariables.StillDownloading is -1, the close is cancelled and the window is only
        ' hidden, with NeedsToClose set to -1 to record the request. Otherwise the process ends at
        ' once with exit code 0 through Environment.Exit.
        If AppVariables.StillDownloading = -1 Then
            Me.Hide()
            AppVariables.NeedsToClose = -1
            e.Cancel = True
        Else
            Me.Hide()
            System.Environment.Exit(0)
        End If
    End Sub
    Function GetProcessPlatform() As String
        Dim Platform As String = Nothing
        ' IntPtr.Size is the running process's pointer size in bytes: 4 gives 32 and "X86", 8
        ' gives 64 and "X64". It reports the process, not the operating system.
        If IntPtr.Size * 8 = 32 Then
            Platform = "X86"
        Else
            Platform = "X64"
        End If
        Return Platform
    End Function
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs on first start only. The flag is saved before the registry check, so the check
        ' runs once for these user settings even if a later step throws.
        If My.Settings.AlreadyOpened <> True Then
            My.Settings.AlreadyOpened = True
            My.Settings.Save()
            Dim Platform As String = GetProcessPlatform()
            ' A 32-bit process reads HKLM\SOFTWARE directly, while a 64-bit process looks under
            ' Wow6432Node, where 64-bit Windows keeps 32-bit software's HKLM\SOFTWARE entries.
            ' Both branches therefore check the same 32-bit view of the subkey.
            If Platform = "X86" Then
                Dim key As RegistryKey

                key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\MSN\Toolbar")
                ' OpenSubKey returns Nothing when the subkey is absent, and then Timer1 is started
                ' so its tick shows BingWindow. A key that is found is only closed.
                If IsNothing(key) Then
                    Timer1.Start()
                Else
                    key.Close()
                End If
            Else
                Dim key2 As RegistryKey
                key2 = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Microsoft\MSN\Toolbar")
                If IsNothing(key2) Then
                    Timer1.Start()
                Else
                    key2.Close()
                End If
            End If

        Else
        End If
    End Sub

    Private Sub RibbonOrbMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem15.Click
        Process.Start("http://www.maker.example/paintribboncomplete")
    End Sub

    Private Sub RibbonOrbOptionButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonOrbOptionButton1.Click
        ' Show is modeless, unlike Form2 and BingWindow, so the main form stays usable while it is
        ' open.
        Updates.Show()
    End Sub

    Private Sub RibbonButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton8.Click
        ' Each tool button's click unchecks the other five tools, keeping one drawing mode at a
        ' time for PictureBox1_MouseDown and PictureBox1_MouseMove. The clicked button's own
        ' Checked state is left to the ribbon.
        Dim RibbonButtons As New List(Of RibbonButton)(New RibbonButton() {RibbonButton13, RibbonButton16, RibbonButton17, RibbonButton18, RibbonButton19})

        For Each button As RibbonButton In RibbonButtons
            button.Checked = False
        Next
    End Sub

    Private Sub RibbonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton13.Click
        Dim RibbonButtons As New List(Of RibbonButton)(New RibbonButton() {RibbonButton8, RibbonButton16, RibbonButton17, RibbonButton18, RibbonButton19})

        For Each button As RibbonButton In RibbonButtons
            button.Checked = False
        Next
    End Sub

    Private Sub RibbonButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton16.Click
        Dim RibbonButtons As New List(Of RibbonButton)(New RibbonButton() {RibbonButton13, RibbonButton8, RibbonButton17, RibbonButton18, RibbonButton19})

        For Each button As RibbonButton In RibbonButtons
            button.Checked = False
        Next
    End Sub

    Private Sub RibbonButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton17.Click
        Dim RibbonButtons As New List(Of RibbonButton)(New RibbonButton() {RibbonButton13, RibbonButton16, RibbonButton8, RibbonButton18, RibbonButton19})

        For Each button As RibbonButton In RibbonButtons
            button.Checked = False
        Next
    End Sub

    Private Sub RibbonButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton18.Click
        Dim RibbonButtons As New List(Of RibbonButton)(New RibbonButton() {RibbonButton13, RibbonButton16, RibbonButton17, RibbonButton8, RibbonButton19})

        For Each button As RibbonButton In RibbonButtons
            button.Checked = False
        Next
    End Sub

    Private Sub RibbonButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton19.Click
        Dim RibbonButtons As New List(Of RibbonButton)(New RibbonButton() {RibbonButton13, RibbonButton16, RibbonButton17, RibbonButton18, RibbonButton8})

        For Each button As RibbonButton In RibbonButtons
            button.Checked = False
        Next
    End Sub

    Private Sub RibbonButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton24.Click

        ' The fore and fill slot buttons uncheck each other, so a colour click changes at most one
        ' slot.
        RibbonButton25.Checked = False

    End Sub

    Private Sub RibbonButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton25.Click

        RibbonButton24.Checked = False


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first makes this a one-shot delay. The modal window opens once at
        ' this form's location and the tick does not repeat while it is open.
        Timer1.Stop()
        BingWindow.StartPosition = FormStartPosition.Manual
        BingWindow.Location = Me.Location
        BingWindow.ShowDialog()
    End Sub

End Class
