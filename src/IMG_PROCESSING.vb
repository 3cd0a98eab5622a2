''' <summary>
''' Builds a Folder.jpg cover beside a chosen picture and reports progress in TARGET.Label1.
''' Create_Folder_JPG uses the settings to decide whether an existing cover may be replaced and
''' renames any replaced cover aside. It then scales the picture so the side that is not shorter
''' equals Maximum_Image_Size and passes the result to Export_JPG to be saved at Thumbnail_Quality.
''' </summary>
Module IMG_PROCESSING
    ''' <summary>
    ''' Writes Folder.jpg into the picture's folder. Returns False when a cover already exists, unless
    ''' replace_large is on and the cover is at least large_picture_filesize KB.
    ''' </summary>
    Public Function Create_Folder_JPG(ByVal InputtedFilePath As String) As Boolean
        TARGET.Label1.Text = "Creating Folder.jpg!"
        Dim canmake As Boolean = False
        Dim max_filesize As Integer
        Dim new_cover As String


        Dim replace_large_cover As Boolean = My.Settings.replace_large
        Dim max_imagesize As Integer = Convert.ToInt32(My.Settings.Maximum_Image_Size)
        Dim resizedSize As Size
        Dim resizeMode As Drawing2D.InterpolationMode = My.Settings.resize_mode


        ' The setting is in KB, and multiplying by 1024 gives bytes to compare with the file
        ' length, e.g. 200 becomes 204800.
        max_filesize = Convert.ToInt32((My.Settings.large_picture_filesize) * 1024)
        new_cover = My.Computer.FileSystem.CombinePath(My.Computer.FileSystem.GetParentPath(InputtedFilePath), "Folder.jpg")
        My.Application.DoEvents()

        If My.Computer.FileSystem.FileExists(new_cover) = True Then
            If replace_large_cover = True Then


                If My.Computer.FileSystem.GetFileInfo(new_cover).Length >= max_filesize Then
                    TARGET.Label1.Text = "Replacing existing..."
                    Call My.Application.DoEvents()
                    ' The old cover stays in the same folder under a tick-count name, which frees
                    ' the Folder.jpg name for the new file.
                    My.Computer.FileSystem.RenameFile(new_cover, "Folder-" & My.Computer.Clock.TickCount & ".jpg")
                    Call My.Application.DoEvents()
                    canmake = True

                Else
                    canmake = False
                End If
            Else
                canmake = False
            End If
        Else
            canmake = True
        End If

        If canmake = True Then

            Dim InImg As Image
            InImg = Image.FromFile(InputtedFilePath, False)
            Try


                ' The scale factor is the longer side divided by the limit, e.g. 2000x1000 with a
                ' limit of 500 gives 500x250. Square pictures take the Else branch and end up
                ' limit by limit.
                If InImg.Width > InImg.Height Then
                    resizedSize.Width = max_imagesize
                    resizedSize.Height = CInt(InImg.Height / (InImg.Width / max_imagesize))
                Else
                    resizedSize.Height = max_imagesize
                    resizedSize.Width = CInt(InImg.Width / (InImg.Height / max_imagesize))
                End If

                Dim resizedBitmap As New Bitmap(resizedSize.Width, resizedSize.Height)
                Using g As Graphics = Graphics.FromImage(resizedBitmap)
                    g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                    g.InterpolationMode = resizeMode
                    g.DrawImage(InImg, 0, 0, resizedBitmap.Width, resizedBitmap.Height)
                End Using


                ' BMP_To_JPEG disposes resizedBitmap, so from here on only new_BMP is used and
                ' disposed.
                Dim new_BMP As Image = BMP_To_JPEG(resizedBitmap)

                Export_JPG.SaveJpeg(new_cover, new_BMP, Convert.ToInt64(My.Settings.Thumbnail_Quality), False)
                TARGET.Label1.Text = "Created!"

                new_BMP.Dispose()
            Finally
                ' This runs even if resizing or saving throws, which releases the file lock that
                ' Image.FromFile holds on the source picture.
                InImg.Dispose()
            End Try

            GC.Collect()
        Else
            TARGET.Label1.Text = "Allready exists!"
            Return False
        End If
        Return True
    End Function

End Module
