Public Class TARGET

    'vb.net DWM interop code:

    'Dwmapi.dll is installed on Windows Vista systems by default and includes DWM features like adding effects used by Window Manager to control the positions and borders of all windows and composite their look.

    Public Declare Auto Sub DwmExtendFrameIntoClientArea Lib "dwmapi.dll" (
    ByVal hWnd As IntPtr, ByRef pMargins As Margins)

    'This gets information about the current window manager. 
    'To enable the glow effect, the Desktop Window Manager (DWM) must be running. 

    Public Declare Auto Sub DwmIsCompositionEnabled Lib "dwmapi.dll" (
    ByRef IsIt As Boolean)

    'The Margins structure specifies how much of an inset to use on each of the window's four edges. 

    'This type structure sets the client margins to extend into a Window's client area bounded by the specified numbers of pixels of the window's top, bottom, left, and right sides 
    'when using DwmExtendFrameIntoClientArea() previously defined.

    Public Structure Margins
        ''' <summary>
        ''' The field order must stay Left, Right, Top, Bottom to match the native MARGINS layout
        ''' that DwmExtendFrameIntoClientArea reads.
        ''' </summary>
        Dim Left As Int32
        Dim Right As Int32
        Dim Top As Int32
        Dim Bottom As Int32
    End Structure

    'Basic variables
    Dim PANGFX As Graphics
    Public IsImmediateCloseAfterPick As Boolean
    Private PointOfBeginDrag As Point
    Private IsVistaSystem As Boolean
    Dim DWMFrame As SolidBrush
    Dim inset As Margins

    'Test to see if Vista or Windows 7 is in use
    Public Function IsVistaSys() As Boolean
        Dim MajorOsVer As Integer

        ' OSVersion looks like "6.1.7601.65536", so the first part gives the major version 6.
        ' Vista (6.0), Windows 7 (6.1) and later all return True. CInt throws if the first part is
        ' not numeric.
        MajorOsVer = CInt(My.Computer.Info.OSVersion.Split("."c)(0))
        If MajorOsVer >= 6 Then

            'VISTA and Windows 7+!

            Return True

        End If

        Return False

    End Function
    Private Sub TARGET_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'Store user position and opacity
        My.Settings.target_position = Location
        My.Settings.my_opacity = Opacity

        My.Settings.Save()

        My.Application.DoEvents()

        'Updater - download updates in background though they won't be installed until re-launch
        If My.Settings.auto_update = True Then
            SETTINGS.launch_updater(True)

        End If

        'Auto Update
        Try
            ' CurrentDeployment throws when the program is not ClickOnce-deployed. The empty Catch
            ' lets closing go on.
            If System.Deployment.Application.ApplicationDeployment.CurrentDeployment.IsFirstRun Then
                My.Settings.auto_update = True
                My.Settings.Save()
            End If
        Catch ex As System.Exception
        End Try

        My.Application.DoEvents()

        End

    End Sub
    Private Sub TARGET_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        'Size Aero glass margin to make it appear so the user can drag the window and drag and drop images
        inset.Top = AeroPanel.Height
        inset.Left = 0
        inset.Right = 0
        inset.Bottom = 0

        'Set to false to begin with and check to see if composition is enabled
        Dim IsAeroEnabled As Boolean = False

        ' dwmapi.dll only exists on Vista and later, so the call is made only when the major
        ' version is 6 or more.
        If IsVistaSystem = True Then
            DwmIsCompositionEnabled(IsAeroEnabled)

        End If

        'Check to see if there is any chance of extending our DWM frame into our window
        If IsAeroEnabled = True Then

            'If we are a Vista system then
            If IsVistaSystem = True Then

                'Assign the glass effect
                DwmExtendFrameIntoClientArea(Handle, inset)

            End If

        Else
            'If we are not a vista system then
            'Then assign some regular colors
            PictureBox1.BackColor = SystemColors.Control
            AeroPanel.BackColor = SystemColors.Control

        End If

        'Refresh the black background panel
        PANGFX.Dispose()
        ' The old Graphics is disposed before a new one is taken. PANGFX must already hold one
        ' from Load before the first Paint.
        PANGFX = AeroPanel.CreateGraphics()
        PANGFX.FillRectangle(DWMFrame, New Rectangle(0, 0, AeroPanel.Width, AeroPanel.Height))

    End Sub
    Private Sub TARGET_Load(sender As Object, e As EventArgs) Handles Me.Load

        My.Application.DoEvents()


        'Allow drops into the form and aero panel
        Me.AllowDrop = True
        AeroPanel.AllowDrop = True

        'Set the abilty to paint all over our form
        PANGFX = AeroPanel.CreateGraphics()
        DWMFrame = New SolidBrush(Color.Black)
        IsVistaSystem = IsVistaSys()

        'Set Position to our last known one
        Location = My.Settings.target_position

        'Load our opacity into our form
        Opacity = My.Settings.my_opacity

        'Auto process command line from shell extension on minature

        If My.Application.CommandLineArgs.Count = 1 Then

            'Auto Run
            Me.IsImmediateCloseAfterPick = True

            My.Application.DoEvents()

            'Process image
            ProcessCommandLineImage(My.Application.CommandLineArgs.Item(0))

        End If

    End Sub
    Private Sub AeroPanel_DragDrop(sender As Object, e As DragEventArgs) Handles AeroPanel.DragDrop

        'Okay then, use our button to turn that drag and drop data into our command line one for processing

        Dim filePaths As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())

        ' Drops that are not files give Nothing. Drops of several items are ignored; only a single
        ' file or folder is processed.
        If filePaths IsNot Nothing AndAlso filePaths.Length = 1 Then
            ProcessCommandLineImage(filePaths(0))

        End If

    End Sub
    ''' <summary>
    ''' Whenever the program was started with any command-line arguments, this ends the process
    ''' after the first path is handled, even when the path came from a later drag and drop. With no
    ''' arguments it always returns True.
    ''' </summary>
    Public Function ProcessCommandLineImage(InputtedCMDIMGPTH As String) As Boolean

        'Dragged a folder
        If My.Computer.FileSystem.DirectoryExists(InputtedCMDIMGPTH) Then

            'Unload pending processings
            Try
                ' Any error while clearing or closing the picker is ignored, so the new folder is
                ' still processed.
                PICK.FlowLayoutPanel1.Controls.Clear()
                PICK.Close()
            Catch ex As Exception
            End Try

            Label1.Text = "Generating Thumbnails..."

            My.Application.DoEvents()

            If PICK.ProcessFolder(InputtedCMDIMGPTH) Then
                My.Application.DoEvents()
            Else
                My.Application.DoEvents()
            End If

            'Fast-picking a file
        ElseIf My.Computer.FileSystem.FileExists(InputtedCMDIMGPTH) Then

            'Available extension exists
            If IsAvailableExtension(InputtedCMDIMGPTH) Then

                'Process it
                IMG_PROCESSING.Create_Folder_JPG(InputtedCMDIMGPTH)

            End If

        End If

        'Exit as commandlines count as it appears there is nothing to process so based on above we exit
        If My.Application.CommandLineArgs.Count > 0 Then
            End
        End If

        'If we get to this point then we can continue. No picture can be generated so we keep going.

        Return True

    End Function
    ''' <summary>
    ''' True for the picture files that Folder.jpg is made from.
    ''' </summary>
    Public Shared Function IsAvailableExtension(InputtedCMDIMGPTH As String) As Boolean

        Dim AvailableExtension As Boolean = False

        ' Matching is on the lowercased end of the whole path, without the dot. For example,
        ' "Photo.JPG" becomes "photo.jpg" and matches "jpg".
        If LCase(InputtedCMDIMGPTH).EndsWith("jpeg") Then AvailableExtension = True
        If LCase(InputtedCMDIMGPTH).EndsWith("jpg") Then AvailableExtension = True
        If LCase(InputtedCMDIMGPTH).EndsWith("bmp") Then AvailableExtension = True
        If LCase(InputtedCMDIMGPTH).EndsWith("png") Then AvailableExtension = True
        If LCase(InputtedCMDIMGPTH).EndsWith("gif") Then AvailableExtension = True
        If LCase(InputtedCMDIMGPTH).EndsWith("tif") Then AvailableExtension = True

        Return AvailableExtension

    End Function
    Private Sub TARGET_DragEnter(sender As Object, e As Windows.Forms.DragEventArgs) Handles MyBase.DragEnter
        ' Without an Effect here, DragDrop is never raised.
        e.Effect = DragDropEffects.All
    End Sub
    Private Sub AeroPanel_DragEnter(sender As Object, e As Windows.Forms.DragEventArgs) Handles AeroPanel.DragEnter
        e.Effect = DragDropEffects.All
    End Sub
    Private Sub AeroPanel_MouseDown(sender As Object, e As MouseEventArgs) Handles AeroPanel.MouseDown

        'Begin drag
        PointOfBeginDrag.X = e.X
        PointOfBeginDrag.Y = e.Y
    End Sub
    Private Sub AeroPanel_MouseMove(sender As Object, e As MouseEventArgs) Handles AeroPanel.MouseMove

        'Move form
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mouse coordinates are relative to the control, and the control moves with the form.
            ' So the form shifts by the offset from the press point. For example, a press at
            ' (10,5) and a move to (14,5) give Left + 4.
            Left = Left + (e.X - PointOfBeginDrag.X)

            Top = Top + (e.Y - PointOfBeginDrag.Y)

        End If
    End Sub
    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        'Begin drag
        PointOfBeginDrag.X = e.X

        PointOfBeginDrag.Y = e.Y
    End Sub
    Private Sub Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles Label1.MouseMove

        'Move form
        If e.Button = Windows.Forms.MouseButtons.Left Then

            Left = Left + (e.X - PointOfBeginDrag.X)

            Top = Top + (e.Y - PointOfBeginDrag.Y)

        End If
    End Sub
    Private Sub PictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles PictureBox1.DragDrop

    End Sub
    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        'Begin drag
        PointOfBeginDrag.X = e.X

        PointOfBeginDrag.Y = e.Y
    End Sub
    Private Sub PictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove

        'Move form
        If e.Button = Windows.Forms.MouseButtons.Left Then

            Left = Left + (e.X - PointOfBeginDrag.X)

            Top = Top + (e.Y - PointOfBeginDrag.Y)

        End If
    End Sub
    Private Sub KeepOnTopToolStripMenuItem_CheckStateChanged(sender As Object, e As EventArgs) Handles KeepOnTopToolStripMenuItem.CheckStateChanged

        'Enable keep on top feature
        If KeepOnTopToolStripMenuItem.Checked = True Then
            TopMost = True
        Else
            TopMost = False
        End If

        ' Form has no TopMostChanged event, so its binding never writes the setting back.
        My.Settings.Target_Topmost = TopMost

    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        'Show splash
        SPLASH.Show()

    End Sub
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click

        'Show settings
        SETTINGS.Show()

    End Sub
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click

        'Close program
        End

    End Sub
    Private Sub WwwdorvolorcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WwwdorvolorcomToolStripMenuItem.Click

        'Website
        Using Process.Start("http://www.dorvolor.com")

        End Using

    End Sub
    Private Sub OpacityToolStripMenuItem_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles OpacityToolStripMenuItem.DropDownItemClicked

        'Extract item value and assign to our this opacity
        Opacity = Val(CStr(e.ClickedItem.Tag))

    End Sub
    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click

        ' The relative path is resolved against the current working directory.
        If My.Computer.FileSystem.FileExists("Documentation.html") = True Then
            Using Process.Start("Documentation.html")

            End Using
        End If

    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

End Class
