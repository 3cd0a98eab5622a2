''' <summary>The built program, started with a path or closed as its users do.</summary>
Public Class ProgramTests

    <Fact>
    Public Sub PicturePathMakesFolderJpgAndExits()
        ' Each start gets its own empty HOME, so the program runs on default settings. Finish
        ' asserts exit code 0.
        Dim folder As String = NewFolder()
        Finish(StartProgram(MakePicture(folder, "photo.png", 1024, 768), NewFolder()))
        Assert.Equal(New Size(256, 192), PictureSize(Path.Combine(folder, "Folder.jpg")))

        ' A path that is not a picture must still end with exit code 0 and write no Folder.jpg.
        Dim notes As String = Path.Combine(NewFolder(), "notes.txt")
        File.WriteAllText(notes, "not a picture")
        Finish(StartProgram(notes, NewFolder()))
        Assert.False(File.Exists(Path.Combine(Path.GetDirectoryName(notes), "Folder.jpg")))
    End Sub

    <Fact>
    Public Sub FolderPathOffersItsPicturesAndExitsAfterThePick()
        Dim folder As String = NewFolder()
        MakePicture(folder, "tall.png", 300, 600)
        Dim program As Process = StartProgram(folder, NewFolder())
        ' --sync waits for the picker window to exist, and 40,40 lands on its only tile. The long
        ' side 600 becomes 256, so 300 becomes 128.
        Xdotool("search --sync --name ""Pick the picture"" mousemove --window %1 40 40 click 1")
        Finish(program)
        Assert.Equal(New Size(128, 256), PictureSize(Path.Combine(folder, "Folder.jpg")))
    End Sub

    <Fact>
    Public Sub ClosingKeepsThePlaceWhereTheNextStartOpens()
        Dim home As String = NewFolder()
        ' wmctrl -c asks a window manager to close the window, so openbox runs for this test and
        ' is killed in Finally.
        Dim windowManager As Process = Start("openbox", "")
        Try
            Dim first As Process = StartProgram(Nothing, home)
            Xdotool("search --sync --name ""Fast Folder.JPG"" windowmove %1 200 150")
            Dim left As String = Xdotool("search --name ""Fast Folder.JPG"" getwindowgeometry %1")
            Finish(Start("wmctrl", "-c ""Fast Folder.JPG"""))
            Finish(first)

            Dim second As Process = StartProgram(Nothing, home)
            Dim opened As String = Xdotool("search --sync --name ""Fast Folder.JPG"" getwindowgeometry %1")
            second.Kill()
            ' The second line of getwindowgeometry reads "Position: x,y". The pattern accepts any
            ' 2xx,1xx rather than exactly 200,150, and the second start must report the same line.
            Dim place As String = left.Split(CChar(vbLf))(1)
            Assert.Matches("Position: 2\d\d,1\d\d ", place)
            Assert.Equal(place, opened.Split(CChar(vbLf))(1))
        Finally
            windowManager.Kill()
        End Try
    End Sub

End Class
