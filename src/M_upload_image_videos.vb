' Moves project images and videos between the UI, a local D:\ folder tree and an HTTP server whose
' address prefix is held in baseUrl. Images are scaled by ResizeImage and then either written
' locally as JPEG or posted as multipart form data. Videos are copied or streamed in chunks while
' a ProgressBar shows the percentage done. Downloads land in the temp folder and are then shown in
' a PictureBox or played in a Windows Media Player control. Local and server paths use one
' relative form with forward slashes, and a video is found from its image path by swapping the
' extension for .mp4.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Module M_upload_image_videos

    ''' <summary>
    ''' Every server URL is built by appending an endpoint file name or a relative media path
    ''' directly to this prefix, so it needs a trailing slash. It starts empty, and get_baseUrl
    ''' returns the stored value without assigning it here.
    ''' </summary>
    Friend baseUrl As String = ""
    ''' <summary>
    ''' These endpoint file names are relative to baseUrl: the video upload, the image upload and
    ''' the delete call each append one of them.
    ''' </summary>
    Private apifile_video As String = "upload_videos.php"
    Private apifile_thumbnail As String = "upload_image.php"
    Private apifile_Delete As String = "delete_image.php"


    ''' <summary>
    ''' Reads the server prefix from the first tb_Setting row and returns "" when the table is empty
    ''' or the column is NULL. Sql is assigned just before cmd_excuteTeDataTable is called, which is
    ''' the same order every query helper in this module follows.
    ''' </summary>
    Function get_baseUrl() As String
        Dim bu As String = ""
        Sql = "SELECT TOP 1 imgto_servername FROM tb_Setting"
        Dim data_url As DataTable = cmd_excuteTeDataTable()
        If data_url.Rows.Count > 0 Then
            If Not IsDBNull(data_url.Rows(0)("imgto_servername")) Then
                bu = data_url.Rows(0)("imgto_servername").ToString()
            End If
        End If
        Return bu
    End Function
    ''' <summary>
    ''' Scales the image to fit within My.Settings.SizeImage_Width x SizeImage_Height and writes it
    ''' as fileName.jpg, replacing any existing file. A Nothing image counts as success, so callers
    ''' can pass an optional picture without checking it first. Any error shows a message box and
    ''' returns False.
    ''' </summary>
    Public Function SaveImage_Local(ByVal folderOut As String, ByVal folderIn As String, ByVal fileName As String, image As Image, pictureBox As PictureBox) As Boolean
        Try
            If image Is Nothing Then Return True
            Dim RootDrive As String = "D:\"
            ' Example: folderOut "P01", folderIn "house" and fileName "img1" give
            ' D:\P01\house\img1.jpg.
            Dim save_folder As String = Path.Combine(RootDrive, folderOut, folderIn)
            Dim save_path As String = Path.Combine(save_folder, fileName & ".jpg")

            Dim thumbnail As Image = ResizeImage(image, My.Settings.SizeImage_Width, My.Settings.SizeImage_Height)
            If Not Directory.Exists(save_folder) Then Directory.CreateDirectory(save_folder)
            If File.Exists(save_path) Then File.Delete(save_path)
            Using ms As New MemoryStream()
                thumbnail.Save(ms, ImageFormat.Jpeg) ' ใช้ JPEG แทน PNG เพื่อลดขนาดไฟล์
                File.WriteAllBytes(save_path, ms.ToArray())
            End Using

            Return True
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาดในการบันทึกภาพ: " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Posts one image to the image endpoint as multipart/form-data, with the fields folderOut,
    ''' folderIn and imageName plus a file part named imageName.jpg. A Nothing image returns True
    ''' without contacting the server, and a blank text field returns False. Success is a plain
    ''' substring test for "success" in the response body; the JSON is not parsed. Network and HTTP
    ''' errors show a message box and return False.
    ''' </summary>
    Public Function UploadImage_Server(ByVal folderOut As String, ByVal folderIn As String, ByVal imageName As String, ByVal image As Image) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Try
            ' ✅ ถ้าไม่มีรูป (null) ให้ข้ามการอัปโหลด และคืนค่า True
            If image Is Nothing Then
                Return True
            End If

            ' ตรวจสอบค่าพื้นฐานก่อนอัปโหลด
            If String.IsNullOrWhiteSpace(folderOut) OrElse String.IsNullOrWhiteSpace(folderIn) OrElse
           String.IsNullOrWhiteSpace(imageName) Then
                Return False
            End If

            ' ✅ สร้าง multipart/form-data request
            Dim boundary As String = "---------------------------" & DateTime.Now.Ticks.ToString("x")
            Dim startBoundary As Byte() = Encoding.ASCII.GetBytes("--" & boundary & vbCrLf)
            Dim endBoundary As Byte() = Encoding.ASCII.GetBytes(vbCrLf & "--" & boundary & "--" & vbCrLf)

            Dim memoryStream As New MemoryStream()

            ' ✅ เพิ่ม Text Fields (folderOut, folderIn, imageName)
            Dim formItems As String() = {
            $"Content-Disposition: form-data; name=""folderOut""" & vbCrLf & vbCrLf & folderOut & vbCrLf,
            $"Content-Disposition: form-data; name=""folderIn""" & vbCrLf & vbCrLf & folderIn & vbCrLf,
            $"Content-Disposition: form-data; name=""imageName""" & vbCrLf & vbCrLf & imageName & vbCrLf
            }

            For Each item As String In formItems
                memoryStream.Write(startBoundary, 0, startBoundary.Length)
                ' Field text is encoded as UTF-8, so non-ASCII folder and image names are sent
                ' intact; the boundaries are pure ASCII.
                Dim formData As Byte() = Encoding.UTF8.GetBytes(item)
                memoryStream.Write(formData, 0, formData.Length)
            Next

            ' ✅ แปลงภาพเป็น Byte Array (JPEG)
            Using imgStream As New MemoryStream()
                ' Server copies are always bounded to 600 x 400, whatever My.Settings holds: a
                ' 3000 x 2000 photo becomes 600 x 400, and a 1000 x 500 one becomes 600 x 300.
                Dim thumbnail As Image = ResizeImage(image, 600, 400)
                thumbnail.Save(imgStream, ImageFormat.Jpeg)
                Dim imgData As Byte() = imgStream.ToArray()

                ' ✅ เพิ่มไฟล์ภาพเข้าไปใน Form Data
                Dim fileHeader As String = $"Content-Disposition: form-data; name=""file""; filename=""{imageName}.jpg""" & vbCrLf & "Content-Type: image/jpeg" & vbCrLf & vbCrLf
                Dim fileHeaderBytes As Byte() = Encoding.UTF8.GetBytes(fileHeader)

                memoryStream.Write(startBoundary, 0, startBoundary.Length)
                memoryStream.Write(fileHeaderBytes, 0, fileHeaderBytes.Length)
                memoryStream.Write(imgData, 0, imgData.Length)
            End Using

            ' ✅ ปิด Request ด้วย endBoundary
            memoryStream.Write(endBoundary, 0, endBoundary.Length)

            ' ✅ แปลง MemoryStream เป็น Byte Array เพื่อส่ง
            Dim requestData As Byte() = memoryStream.ToArray()

            ' ✅ ส่ง HTTP Request
            Dim request As HttpWebRequest = CType(WebRequest.Create(baseUrl & apifile_thumbnail), HttpWebRequest)
            request.Method = "POST"
            request.ContentType = "multipart/form-data; boundary=" & boundary
            request.ContentLength = requestData.Length
            ' With write buffering off and no chunking, HttpWebRequest needs ContentLength before
            ' GetRequestStream. That is why the whole body is built in memory above.
            request.AllowWriteStreamBuffering = False '✅ เปิด Manual Buffering เพื่อเพิ่มความเสถียร
            ' 30000 ms is thirty seconds.
            request.Timeout = 30000 ' ✅ เพิ่ม Timeout เป็น 30 วินาที

            ' ✅ ส่งข้อมูลไปยังเซิร์ฟเวอร์
            Using requestStream As Stream = request.GetRequestStream()
                requestStream.Write(requestData, 0, requestData.Length)
            End Using

            ' ✅ อ่าน Response จากเซิร์ฟเวอร์
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As New StreamReader(response.GetResponseStream())
                    Dim resultJson As String = reader.ReadToEnd()
                    Return resultJson.Contains("success") ' ✅ เช็คว่าอัปโหลดสำเร็จ
                End Using
            End Using

        Catch ex As Exception
            MessageBox.Show("ไม่สามารถอัปโหลดรูปภาพได้: " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads D:\ plus imagePath, with forward slashes turned into backslashes, into the PictureBox.
    ''' The previous image is disposed first and the box is left empty, so a missing or undecodable
    ''' file leaves it blank instead of showing the old picture.
    ''' </summary>
    Public Sub DownloadImage_LocalToPictureBox(ByVal imagePath As String, ByVal PictureBox As PictureBox)
        Try
            ' ✅ เคลียร์รูปเก่าก่อนโหลดรูปใหม่
            If PictureBox.Image IsNot Nothing Then
                PictureBox.Image.Dispose()
                PictureBox.Image = Nothing
                ' Forces a collection and waits for finalizers, so resources left over from the
                ' disposed image are released before a new file is opened.
                GC.Collect()
                GC.WaitForPendingFinalizers()
            End If

            imagePath = "D:\" & imagePath.Replace("/", "\")

            ' ✅ ตรวจสอบว่าไฟล์มีอยู่จริงหรือไม่ ก่อนจะโหลด
            If Not File.Exists(imagePath) Then
            End If

            ' ✅ โหลดรูปภาพ
            If File.Exists(imagePath) Then
                ' Decoding failures are swallowed here and leave the box empty; only errors
                ' outside this block reach the message box.
                Try
                    Using fs As New FileStream(imagePath, FileMode.Open, FileAccess.Read)
                        Dim tempImage As Image = Image.FromStream(fs)
                        ' New Bitmap copies the pixels, so the picture stays valid after the
                        ' FileStream closes. An image from Image.FromStream alone needs its stream
                        ' kept open for as long as the image is used.
                        PictureBox.Image = New Bitmap(tempImage)
                    End Using
                Catch ex As Exception
                End Try
            Else
                PictureBox.Image = Nothing
            End If

            ' StretchImage is applied even when no image was loaded.
            PictureBox.SizeMode = PictureBoxSizeMode.StretchImage

        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาดในการโหลดรูปภาพ: " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fetches baseUrl plus imagePath into a fixed temp file and then shows it. Returns True only
    ''' after the image is shown. Any exception, including the WebException for an HTTP error
    ''' status, is swallowed and the function ends with its implicit False, which it also returns
    ''' when the temp file is absent.
    ''' </summary>
    Public Function DownloadImage_Server(imagePath As String, pictureBox As PictureBox) As Boolean
        Try
            ' ✅ ตรวจสอบค่าก่อนดาวน์โหลด
            If String.IsNullOrWhiteSpace(imagePath) Then
                Debug.WriteLine("❌ ข้อมูลบางอย่างว่างเปล่า → ยกเลิกการดาวน์โหลด")
                Return False
            End If

            ' ✅ **แก้ปัญหา `Could not create SSL/TLS secure channel`**
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

            ' Appending the tick count as a query string gives each request a distinct URL, so a
            ' cache keyed on the URL cannot return an earlier copy for the same path.
            Dim timestamp As String = DateTime.Now.Ticks.ToString()

            ' ✅ สร้าง URL สำหรับดาวน์โหลดภาพ
            Dim fileUrl As String = $"{baseUrl}{imagePath}?{timestamp}"
            Debug.WriteLine("🔗 กำลังดาวน์โหลดจาก URL: " & fileUrl)

            ' ✅ **ดาวน์โหลดไฟล์ไปยัง Temporary Folder**
            Dim tempFile As String = Path.Combine(Path.GetTempPath(), "downloaded_image.jpg")
            Debug.WriteLine("📂 ไฟล์ชั่วคราว: " & tempFile)

            Using client As New System.Net.WebClient()
                client.Headers(System.Net.HttpRequestHeader.UserAgent) = "Mozilla/5.0"
                client.DownloadFile(fileUrl, tempFile)
            End Using

            Debug.WriteLine("✅ ดาวน์โหลดสำเร็จ")

            ' ✅ **โหลดภาพจากไฟล์ชั่วคราวไปแสดงใน PictureBox**
            If File.Exists(tempFile) Then
                Using fs As New FileStream(tempFile, FileMode.Open, FileAccess.Read)
                    ' A Bitmap copy, as for a local file, so the image no longer needs fs.
                    pictureBox.Image = New Bitmap(Image.FromStream(fs))
                End Using
                Debug.WriteLine("🖼️ โหลดภาพสำเร็จ")
                Return True
            End If

        Catch ex As System.Net.WebException
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Deletes D:\ plus mediaPath and, when that path ends in .jpg in any letter case, also the
    ''' .mp4 with the same base name. For example, "P01/house/img1.jpg" removes
    ''' D:\P01\house\img1.jpg and D:\P01\house\img1.mp4. A missing file is skipped and still returns
    ''' True; only an exception gives False.
    ''' </summary>
    Public Function DeleteImageMediaFile_Local(ByVal mediaPath As String, Optional ByVal PictureBox As PictureBox = Nothing) As Boolean
        Try
            ' ✅ แปลงพาธให้รองรับวินโดวส์
            mediaPath = mediaPath.Replace("/", "\")
            ' Path.Combine discards "D:\" when mediaPath is itself rooted, so an absolute path is
            ' used as given.
            Dim Path_Localimage As String = Path.Combine("D:\", mediaPath)

            ' ✅ คืนค่าหน่วยความจำของ PictureBox
            If PictureBox IsNot Nothing Then
                If PictureBox.Image IsNot Nothing Then
                    Dim tempImage As Image = PictureBox.Image ' เก็บภาพเดิมไว้
                    ' The image is detached before it is disposed, so the control never holds a
                    ' disposed image.
                    PictureBox.Image = Nothing ' เคลียร์ PictureBox ก่อน
                    tempImage.Dispose() ' ล้าง Resource
                End If
            End If

            ' ✅ บังคับให้ระบบล้างหน่วยความจำ
            GC.Collect()
            GC.WaitForPendingFinalizers()

            ' ✅ ลบไฟล์ภาพ
            If File.Exists(Path_Localimage) Then
                File.Delete(Path_Localimage)
            End If

            ' ✅ ตรวจสอบว่าไฟล์เป็นรูปภาพ (.jpg) ถ้าใช่ ให้ลบวิดีโอที่ชื่อเหมือนกันด้วย
            If Path_Localimage.ToLower().EndsWith(".jpg") Then
                ' Cutting at the last dot keeps the directory and base name; the .jpg test above
                ' guarantees that a dot exists.
                Dim videoPath As String = Path_Localimage.Substring(0, Path_Localimage.LastIndexOf(".")) & ".mp4"
                If File.Exists(videoPath) Then
                    File.Delete(videoPath)
                End If
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาดในการลบไฟล์: " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Posts imagePath as a form-encoded field to the delete endpoint, and blank input returns
    ''' False without sending a request. The response body is read but not checked, so any completed
    ''' response counts as success. An HTTP error status makes GetResponse throw a WebException,
    ''' which ends in the message box and False.
    ''' </summary>
    Public Function DeleteImage_Server(ByVal imagePath As String) As Boolean
        Try
            ' ✅ เช็คว่ามีค่าที่ต้องใช้หรือไม่
            If String.IsNullOrWhiteSpace(imagePath) Then
                Debug.WriteLine("❌ ข้อมูลบางอย่างว่างเปล่า → ยกเลิกการลบ")
                Return False
            End If
            Dim apiUrl As String = baseUrl & apifile_Delete

            Dim request As HttpWebRequest = CType(HttpWebRequest.Create(apiUrl), HttpWebRequest)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"

            ' *** สำคัญ: ต้องประกาศค่าส่งในตัวแปร postData ***
            Dim postData As String = $"imagePath={imagePath}"

            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
            request.ContentLength = byteArray.Length

            Using requestStream As Stream = request.GetRequestStream()
                requestStream.Write(byteArray, 0, byteArray.Length)
            End Using

            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As New StreamReader(response.GetResponseStream())
                    Dim responseText As String = reader.ReadToEnd()
                End Using
            End Using

            Return True
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns True when the file exists and is no larger than maxSizeMB, counting 1 MB as
    ''' 1,048,576 bytes. A 5,242,880-byte file is exactly 5.0 and passes a limit of 5, while one
    ''' byte more fails. Each failure tells the user before returning False.
    ''' </summary>
    Public Function ValidateVideoFile(videoPath As String, maxSizeMB As Integer) As Boolean
        If Not File.Exists(videoPath) Then
            MessageBox.Show("ไม่พบไฟล์วิดีโอที่ต้องการตรวจสอบ!", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Dim fileInfo As New FileInfo(videoPath)
        Dim fileSizeMB As Double = fileInfo.Length / (1024 * 1024) ' แปลงเป็น MB

        If fileSizeMB > maxSizeMB Then
            msg_confirm("ไฟล์วีดีโอมีขนาดใหญ่เกิน " & maxSizeMB & " MB กรุณาเลือกไฟล์ที่เล็กกว่านี้", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Copies videoPath in chunks to D:\folderOut\folderIn\videoName.mp4, overwriting any file
    ''' there and updating the progress bar and the optional label as it goes. progressBar must not
    ''' be Nothing, but progressLabel may be. The Finally hides both on every exit, including the
    ''' early missing-file return.
    ''' </summary>
    Public Function SaveVideoToLocal(ByVal videoName As String, ByVal videoPath As String, ByVal folderOut As String, ByVal folderIn As String, progressBar As ProgressBar, progressLabel As Label) As Boolean
        Try
            If Not File.Exists(videoPath) Then
                MessageBox.Show("ไม่พบไฟล์วิดีโอที่ต้องการบันทึก!", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' โฟลเดอร์เป้าหมาย
            Dim RootDrive As String = "D:\"
            Dim baseFolder As String = Path.Combine(RootDrive, folderOut, folderIn)

            If Not Directory.Exists(baseFolder) Then
                Directory.CreateDirectory(baseFolder)
            End If

            Dim destFile As String = Path.Combine(baseFolder, $"{videoName}.mp4")
            ' VB array bounds are inclusive, so this buffer holds 4097 bytes.
            Dim buffer(4096) As Byte
            Dim fileLength As Long = New FileInfo(videoPath).Length
            Dim totalBytesRead As Long = 0

            progressBar.Value = 0
            progressBar.Maximum = 100
            progressBar.Visible = True


            If progressLabel IsNot Nothing Then
                progressLabel.Visible = True
                progressLabel.Text = "0%"
            End If


            Using source As New FileStream(videoPath, FileMode.Open, FileAccess.Read)
                Using dest As New FileStream(destFile, FileMode.Create, FileAccess.Write)
                    Dim bytesRead As Integer = source.Read(buffer, 0, buffer.Length)
                    While bytesRead > 0
                        dest.Write(buffer, 0, bytesRead)
                        totalBytesRead += bytesRead

                        ' อัปเดต ProgressBar และ Label
                        Dim percentage As Integer = CInt((totalBytesRead / fileLength) * 100)
                        progressBar.Value = Math.Min(percentage, 100)
                        If progressLabel IsNot Nothing Then
                            progressLabel.Text = percentage.ToString() & "%"
                        End If

                        ' This loop runs on the UI thread, so other UI event handlers can also run
                        ' from inside DoEvents while the copy is still in progress.
                        Application.DoEvents() ' ให้ UI อัปเดตแบบ Real-time
                        bytesRead = source.Read(buffer, 0, buffer.Length)
                    End While
                End Using
            End Using

            Return True

        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาดขณะบันทึกวิดีโอ: " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally

            progressBar.Visible = False
            If progressLabel IsNot Nothing Then
                progressLabel.Visible = False
            End If
        End Try
    End Function
    ''' <summary>
    ''' Streams a video to the video endpoint as multipart/form-data, with the fields folderOut,
    ''' folderIn and videoName plus a file part named videoName.mp4. The file is read straight into
    ''' the request instead of being loaded into memory first. Success is the substring "success" in
    ''' the response; errors show a message box and return False, and the Finally hides the progress
    ''' controls either way.
    ''' </summary>
    Public Function UploadVideoToServer(ByVal videoName As String, ByVal videoPath As String, ByVal folderOut As String, ByVal folderIn As String, progressBar As ProgressBar, progressLabel As Label) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Try
            ' ✅ สร้าง multipart/form-data request
            Dim boundary As String = "---------------------------" & DateTime.Now.Ticks.ToString("x")
            Dim startBoundary As Byte() = Encoding.ASCII.GetBytes("--" & boundary & vbCrLf)
            Dim endBoundary As Byte() = Encoding.ASCII.GetBytes(vbCrLf & "--" & boundary & "--" & vbCrLf)

            ' ✅ สร้าง HTTP Request แบบไม่บัฟเฟอร์
            Dim request As HttpWebRequest = CType(WebRequest.Create(baseUrl & apifile_video), HttpWebRequest)
            request.Method = "POST"
            request.ContentType = "multipart/form-data; boundary=" & boundary
            request.AllowWriteStreamBuffering = False ' ✅ ปิดการบัฟเฟอร์
            ' Chunked transfer lets the body be written without setting ContentLength in advance.
            request.SendChunked = True ' ✅ ให้สามารถส่งไฟล์ขนาดใหญ่ได้
            ' 300000 ms is five minutes.
            request.Timeout = 300000 ' ✅ เพิ่ม Timeout เป็น 5 นาที

            Using requestStream As Stream = request.GetRequestStream()
                ' ✅ เพิ่ม Text Fields
                Dim formItems As String() = {
                $"Content-Disposition: form-data; name=""folderOut""" & vbCrLf & vbCrLf & folderOut & vbCrLf,
                $"Content-Disposition: form-data; name=""folderIn""" & vbCrLf & vbCrLf & folderIn & vbCrLf,
                $"Content-Disposition: form-data; name=""videoName""" & vbCrLf & vbCrLf & videoName & vbCrLf
            }

                For Each item As String In formItems
                    requestStream.Write(startBoundary, 0, startBoundary.Length)
                    Dim formData As Byte() = Encoding.UTF8.GetBytes(item)
                    requestStream.Write(formData, 0, formData.Length)
                Next

                ' ✅ เพิ่มไฟล์วิดีโอ
                Dim fileHeader As String = $"Content-Disposition: form-data; name=""file""; filename=""{videoName}.mp4""" & vbCrLf & "Content-Type: video/mp4" & vbCrLf & vbCrLf
                Dim fileHeaderBytes As Byte() = Encoding.UTF8.GetBytes(fileHeader)

                requestStream.Write(startBoundary, 0, startBoundary.Length)
                requestStream.Write(fileHeaderBytes, 0, fileHeaderBytes.Length)

                ' Bounds are inclusive, so each read takes up to 65537 bytes.
                Dim buffer(65536) As Byte ' ✅ เพิ่มขนาด Buffer เป็น 64 KB
                Dim fileLength As Long = New FileInfo(videoPath).Length
                Dim totalBytesSent As Long = 0

                ' ✅ โชว์ ProgressBar และ Label
                progressBar.Value = 0
                progressBar.Maximum = 100
                progressBar.Visible = True

                If progressLabel IsNot Nothing Then
                    progressLabel.Visible = True
                    progressLabel.Text = "0%"
                End If

                ' ✅ เปิดไฟล์และอ่านแบบบัฟเฟอร์
                Using fileStream As New FileStream(videoPath, FileMode.Open, FileAccess.Read)
                    Dim bytesRead As Integer = fileStream.Read(buffer, 0, buffer.Length)
                    While bytesRead > 0
                        requestStream.Write(buffer, 0, bytesRead)
                        totalBytesSent += bytesRead

                        ' อัปเดต ProgressBar
                        Dim percentage As Integer = CInt((totalBytesSent / fileLength) * 100)
                        progressBar.Value = Math.Min(percentage, 100)
                        If progressLabel IsNot Nothing Then
                            progressLabel.Text = percentage.ToString() & "%"
                        End If

                        Application.DoEvents()
                        ' The 5 ms pause runs once per chunk: a 100 MB file is about 1600 chunks,
                        ' which adds roughly 8 seconds.
                        System.Threading.Thread.Sleep(5)
                        bytesRead = fileStream.Read(buffer, 0, buffer.Length)
                    End While
                End Using

                ' ✅ ปิดท้าย Request
                requestStream.Write(endBoundary, 0, endBoundary.Length)
            End Using

            ' ✅ รอ Response จาก Server
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As New StreamReader(response.GetResponseStream())
                    Dim resultJson As String = reader.ReadToEnd()

                    ' The bar is forced to 100 only after the server has replied.
                    progressBar.Value = 100
                    If progressLabel IsNot Nothing Then
                        progressLabel.Text = "100%"
                    End If

                    Return resultJson.Contains("success")
                End Using
            End Using

        Catch ex As Exception
            MessageBox.Show("ไม่สามารถอัปโหลดวิดีโอได้: " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' ✅ ซ่อน ProgressBar และ Label
            progressBar.Visible = False
            If progressLabel IsNot Nothing Then
                progressLabel.Visible = False
            End If

        End Try
    End Function
    ''' <summary>
    ''' Maps an image or video path to D:\ plus its .mp4 name and plays a temp copy of it.
    ''' "P01/house/img1.jpg" becomes D:\P01\house\img1.mp4, and a path with no extension gets .mp4
    ''' appended. A missing file shows a message and returns False.
    ''' </summary>
    Public Function DownloadVideo_Local(ByVal videoPath As String, AxWindowsMediaPlayer As AxWMPLib.AxWindowsMediaPlayer) As Boolean
        Try
            ' ✅ ตรวจสอบว่าไฟล์มีอยู่ใน D:\ หรือไม่
            videoPath = "D:\" & videoPath.Replace("/", "\")
            ' ✅ ลบ .jpg ออก และแปลงเป็น .mp4 หากจำเป็น
            If videoPath.ToLower().EndsWith(".jpg") Then
                videoPath = videoPath.Substring(0, videoPath.LastIndexOf("."))
            End If
            If Not videoPath.ToLower().EndsWith(".mp4") Then
                videoPath &= ".mp4"
            End If

            ' ✅ ถ้าไฟล์ไม่พบ ให้แจ้งเตือน
            If Not File.Exists(videoPath) Then
                MessageBox.Show("ไม่พบไฟล์วิดีโอ!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' ✅ คัดลอกวิดีโอจาก D:\ ไปยัง Local Temp Folder
            Dim localVideoPath As String = Path.Combine(Path.GetTempPath(), Path.GetFileNameWithoutExtension(videoPath) & ".mp4")
            ' Overwrites any earlier temp copy with the same name; the player is then pointed at
            ' this copy, not at the D:\ file.
            File.Copy(videoPath, localVideoPath, True)

            ' ✅ เล่นวิดีโอใน Media Player
            AxWindowsMediaPlayer.URL = localVideoPath
            AxWindowsMediaPlayer.Ctlcontrols.play()

            Return True
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาดในการโหลดวิดีโอ: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Downloads baseUrl plus the path with its last extension replaced by .mp4, then plays the
    ''' result. For example, "P01/house/img1.jpg" requests "P01/house/img1.mp4?" plus the tick
    ''' count. A path with no dot makes Substring throw, which ends in the error message and False,
    ''' as does any download failure.
    ''' </summary>
    Public Function DownloadVideo_Server(ByVal videoPath As String, ByVal AxWindowsMediaPlayer As AxWMPLib.AxWindowsMediaPlayer) As Boolean
        Try
            ' ✅ ลบ .jpg ออก และแปลงเป็น .mp4 เพื่อให้ระบบใช้ในการดาวน์โหลด
            Dim tempVideoPath As String = videoPath.Substring(0, videoPath.LastIndexOf("."))

            Dim timestamp As String = DateTime.Now.Ticks.ToString()
            Dim videoUrl As String = $"{baseUrl}{tempVideoPath}.mp4?{timestamp}"

            ' ✅ ดาวน์โหลดไฟล์ไปยังโฟลเดอร์ชั่วคราว
            Dim localCopyPath As String = Path.Combine(Path.GetTempPath(), "downloaded_video.mp4")
            Dim client As New WebClient()
            client.DownloadFile(videoUrl, localCopyPath)

            ' ✅ ตรวจสอบว่าไฟล์ถูกดาวน์โหลดสำเร็จ
            If File.Exists(localCopyPath) Then
                AxWindowsMediaPlayer.URL = localCopyPath
                AxWindowsMediaPlayer.Ctlcontrols.play()
                Return True
            Else
                MessageBox.Show("ไม่พบไฟล์วิดีโอที่ดาวน์โหลด!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาดในการดาวน์โหลดวิดีโอ: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns, for one project: the image message, remaining images, the video message, remaining
    ''' videos and the maximum video size in MB. Image and video counts are grouped per project and
    ''' LEFT JOINed to TB_Project, so a project with no uploads counts 0. Remaining is limit minus
    ''' count and goes negative once the limit is exceeded; a limit of 10 with 3 images gives 7. For
    ''' an unknown project every number is -1 and PJ_ID sits in the third slot.
    ''' </summary>
    Function Check_Limit_image_vdo(ByVal PJ_ID As String) As (String, Integer, String, Integer, Integer)
        ' Single quotes are doubled so a PJ_ID containing one stays inside the SQL literal: A'1
        ' becomes 'A''1'.
        Dim whereSql_image As String = "CL.PJ_ID='" & PJ_ID.Replace("'", "''") & "'"

        Sql = "WITH Count_image AS ( 
        SELECT pj_id, COUNT(pj_id) AS image_count 
        FROM TB_Home_images 
        GROUP BY pj_id
    ),
	    Count_video AS (
        SELECT pj_id, COUNT(pj_id) AS videos_count 
        FROM TB_Home_videos 
        GROUP BY pj_id
    ),
    Count_Limit AS (
        SELECT PJ_ID, PJ_Limit_image ,PJ_Limit_video, PJ_videoMaxziseMB
        FROM TB_Project
    )
    SELECT 
        CL.PJ_ID,
        CL.PJ_Limit_image,
        ISNULL(C_img.image_count, 0) AS image_count,
        (CL.PJ_Limit_image - ISNULL(C_img.image_count, 0)) AS remaining_images,
		 CL.PJ_Limit_video,
		  CL.PJ_videoMaxziseMB,
		ISNULL(C_vdo.videos_count, 0) AS videos_count,
		(CL.PJ_Limit_video - ISNULL(C_vdo.videos_count, 0)) AS remaining_veideos
    FROM Count_Limit CL
    LEFT JOIN Count_image C_img ON CL.PJ_ID = C_img.pj_id
	LEFT JOIN Count_video C_vdo ON CL.PJ_ID = C_vdo.pj_id
    WHERE " & whereSql_image
        Dim dt_limit As DataTable = cmd_excuteTeDataTable()
        If dt_limit.Rows.Count > 0 Then
            ' Convert.ToInt32 throws on DBNull, so a NULL limit column raises an exception to the
            ' caller.
            Dim pjLimitImage As Integer = Convert.ToInt32(dt_limit.Rows(0)("PJ_Limit_image"))
            Dim imageCount As Integer = Convert.ToInt32(dt_limit.Rows(0)("image_count"))
            Dim remainingImages As Integer = Convert.ToInt32(dt_limit.Rows(0)("remaining_images"))
            Dim message1 As String = $"จำกัดการบันทึก: {pjLimitImage} บันทึกไปแล้ว: {imageCount} คงเหลือบันทึกได้: {remainingImages}"


            Dim pjLimitVideo As Integer = Convert.ToInt32(dt_limit.Rows(0)("PJ_Limit_video"))
            Dim videoCount As Integer = Convert.ToInt32(dt_limit.Rows(0)("videos_count"))
            Dim remainingVideos As Integer = Convert.ToInt32(dt_limit.Rows(0)("remaining_veideos"))
            Dim videoMaxSizeMB As Integer = Convert.ToInt32(dt_limit.Rows(0)("PJ_videoMaxziseMB"))

            Dim message2 As String = $"จำกัดการบันทึก: {pjLimitVideo} บันทึกไปแล้ว: {videoCount} คงเหลือบันทึกได้: {remainingVideos} ขนาดไฟล์วิดีโอไม่เกิน: {videoMaxSizeMB} MB"

            Return (message1, remainingImages, message2, remainingVideos, videoMaxSizeMB)
        Else
            Return ("ไม่พบข้อมูลสำหรับ PJ_ID: " & PJ_ID, -1, PJ_ID, -1, -1)
        End If
    End Function
    ''' <summary>
    ''' Returns a message and the remaining image count for one inspection, using the limit stored
    ''' in tb_Setting. Count_image holds only inspections that already have images, so an inspection
    ''' with none yields no row, and the function then returns a fixed 10 as the remaining count.
    ''' With a limit of 5 and 2 images, remaining is 3.
    ''' </summary>
    Function Check_Limit_image_inspection_id(ByVal inspection_id As String) As (String, Integer)
        Dim whereSql_image As String = "inspection_id='" & inspection_id.Replace("'", "''") & "'"
        Sql = "WITH Count_image AS (  
        SELECT inspection_id, 
               COUNT(inspection_id) AS image_count 
        FROM TB_Home_inspection_images 
        GROUP BY inspection_id
        ),
        Count_Limit AS (
            SELECT LimitImage_inspection
            FROM tb_Setting
        )
        SELECT 
            img.inspection_id,
            cl.LimitImage_inspection,
            ISNULL(image_count, 0) AS image_count,
            (LimitImage_inspection - ISNULL(image_count, 0)) AS remaining_images
        FROM Count_image img  
        CROSS JOIN Count_Limit cl
        WHERE " & whereSql_image
        ' The CROSS JOIN yields one row per tb_Setting row, and only the first row is read.
        Dim dt_limit_image As DataTable = cmd_excuteTeDataTable()
        If dt_limit_image.Rows.Count > 0 Then
            Dim pjLimitImage As Integer = dt_limit_image.Rows(0)("LimitImage_inspection")
            Dim imageCount As Integer = dt_limit_image.Rows(0)("image_count")
            Dim remainingImages As Integer = dt_limit_image.Rows(0)("remaining_images")
            Dim message As String = $"จำกัดการบันทึก: {pjLimitImage} บันทึกไปแล้ว: {imageCount} คงเหลือบันทึกได้: {remainingImages}"
            Return (message, remainingImages)
        Else
            Return ("ไม่พบข้อมูลสำหรับ inspection_id: " & inspection_id, 10)
        End If
    End Function
    ''' <summary>
    ''' Scales by the smaller of the two ratios, so the result fits inside maxWidth x maxHeight with
    ''' its aspect ratio kept, and smaller images are enlarged. A 1000 x 500 image in a 600 x 400
    ''' box has ratios 0.6 and 0.8 and becomes 600 x 300; a 300 x 200 image has ratio 2 and becomes
    ''' 600 x 400. The source is left unchanged and a new Bitmap is returned.
    ''' </summary>
    Public Function ResizeImage(img As Image, maxWidth As Integer, maxHeight As Integer) As Image
        Dim ratioX As Double = maxWidth / img.Width
        Dim ratioY As Double = maxHeight / img.Height
        Dim ratio As Double = Math.Min(ratioX, ratioY)

        ' CInt rounds to the nearest integer, with banker's rounding at .5, so a size can be one
        ' pixel larger than truncation would give.
        Dim newWidth As Integer = CInt(img.Width * ratio)
        Dim newHeight As Integer = CInt(img.Height * ratio)

        Dim newImage As New Bitmap(newWidth, newHeight)
        Using g As Graphics = Graphics.FromImage(newImage)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(img, 0, 0, newWidth, newHeight)
        End Using

        Return newImage
    End Function
End Module
