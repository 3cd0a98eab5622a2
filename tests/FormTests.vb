''' <summary>The program's own forms and modules, inside the test host, as TARGET joins them.</summary>
Public Class FormTests

    ''' <summary>
    ''' Settings and default forms are shared by the whole test process, so each test resets the
    ''' settings to their defaults. Setting a My.Forms default form to Nothing disposes it, and the
    ''' next read builds a fresh window rather than reusing one an earlier test moved or closed.
    ''' </summary>
    Public Sub New()
        ' Each test starts from the default settings and new windows.
        ProgramSettings.Reset()
        ProgramForms.TARGET = Nothing
        ProgramForms.PICK = Nothing
        ProgramForms.SETTINGS = Nothing
        ProgramForms.SPLASH = Nothing
    End Sub

    <Fact>
    Public Sub StartShowsTheDropPictureReadyWhereAndHowItWasLeft()
        ' These are written before ProgramForms.TARGET is first read, so the newly built window is
        ' expected to take this place and opacity when shown.
        ProgramSettings.target_position = New Point(40, 60)
        ProgramSettings.my_opacity = 0.8
        Dim errors As New List(Of Exception)
        ' Exceptions thrown inside Windows Forms event handlers go to Application.ThreadException,
        ' not to the test, so they are gathered here and asserted empty. The handler is removed in
        ' Finally because the event is process-wide.
        Dim record As New Threading.ThreadExceptionEventHandler(Sub(sender, e) errors.Add(e.Exception))
        AddHandler Application.ThreadException, record
        Try
            Dim main As TARGET = ProgramForms.TARGET
            main.Show()
            main.Refresh()
            ' DoEvents lets the load and paint messages queued by Show and Refresh run before
            ' anything is checked.
            Application.DoEvents()
            Assert.Empty(errors)
            Assert.Equal("Ready...", main.Label1.Text)
            Assert.NotNull(main.PictureBox1.BackgroundImage)
            Assert.Equal(New Point(40, 60), main.Location)
            ' The third argument sets the precision: any reported opacity that rounds to 0.80
            ' passes.
            Assert.Equal(0.8, main.Opacity, 2)
            Assert.True(main.TopMost)
        Finally
            RemoveHandler Application.ThreadException, record
        End Try
    End Sub

    <Fact>
    Public Sub DraggingTheLabelMovesTheWindow()
        Dim main As TARGET = ProgramForms.TARGET
        main.Show()
        Application.DoEvents()
        Dim before As Point = main.Location
        ' The point 10,5 inside the label is turned into screen coordinates because xdotool drives
        ' the real pointer on the X display.
        Dim grip As Point = main.Label1.PointToScreen(New Point(10, 5))
        ' A single xdotool call presses, drags 30 right and 20 down, and releases. A window at
        ' 100,100 is therefore expected at 130,120.
        Xdotool($"mousemove {grip.X} {grip.Y} mousedown 1 mousemove {grip.X + 30} {grip.Y + 20} mouseup 1")
        Assert.Equal(New Point(before.X + 30, before.Y + 20), main.Location)
    End Sub

    <Fact>
    Public Sub MenuKeepsOnTopAndSetsOpacity()
        Dim main As TARGET = ProgramForms.TARGET
        main.Show()
        ' Default settings keep the window on top, so one click must turn TopMost off on the
        ' window and in the Target_Topmost setting.
        main.KeepOnTopToolStripMenuItem.PerformClick()
        Assert.False(main.TopMost)
        Assert.False(ProgramSettings.Target_Topmost)
        main.ToolStripMenuItem6.PerformClick()
        Assert.Equal(0.5, main.Opacity, 2)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        ' Reading ProgramForms.TARGET builds the main window if needed. SPLASH_Load fills the
        ' labels from the assembly's information, so these strings hold only while the built
        ' assembly carries that title and version.
        ProgramForms.TARGET.AboutToolStripMenuItem.PerformClick()
        Dim about As SPLASH = ProgramForms.SPLASH
        Assert.True(about.Visible)
        Assert.Equal("Fast Folder.JPG", about.ApplicationTitle.Text)
        Assert.Equal("Version 1.0.0.0", about.Version.Text)
    End Sub

    <Fact>
    Public Sub SettingsWindowSetsTheCoverSizeAndKeepsIt()
        ' SETTINGS_FormClosing calls Save, and Reload reads the stored settings back. 128 after
        ' Reload shows the value survived the save, not only the copy in memory.
        ProgramForms.TARGET.SettingsToolStripMenuItem.PerformClick()
        ProgramForms.SETTINGS.NumericUpDown1.Value = 128
        ProgramForms.SETTINGS.Close()
        ProgramSettings.Reload()
        Assert.Equal(128D, ProgramSettings.Maximum_Image_Size)

        ' With a 128 limit, a 1024 x 768 picture is expected to shrink by 128 / 1024 = 0.125 on
        ' both sides, giving 128 x 96.
        Dim picture As String = MakePicture(NewFolder(), "photo.png", 1024, 768)
        IMG_PROCESSING.Create_Folder_JPG(picture)
        Assert.Equal(New Size(128, 96), PictureSize(Path.Combine(Path.GetDirectoryName(picture), "Folder.jpg")))
    End Sub

    <Fact>
    Public Sub DroppedPictureMakesFolderJpgThenKeepsOrReplacesIt()
        Dim folder As String = NewFolder()
        Dim picture As String = MakePicture(folder, "photo.png", 1024, 768)
        Dim cover As String = Path.Combine(folder, "Folder.jpg")
        ' With default settings the first cover for 1024 x 768 is expected at 256 x 192, a scale
        ' of 0.25.
        Assert.True(IMG_PROCESSING.Create_Folder_JPG(picture))
        Assert.Equal("Created!", ProgramForms.TARGET.Label1.Text)
        Assert.Equal(New Size(256, 192), PictureSize(cover))

        ' The cover there is kept: replace_large on but the cover under large_picture_filesize KB,
        ' then replace_large off.
        Dim made As Byte() = File.ReadAllBytes(cover)
        ' Comparing bytes, not just existence, catches a rewrite that leaves a cover of the same
        ' size.
        For Each replace As Boolean In {True, False}
            ProgramSettings.replace_large = replace
            Assert.False(IMG_PROCESSING.Create_Folder_JPG(picture))
            Assert.Equal("Allready exists!", ProgramForms.TARGET.Label1.Text)
            Assert.Equal(made, File.ReadAllBytes(cover))
        Next

        ' replace_large on: a cover of large_picture_filesize KB is renamed and a new one is made.
        ProgramSettings.replace_large = True
        ' The 200 KB of zero bytes need not be a picture, only that large. Single demands exactly
        ' one renamed Folder-*.jpg, and its 204800 bytes show it is this file.
        File.WriteAllBytes(cover, New Byte(200 * 1024 - 1) {})
        Assert.True(IMG_PROCESSING.Create_Folder_JPG(picture))
        Assert.Equal(200 * 1024, New FileInfo(Directory.GetFiles(folder, "Folder-*.jpg").Single()).Length)
        Assert.Equal(New Size(256, 192), PictureSize(cover))
    End Sub

    <Fact>
    Public Sub SaveJpegRefusesAnExistingFileAndQualityOutside0To100()
        Dim file As String = Path.Combine(NewFolder(), "cover.jpg")
        Using picture As New Bitmap(8, 8)
            ' 101 and -1 are one step outside 0 to 100 and must not create the file, while 100,
            ' the top of the range, succeeds. The last call, on the file now present, must fail
            ' and leave those bytes as they were.
            Assert.False(Export_JPG.SaveJpeg(file, picture, 101, False))
            Assert.False(Export_JPG.SaveJpeg(file, picture, -1, False))
            Assert.False(IO.File.Exists(file))
            Assert.True(Export_JPG.SaveJpeg(file, picture, 100, False))
            Dim written As Byte() = IO.File.ReadAllBytes(file)
            Assert.False(Export_JPG.SaveJpeg(file, picture, 50, False))
            Assert.Equal(written, IO.File.ReadAllBytes(file))
        End Using
    End Sub

    <Fact>
    Public Sub DroppedFolderOffersEachPictureAndThePickMakesFolderJpg()
        Dim folder As String = NewFolder()
        MakePicture(folder, "b.png", 1024, 768)
        MakePicture(folder, "A.JPG", 300, 600)
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "not a picture")
        ' ProcessFolder shows the picker modally and returns only after it closes, so the click is
        ' sent from Shown, inside that modal loop. Start is used rather than Xdotool so the
        ' handler returns at once and the loop can take the click.
        Dim picker As PICK = ProgramForms.PICK
        Dim tiles As IMG_HLDR() = Nothing
        AddHandler picker.Shown,
            Sub()
                tiles = picker.FlowLayoutPanel1.Controls.Cast(Of IMG_HLDR)().ToArray()
                ' A.JPG sorts before b.png, so tiles(1) is the 1024 x 768 picture. notes.txt gets
                ' no tile, which leaves two.
                Dim spot As Point = tiles(1).PointToScreen(New Point(30, 30))
                Start("xdotool", $"mousemove {spot.X} {spot.Y} click 1")
            End Sub

        Assert.True(picker.ProcessFolder(folder))
        ' The 300 x 600 preview is expected at 30 x 60, a tenth of each side.
        Assert.Equal({"300 x 600", "1024 x 768"}, tiles.Select(Function(tile) tile.Label1.Text))
        Assert.Equal(New Size(30, 60), tiles(0).PictureBox1.BackgroundImage.Size)
        Assert.EndsWith("KB", tiles(0).Label2.Text)
        Assert.False(picker.Visible)
        Assert.Equal("Created!", ProgramForms.TARGET.Label1.Text)
        Assert.Equal(New Size(256, 192), PictureSize(Path.Combine(folder, "Folder.jpg")))

        ' An empty folder yields no tile, so ProcessFolder must return False without showing the
        ' picker.
        Assert.False(ProgramForms.PICK.ProcessFolder(NewFolder()))
    End Sub

End Class
