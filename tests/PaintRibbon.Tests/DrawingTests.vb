Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports PaintRibbon

' Drawing through Form1's ribbon and canvas, then the rules of the drawing model.
Public Class DrawingTests

    ''' <summary>
    ''' Compares ARGB values because a Color from GetPixel has no name, and = on Color would then
    ''' call even a white pixel unequal to Color.White.
    ''' </summary>
    Private Shared Function IsWhite(ByVal c As Color) As Boolean
        Return c.ToArgb() = Color.White.ToArgb()
    End Function

    <Fact> Public Sub LineIsDrawnInColour1AtTheChosenWidth()
        Dim form As Form1 = ShowForm1()
        Assert.True(form.RibbonButton16.Checked)
        ' The line is expected to cover 3 pixels above and below y=50 but not 10 below, so the
        ' chosen width lies between 7 and 20 pixels.
        Click(form, form.RibbonButton36)
        Drag(form, 20, 50, 200, 50)
        Dim canvas As Bitmap = Ui.Canvas(form)
        Assert.Equal(Color.Black.ToArgb(), canvas.GetPixel(100, 47).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), canvas.GetPixel(100, 53).ToArgb())
        Assert.True(IsWhite(canvas.GetPixel(100, 60)))
        form.Dispose()
    End Sub

    <Fact> Public Sub RectangleIsFilledWithColour2AndToolsClearEachOther()
        Dim form As Form1 = ShowForm1()
        ' Checking one tool button is expected to uncheck the button checked at start, so tool
        ' buttons behave as a group.
        Click(form, form.RibbonButton19)
        Assert.True(form.RibbonButton19.Checked)
        Assert.False(form.RibbonButton16.Checked)
        Dim swatch As Image = form.RibbonButton25.Image
        ' Choosing this target unchecks RibbonButton24, so the next colour click goes to colour 2,
        ' the fill.
        Click(form, form.RibbonButton25)
        Assert.False(form.RibbonButton24.Checked)
        Click(form, form.RibbonButton32)
        ' NotSame only proves the swatch got a new Image object, not that its pixels changed.
        Assert.NotSame(swatch, form.RibbonButton25.Image)
        Drag(form, 20, 20, 120, 100)
        Dim canvas As Bitmap = Ui.Canvas(form)
        ' (70,60) is the centre of the dragged box from (20,20) to (120,100), and (150,60) lies to
        ' its right.
        Assert.Equal(Color.Red.ToArgb(), canvas.GetPixel(70, 60).ToArgb())
        Assert.True(IsWhite(canvas.GetPixel(150, 60)))
        form.Dispose()
    End Sub

    <Fact> Public Sub EllipseFillsOnlyTheEllipseInTheBox()
        Dim form As Form1 = ShowForm1()
        Click(form, form.RibbonButton18)
        Click(form, form.RibbonButton25)
        Click(form, form.RibbonButton30)
        Drag(form, 20, 20, 220, 120)
        Dim canvas As Bitmap = Ui.Canvas(form)
        Assert.Equal(Color.Gray.ToArgb(), canvas.GetPixel(120, 70).ToArgb())
        ' (26,26) is inside the box but outside the ellipse centred at (120,70) with half-axes 100
        ' and 50: (94/100)² + (44/50)² = 1.66, which is more than 1.
        Assert.True(IsWhite(canvas.GetPixel(26, 26)))
        form.Dispose()
    End Sub

    <Fact> Public Sub StarFillsItsCentreButNotTheBoxCorners()
        Dim form As Form1 = ShowForm1()
        Click(form, form.RibbonButton17)
        Click(form, form.RibbonButton25)
        Click(form, form.RibbonButton47)
        Drag(form, 20, 20, 220, 220)
        Dim canvas As Bitmap = Ui.Canvas(form)
        Assert.Equal(Color.DarkBlue.ToArgb(), canvas.GetPixel(120, 120).ToArgb())
        Assert.True(IsWhite(canvas.GetPixel(30, 30)))
        ' Both points are inside the 200-pixel box near its corners, where the star has no points.
        Assert.True(IsWhite(canvas.GetPixel(210, 210)))
        form.Dispose()
    End Sub

    <Fact> Public Sub FreehandDrawsOnTheScreenAndKeepsItsStrokesInThePicture()
        Dim form As Form1 = ShowForm1()
        Click(form, form.RibbonButton8)
        Assert.False(form.RibbonButton16.Checked)
        Click(form, form.RibbonButton36)
        Click(form, form.RibbonButton32)
        Drag(form, 20, 80, 200, 80)
        ' CopyFromScreen reads what is on the screen, so this needs the window visible and
        ' uncovered; it shows the stroke was drawn while dragging, before any repaint.
        Dim screen As New Bitmap(300, 150)
        Using gr As Graphics = Graphics.FromImage(screen)
            gr.CopyFromScreen(form.PictureBox1.PointToScreen(Point.Empty), Point.Empty, screen.Size)
        End Using
        Assert.Equal(Color.Red.ToArgb(), screen.GetPixel(100, 80).ToArgb())
        ' A repaint draws the strokes again, in colour 1 at the chosen width.
        Dim canvas As Bitmap = Ui.Canvas(form)
        Assert.Equal(Color.Red.ToArgb(), canvas.GetPixel(100, 77).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), canvas.GetPixel(100, 83).ToArgb())
        Assert.True(IsWhite(canvas.GetPixel(100, 90)))
        form.Dispose()
    End Sub

    <Fact> Public Sub SelectedShapeShowsYellowAndFollowsTheMouse()
        Dim form As Form1 = ShowForm1()
        ' The width is set first, so the selection test draws a rectangle with a wide outline; 13
        ' is the selection tool.
        Click(form, form.RibbonButton36)
        Click(form, form.RibbonButton19)
        Click(form, form.RibbonButton25)
        Click(form, form.RibbonButton32)
        Drag(form, 20, 20, 80, 80)
        Click(form, form.RibbonButton13)
        ' The drag starts inside the shape at (50,50); afterwards the old spot must be white again
        ' and the shape's fill must lie under the final mouse point.
        Drag(form, 50, 50, 200, 150)
        Dim canvas As Bitmap = Ui.Canvas(form)
        Assert.True(IsWhite(canvas.GetPixel(50, 50)))
        Assert.Equal(Color.Red.ToArgb(), canvas.GetPixel(200, 150).ToArgb())
        Assert.Equal(Color.Yellow.ToArgb(), canvas.GetPixel(172, 140).ToArgb())
        form.Dispose()
    End Sub

    <Fact> Public Sub EditColorsGivesTheChosenColourToTheCheckedTarget()
        Dim form As Form1 = ShowForm1()
        Click(form, form.RibbonButton36)
        ' The dialog is preset and then answered with its accept button, so Blue comes back as the
        ' chosen colour for the target checked at start.
        form.ColorDialog1.Color = Color.Blue
        Answer(Sub() Click(form, form.RibbonButton54))
        Drag(form, 20, 50, 200, 50)
        Assert.Equal(Color.Blue.ToArgb(), Ui.Canvas(form).GetPixel(100, 50).ToArgb())
        form.Dispose()
    End Sub

    <Fact> Public Sub SaveNewAndOpenBringThePictureBack()
        Dim form As Form1 = ShowForm1()
        Click(form, form.RibbonButton19)
        Click(form, form.RibbonButton25)
        Click(form, form.RibbonButton32)
        Drag(form, 20, 20, 120, 100)
        ' Guid names keep runs from finding each other's files.
        Dim orb_file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pic")
        Dim quick_file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pic")
        form.SaveFileDialog1.FileName = orb_file
        Answer(Sub() Click(form, form.RibbonOrbMenuItem3))
        form.SaveFileDialog1.FileName = quick_file
        ' The quick-access save is only checked by reading its file back, while the orb file is
        ' reopened through the form.
        Answer(Sub() Click(form, form.RibbonButton37))
        Assert.NotNull(PictureDraw.LoadPicture(quick_file))

        ' This command is expected to blank the canvas, so the later red pixel can only come from
        ' opening orb_file.
        Click(form, form.RibbonOrbMenuItem1)
        Assert.True(IsWhite(Ui.Canvas(form).GetPixel(70, 60)))

        form.OpenFileDialog1.FileName = orb_file
        Answer(Sub() Click(form, form.RibbonOrbMenuItem2))
        Assert.Equal(Color.Red.ToArgb(), Ui.Canvas(form).GetPixel(70, 60).ToArgb())

        ' A file that is no picture leaves the current one.
        File.WriteAllText(quick_file, "no picture")
        form.OpenFileDialog1.FileName = quick_file
        Answer(Sub() Click(form, form.RibbonOrbMenuItem2))
        Assert.Equal(Color.Red.ToArgb(), Ui.Canvas(form).GetPixel(70, 60).ToArgb())
        form.Dispose()
    End Sub

    <Fact> Public Sub EmptyShapesAreRemovedOnMouseUpButAFlatStarStays()
        Dim form As Form1 = ShowForm1()
        Click(form, form.RibbonButton36)
        Click(form, form.RibbonButton19)
        ' A drag with no height gives an empty rectangle, and the zero-length drag below gives an
        ' empty line; both must be gone after mouse up.
        Drag(form, 20, 50, 200, 50)
        Click(form, form.RibbonButton16)
        Drag(form, 100, 100, 100, 100)
        Dim canvas As Bitmap = Ui.Canvas(form)
        Assert.True(IsWhite(canvas.GetPixel(100, 50)))
        Assert.True(IsWhite(canvas.GetPixel(100, 100)))
        Click(form, form.RibbonButton17)
        ' A star with no width still draws, so (100,100) on its vertical extent is not white.
        Drag(form, 100, 20, 100, 200)
        Assert.False(IsWhite(Ui.Canvas(form).GetPixel(100, 100)))
        form.Dispose()
    End Sub

    <Fact> Public Sub EachShapeIsHitWhereItIsDrawn()
        Dim rect As New DrawRectangle(Color.Black, Color.White, 1, 10, 10, 50, 30)
        Assert.True(rect.IsAt(30, 20))
        Assert.False(rect.IsAt(60, 20))

        Dim circle As New DrawCircle(Color.Black, Color.White, 1, 10, 10, 50, 50)
        Assert.True(circle.IsAt(30, 30))
        ' (12,12) is inside the box but 25.5 pixels from the centre (30,30), more than the radius
        ' of 20.
        Assert.False(circle.IsAt(12, 12))

        Dim line As New DrawLine(Color.Black, 1, 10, 10, 110, 10)
        ' A point 2 pixels off the segment hits and one 10 pixels off misses; (120,10) lies on the
        ' line's extension past its end and misses, so the test is against the segment only.
        Assert.True(line.IsAt(60, 12))
        Assert.False(line.IsAt(60, 20))
        Assert.False(line.IsAt(120, 10))

        Dim star As New DrawStar(Color.Black, Color.White, 1, 0, 0, 100, 100)
        Assert.True(star.IsAt(50, 50))
        ' (50,-2) lies just above the box, near the star's top point, yet hits; (5,5) is in the
        ' box corner and misses.
        Assert.True(star.IsAt(50, -2))
        Assert.False(star.IsAt(5, 5))
    End Sub

    <Fact> Public Sub OnlyTheTopmostShapeAtThePointIsSelected()
        Dim picture As New PictureDraw(Color.White)
        Dim below As New DrawRectangle(Color.Black, Color.White, 1, 0, 0, 50, 50)
        Dim above As New DrawRectangle(Color.Black, Color.White, 1, 25, 25, 75, 75)
        picture.Add(below)
        picture.Add(above)
        ' (30,30) lies in both rectangles, so the one added later, drawn on top, must win and the
        ' other stays unselected.
        picture.SelectObjectAt(30, 30)
        Assert.True(above.IsSelected)
        Assert.False(below.IsSelected)
        picture.SelectObjectAt(10, 10)
        Assert.True(below.IsSelected)
        Assert.False(above.IsSelected)
        ' No shape covers (200,200), so every selection is cleared, and the move after it changes
        ' no coordinates.
        picture.SelectObjectAt(200, 200)
        Assert.False(below.IsSelected)
        picture.MoveSelectedDrawableToMouse(100, 100)
        Assert.Equal(0, below.X1)
        Assert.Equal(25, above.X1)
    End Sub

    <Fact> Public Sub ASavedPictureIsReadBackWholeAndOtherFilesAreNone()
        Dim picture As New PictureDraw(Color.Beige)
        picture.Add(New DrawLine(Color.Red, 3, 5, 5, 90, 60))
        picture.Add(New DrawRectangle(Color.Blue, Color.Green, 2, 10, 10, 40, 30))
        picture.Add(New DrawCircle(Color.Black, Color.Orange, 1, 50, 10, 90, 50))
        picture.Add(New DrawStar(Color.Purple, Color.Yellow, 1, 10, 40, 50, 90))
        Dim file_name As String = Path.GetTempFileName()
        picture.SavePicture(file_name)
        Dim loaded As PictureDraw = PictureDraw.LoadPicture(file_name)
        Dim expected As New Bitmap(100, 100)
        Dim actual As New Bitmap(100, 100)
        ' Both pictures are rendered onto equal bitmaps and compared pixel by pixel, so any lost
        ' shape, colour or width shows up as a difference.
        picture.Draw(Graphics.FromImage(expected))
        loaded.Draw(Graphics.FromImage(actual))
        For x As Integer = 0 To 99
            For y As Integer = 0 To 99
                Assert.Equal(expected.GetPixel(x, y), actual.GetPixel(x, y))
            Next
        Next

        Using stream As New FileStream(file_name, FileMode.Create)
            ' A valid serialized object of another type must give Nothing from LoadPicture rather
            ' than an exception.
            Call New BinaryFormatter().Serialize(stream, "no picture")
        End Using
        Assert.Null(PictureDraw.LoadPicture(file_name))
    End Sub

End Class
