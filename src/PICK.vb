Public Class PICK

    ''' <summary>
    ''' Adds a tile for each picture directly in the folder, ordered by name, then shows the picker
    ''' modally. Returns False, showing nothing, when the folder holds no picture.
    ''' </summary>
    Public Function ProcessFolder(ByVal InputtedFolder As String) As Boolean
        Dim HasPicture As Boolean = False
        Dim files As String() = IO.Directory.GetFiles(InputtedFolder)
        Array.Sort(files)

        For Each file As String In files
            If TARGET.IsAvailableExtension(file) Then
                Dim tile As New IMG_HLDR
                tile.LoadImagePreview(file)
                FlowLayoutPanel1.Controls.Add(tile)
                HasPicture = True
            End If
        Next

        If HasPicture = False Then Return False

        ' Modal, as ProcessCommandLineImage ends a process started with a path once this returns.
        ShowDialog()
        Return True
    End Function

    ''' <summary>
    ''' Called by every click handler of a tile once Folder.jpg is made.
    ''' </summary>
    Public Sub MeCloser()
        Close()

        If TARGET.IsImmediateCloseAfterPick = True Then
            End
        End If
    End Sub

End Class
