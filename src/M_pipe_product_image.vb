' Stores and reads pipe product photos in a shared folder tree. The root is a configured path or,
' if that is blank, a network share built from the server name setting, and each pipe ID gets its
' own zero-padded subfolder. Saving shrinks the image to fit the size limits, writes a timestamped
' JPEG and returns its full path. Callers can later pass that path to the load and delete
' routines. Loading copies the pixels so the file is not held open.
Imports System.Drawing.Imaging
Imports System.IO

Module M_pipe_product_image

    Friend Function GetPipeProductImageRootPath() As String
        Dim customPath As String = If(My.Settings.PipeProductImageRootPath, "").Trim()
        If customPath <> "" Then
            Return customPath.TrimEnd("\"c)
        End If
        Dim serverName As String = If(My.Settings.ServerName_Cn_Control, "").Trim()
        ' A server setting such as "HOST\INSTANCE" keeps only the part before the first backslash,
        ' giving "HOST".
        If serverName.Contains("\") Then serverName = serverName.Split("\"c)(0)
        If serverName = "" Then Return ""
        Return "\\" & serverName & "\ImagesPipeFactory\ProductImages"
    End Function

    Friend Function GetPipeProductImageFolder(pipeID As Integer) As String
        Dim rootPath As String = GetPipeProductImageRootPath()
        If rootPath = "" Then Return ""
        ' For example, ID 42 becomes the folder "000042" under "PipeProduct".
        Return Path.Combine(rootPath, "PipeProduct", pipeID.ToString("000000"))
    End Function

    Friend Function SavePipeProductImage(productImage As Image, pipeID As Integer, pipeCode As String, Optional maxWidth As Integer = 1280, Optional maxHeight As Integer = 1280, Optional quality As Long = 85L) As String
        If productImage Is Nothing Then Return ""
        Dim saveFolder As String = GetPipeProductImageFolder(pipeID)
        ' An empty folder here means both the custom root and the server name are blank.
        If saveFolder = "" Then Throw New Exception("Please set PipeProductImageRootPath before saving product image.")
        If Directory.Exists(saveFolder) = False Then Directory.CreateDirectory(saveFolder)
        Dim safeCode As String = MakeSafeFileName(pipeCode)
        If safeCode = "" Then safeCode = "PIPE"
        ' The millisecond timestamp keeps repeated saves for the same code from overwriting each
        ' other.
        Dim fileName As String = safeCode & "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & ".jpg"
        Dim savePath As String = Path.Combine(saveFolder, fileName)
        Using saveImage As Image = ResizeImageToFit(productImage, maxWidth, maxHeight)
            Dim jpegCodec As ImageCodecInfo = GetJpegCodec()
            ' If no JPEG encoder is registered, the image is saved with default JPEG settings and
            ' the quality argument is ignored.
            If jpegCodec Is Nothing Then
                saveImage.Save(savePath, ImageFormat.Jpeg)
            Else
                Using encoderParams As New EncoderParameters(1)
                    encoderParams.Param(0) = New EncoderParameter(Encoder.Quality, quality)
                    saveImage.Save(savePath, jpegCodec, encoderParams)
                End Using
            End If
        End Using
        Return savePath
    End Function

    Friend Function LoadImageWithoutLock(imagePath As String) As Image
        If imagePath Is Nothing OrElse imagePath.Trim() = "" Then Return Nothing
        If File.Exists(imagePath) = False Then Return Nothing
        Using fileStream As New FileStream(imagePath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using loadedImage As Image = Image.FromStream(fileStream)
                ' Image.FromStream needs its stream open for as long as the image lives. Copying
                ' into a new Bitmap lets both be disposed, so the file stays free to delete or
                ' replace. The caller owns the returned image.
                Return New Bitmap(loadedImage)
            End Using
        End Using
    End Function

    Friend Sub DeletePipeProductImageFile(imagePath As String)
        If imagePath Is Nothing OrElse imagePath.Trim() = "" Then Return
        If File.Exists(imagePath) Then File.Delete(imagePath)
    End Sub

    Friend Function MakeSafeFileName(value As String) As String
        Dim safeValue As String = If(value, "").Trim()
        Dim invalidChars As Char() = Path.GetInvalidFileNameChars()
        For Each invalidChar As Char In invalidChars
            ' Each character the file system rejects becomes an underscore, for example "A/B"
            ' becomes "A_B".
            safeValue = safeValue.Replace(invalidChar, "_"c)
        Next
        Return safeValue
    End Function

    Private Function ResizeImageToFit(sourceImage As Image, maxWidth As Integer, maxHeight As Integer) As Image
        ' A zero or negative limit means that side is not limited.
        If maxWidth <= 0 Then maxWidth = sourceImage.Width
        If maxHeight <= 0 Then maxHeight = sourceImage.Height
        Dim ratioX As Double = CDbl(maxWidth) / CDbl(sourceImage.Width)
        Dim ratioY As Double = CDbl(maxHeight) / CDbl(sourceImage.Height)
        Dim ratio As Double = Math.Min(ratioX, ratioY)
        ' The ratio is capped at 1 so small images are never enlarged. For a 2560x1440 image with
        ' 1280 limits, the ratios are 0.5 and 0.889, so 0.5 is used and the result is 1280x720.
        If ratio > 1 Then ratio = 1
        Dim newWidth As Integer = Math.Max(1, CInt(sourceImage.Width * ratio))
        ' Math.Max keeps each side at least one pixel for very thin images.
        Dim newHeight As Integer = Math.Max(1, CInt(sourceImage.Height * ratio))
        Dim destinationImage As New Bitmap(newWidth, newHeight)
        destinationImage.SetResolution(sourceImage.HorizontalResolution, sourceImage.VerticalResolution)
        Using graphics As Graphics = Graphics.FromImage(destinationImage)
            ' The white fill replaces transparent areas, because JPEG has no alpha channel.
            graphics.Clear(Color.White)
            graphics.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
            graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            graphics.DrawImage(sourceImage, 0, 0, newWidth, newHeight)
        End Using
        ' A new bitmap is returned even when no scaling happens, and the caller must dispose it.
        Return destinationImage
    End Function

    Private Function GetJpegCodec() As ImageCodecInfo
        Dim codecs() As ImageCodecInfo = ImageCodecInfo.GetImageEncoders()
        For Each codec As ImageCodecInfo In codecs
            If codec.FormatID = ImageFormat.Jpeg.Guid Then Return codec
        Next
        Return Nothing
    End Function

End Module
