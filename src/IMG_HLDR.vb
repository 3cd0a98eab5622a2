''' <summary>
''' Shows one picture as a clickable preview. LoadImagePreview must run first: it stores the path
''' and shows a thumbnail, the pixel dimensions and the file size. Clicking the picture box, either
''' label or the control itself builds Folder.jpg from the stored path through Create_Folder_JPG and
''' then calls PICK.MeCloser.
''' </summary>
Public Class IMG_HLDR

    Private ImgPth As String = ""
    Private ImgSize As String = ""
    Private ImgFileSize As String = ""
    Private InImg As Image
    Private ThumbnailImg As Image
    Public Function LoadImagePreview(ByVal InputtedPath As String) As Boolean
        ImgPth = InputtedPath
        InImg = Image.FromFile(InputtedPath, False)
        ' The thumbnail is one tenth of each side, e.g. 1920x1080 gives 192x108.
        ThumbnailImg = InImg.GetThumbnailImage(CInt(InImg.Width * 0.1), CInt(InImg.Height * 0.1), Nothing, Nothing)
        Me.PictureBox1.BackgroundImage = ThumbnailImg


        Me.Label1.Text = InImg.Width & " x " & InImg.Height

        ' Only the thumbnail stays in use after this, since the dimensions have already been read
        ' into Label1.
        InImg.Dispose()

        ' Bytes are divided by 1024 without rounding, so 1536 bytes shows as 1.5KB.
        Me.Label2.Text = (My.Computer.FileSystem.GetFileInfo(InputtedPath).Length / 1024) & "KB"

        Return True
    End Function

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Call IMG_PROCESSING.Create_Folder_JPG(ImgPth)
        PICK.MeCloser()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Call IMG_PROCESSING.Create_Folder_JPG(ImgPth)
        PICK.MeCloser()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Call IMG_PROCESSING.Create_Folder_JPG(ImgPth)
        PICK.MeCloser()
    End Sub

    Private Sub IMG_HLDR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

        Call IMG_PROCESSING.Create_Folder_JPG(ImgPth)
        PICK.MeCloser()
    End Sub
End Class
