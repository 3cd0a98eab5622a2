' Helpers for the tests: folders and pictures, the program's own forms and settings, the built
' program, and the X tools (xdotool, wmctrl, openbox) that act as its user.
Module TestKit

    ''' <summary>
    ''' These are the program's own default forms, reached by global name, so tests drive the same
    ''' instances the program would.
    ''' </summary>
    Public ReadOnly Property ProgramForms As Global.Fast_Folder.JPG.My.MyProject.MyForms
        Get
            Return Global.Fast_Folder.JPG.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Writing these settings changes what the program's forms read in this process.
    ''' </summary>
    Public ReadOnly Property ProgramSettings As Global.Fast_Folder.JPG.My.MySettings
        Get
            Return Global.Fast_Folder.JPG.My.MySettings.Default
        End Get
    End Property

    Public Function NewFolder() As String
        ' A GUID in "N" form gives each test a folder of its own under the temp path. These
        ' folders are never deleted.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "ffjpg-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Function MakePicture(folder As String, name As String, width As Integer, height As Integer) As String
        Dim file As String = Path.Combine(folder, name)
        Using picture As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.SteelBlue)
            End Using
            ' The data is always PNG whatever the extension, so "A.JPG" holds PNG data.
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    Public Function PictureSize(file As String) As Size
        ' Image.FromFile keeps the file locked until disposed, so Using releases it once the size
        ' is read.
        Using picture As Image = Image.FromFile(file)
            Return picture.Size
        End Using
    End Function

    Public Function Start(command As String, arguments As String, Optional home As String = Nothing) As Process
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' HOME is replaced only for this child, so its settings are kept under home.
        If home IsNot Nothing Then info.EnvironmentVariables("HOME") = home
        Return Process.Start(info)
    End Function

    ''' <summary>The built program, as its users start it, with its settings kept in home.</summary>
    Public Function StartProgram(argument As String, home As String) As Process
        Dim exe As String = GetType(TARGET).Assembly.Location
        ' The argument is quoted so a path with spaces stays one argument.
        Return Start("mono", """" & exe & """ " & If(argument Is Nothing, "", """" & argument & """"), home)
    End Function

    ''' <summary>Waits for a process to end, pumping this thread's windows meanwhile; returns its output.</summary>
    Public Function Finish(running As Process) As String
        ' Output is read asynchronously before waiting, so a full pipe cannot stall the child.
        ' Windows are pumped for up to 30 seconds because the child may be acting on this
        ' process's windows.
        Dim output As Threading.Tasks.Task(Of String) = running.StandardOutput.ReadToEndAsync()
        Dim limit As Date = Now.AddSeconds(30)
        While Not running.HasExited AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' A process still running after the limit is killed, and the assertion then fails on its
        ' exit code.
        If Not running.HasExited Then running.Kill()
        Assert.True(running.WaitForExit(1000) AndAlso running.ExitCode = 0, "did not end well: " & running.StartInfo.Arguments)
        ' About 200 ms of further pumping lets this process's windows handle input the child sent
        ' just before it ended.
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Return output.Result
    End Function

    Public Function Xdotool(arguments As String) As String
        Return Finish(Start("xdotool", arguments))
    End Function

End Module
