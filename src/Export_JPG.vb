''' <summary>
''' Saves images as JPEG files at a chosen quality by looking up the installed JPEG encoder and
''' passing it a single quality parameter. SaveJpeg writes nothing when the target file already
''' exists or the quality is outside 0 to 100, and it can mark the written file hidden according to
''' a user setting. BMP_To_JPEG returns a clone of a bitmap and disposes the original, so callers
''' must use only the returned image afterwards.
''' </summary>
Module Export_JPG

    Public Function SaveJpeg(ByVal path As String, ByVal img As Image, ByVal quality As Long, ByVal PreserveEXIFData As Boolean) As Boolean
        Dim AllGood As Boolean = True
        If My.Computer.FileSystem.FileExists(path) = True Then
            ' An existing file is left untouched and False is returned.
            AllGood = False
        ElseIf quality < 0 Or quality > 100 Then
            AllGood = False
        Else
            ' Encoder parameter for image quality 
            Dim qualityParam As New System.Drawing.Imaging.EncoderParameter(System.Drawing.Imaging.Encoder.Quality, quality)
            ' Jpeg image codec 
            Dim jpegCodec As System.Drawing.Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")

            Dim encoderParams As New System.Drawing.Imaging.EncoderParameters(1)
            encoderParams.Param(0) = qualityParam
            img.Save(path, jpegCodec, encoderParams)
            My.Application.DoEvents()
            If My.Settings.make_image_hidden = True Then
                System.IO.File.SetAttributes(path, IO.FileAttributes.Hidden)
            End If

        End If

        Return AllGood
    End Function

    Public Function BMP_To_JPEG(ByVal InputtedBMP As Bitmap) As Image
        Dim clonedImage As Image = CType(InputtedBMP.Clone, Image)
        InputtedBMP.Dispose()


        Return clonedImage
    End Function


    Private Function GetEncoderInfo(ByVal mimeType As String) As Imaging.ImageCodecInfo
        Dim j As Integer
        Dim encoders() As Imaging.ImageCodecInfo
        encoders = Imaging.ImageCodecInfo.GetImageEncoders()
        For j = 0 To encoders.Length - 1
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next
        ' Nothing is returned when no installed encoder reports the requested MIME type.
        Return Nothing
    End Function

End Module
