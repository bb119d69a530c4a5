' Runs a camera dialog that lists capture devices and frame sizes, previews the chosen device in
' PictureBox1 and saves a snapshot to picture.jpg. The cam object is shared by every handler, and
' its FrameSaved event shows each saved frame in PictureBox1. Confirming encodes that preview as
' Base64 into My.Settings.Picture_Camera, disconnects the camera and decodes the setting into the
' form named by Lbl_Open, resized to 500 by 500. The camera must be connected before a snapshot,
' and a snapshot must exist before confirming.
Imports DirectShowLib
Imports System.IO
Imports System.IO.Path
Imports System.Drawing
Imports DevExpress.XtraEditors

Public Class CamCapture

    Private WithEvents cam As New M_camcaptur
    Private MyPicturesFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)

    ''' <summary>
    ''' The preview image is cleared before cam is disposed, so the form does not keep showing a
    ''' frame from a released device.
    ''' </summary>
    Private Sub CamCapture_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '// Free resources 
        PictureBox1.Image = Nothing
        cam.Dispose()

        ComboBox_Devices.Items.Clear()
        ComboBox_FrameSize.Items.Clear()
    End Sub

    Private Sub CamCapture_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '// Get Device List into ComboBox_Devices
        ComboBox_Devices.Items.AddRange(cam.GetCaptureDevices)
        If ComboBox_Devices.Items.Count > 0 Then
            ComboBox_Devices.SelectedIndex = 0
        End If
        '// Get Frame Size List into ComboBox_FrameSize
        For Each item As String In [Enum].GetNames(GetType(M_camcaptur.FrameSizes))
            ' Every lowercase "s" is stripped from each enum name, so the list text is not the
            ' enum name; only the item index maps back to the enum later.
            ComboBox_FrameSize.Items.Add(item.Replace("s", ""))
        Next
        ' The last frame size is preselected only when there are more than two sizes; otherwise
        ' nothing is selected and SelectedIndex stays -1.
        If ComboBox_FrameSize.Items.Count > 2 Then
            ComboBox_FrameSize.SelectedIndex = ComboBox_FrameSize.Items.Count - 1
        End If

        '// Activate / deactivate necessary items
        Button_Connect.Enabled = ComboBox_Devices.Items.Count > 0
        Btn_Shuter_Pic.Enabled = False

    End Sub

    Private Sub ComboBox_Devices_DropDown(sender As Object, e As EventArgs) Handles ComboBox_Devices.DropDown
    End Sub

    Private Sub Button_Connect_Click(sender As Object, e As EventArgs) Handles Button_Connect.Click

        Connect_Camera_ON_OFF()

    End Sub
    ''' <summary>
    ''' Toggles the connection on cam.IsConnected, and the controls below are always re-derived from
    ''' that flag, so a failed connect leaves the combos enabled and the shutter disabled.
    ''' </summary>
    Private Sub Connect_Camera_ON_OFF()
        If cam.IsConnected = False Then
            '// Connect to the selected device 

            Dim FrameSize As Integer = ComboBox_FrameSize.SelectedIndex   '// Member .SelectedValue isn't available - do manual assignment
            ' The index is cast straight to FrameSizes, so this holds only while the enum's values
            ' are 0, 1, 2… in the order GetNames lists them.
            Dim fs As M_camcaptur.FrameSizes = CType(FrameSize, M_camcaptur.FrameSizes)
            Dim Result As Boolean
            ' The preview is drawn into PictureBox1 through its window handle, sized to its client
            ' area.
            Result = cam.ConnectToDevice(ComboBox_Devices.SelectedIndex, 15, PictureBox1.ClientSize, fs, PictureBox1.Handle)
            If Result = True Then
                '// Start streaming video
                cam.Start()

                ' The caption changes only after a successful connect, so a failed connect keeps
                ' the connect caption.
                Button_Connect.Text = "ยกเลิกการเชื่อมต่อ"

            End If
        Else
            '// Close Device (free resources)
            cam.Dispose()
            Button_Connect.Text = "เชื่อมต่อกล้อง"
        End If

        '// Enable / disable the right elements
        Btn_Shuter_Pic.Enabled = cam.IsConnected
        ComboBox_Devices.Enabled = Not cam.IsConnected
        ComboBox_FrameSize.Enabled = Not cam.IsConnected

    End Sub

    Private Sub Btn_Shuter_Pic_Click(sender As Object, e As EventArgs) Handles Btn_Shuter_Pic.Click
        '// Capture full-size current frame and save to *.jpg !!
        M_gn.PlaySoundEffect_Click()

        Dim str As String = "picture.jpg"
        ' Every snapshot overwrites the same picture.jpg in the startup folder; PictureBox1 gets
        ' it through the FrameSaved handler.
        Dim filename As String = System.IO.Path.Combine(Application.StartupPath, str)

        cam.SaveCurrentFrame(filename, System.Drawing.Imaging.ImageFormat.Jpeg)
        ' Btn_OK_Pic is a checked control handled on CheckedChanged, so enabling it lets the next
        ' toggle run the confirm step.
        Btn_OK_Pic.Enabled = True
    End Sub

    Private Sub Btn_OK_Pic_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_OK_Pic.CheckedChanged

        ' The setting is blanked and saved first, so if the encoding below throws, the saved
        ' setting stays Nothing.
        My.Settings.Picture_Camera = Nothing
        My.Settings.Save()
        '''''''''''''''''''''''' แปลงภาพ
        Dim ms As New MemoryStream
        Me.PictureBox1.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)

        Dim base64String As String = Convert.ToBase64String(ms.GetBuffer())

        My.Settings.Picture_Camera = base64String
        My.Settings.Save()

        ' The camera is connected here, so this call disposes it and resets the buttons and
        ' combos.
        Connect_Camera_ON_OFF()

        ' Lbl_Open.Text names the form that receives the picture; each branch decodes the setting
        ' again and the empty Catch means Check_Open_Btn_Pic still runs if decoding fails.
        If Lbl_Open.Text = "Ad_New_Jumnum" Then

            With Ad_New_Jumnum
                Try

                    Dim originalImage As System.Drawing.Image
                    Dim msg As New MemoryStream

                    Dim imageBytes As Byte() = Convert.FromBase64String(My.Settings.Picture_Camera)
                    msg = New MemoryStream(imageBytes)

                    originalImage = System.Drawing.Image.FromStream(msg)
                    Dim resizedImage As Image = originalImage
                    .PictureBox1.Image = M_upload_image_videos.ResizeImage(originalImage, 500, 500)
                Catch ex As Exception
                End Try
                .Check_Open_Btn_Pic()
            End With
        ElseIf Lbl_Open.Text = "frm_New_Customer" Then
            With frm_New_Customer
                Try

                    Dim originalImage As System.Drawing.Image
                    Dim msg As New MemoryStream

                    Dim imageBytes As Byte() = Convert.FromBase64String(My.Settings.Picture_Camera)
                    msg = New MemoryStream(imageBytes)

                    originalImage = System.Drawing.Image.FromStream(msg)
                    Dim resizedImage As Image = originalImage
                    .PictureBox1.Image = M_upload_image_videos.ResizeImage(originalImage, 500, 500)
                Catch ex As Exception
                End Try
                .Check_Open_Btn_Pic()
            End With
        ElseIf Lbl_Open.Text = "Frm_Receive_New" Then
            With Frm_Receive_New
                Try

                    Dim originalImage As System.Drawing.Image
                    Dim msg As New MemoryStream

                    Dim imageBytes As Byte() = Convert.FromBase64String(My.Settings.Picture_Camera)
                    msg = New MemoryStream(imageBytes)

                    originalImage = System.Drawing.Image.FromStream(msg)
                    Dim resizedImage As Image = originalImage
                    .PictureBox1.Image = M_upload_image_videos.ResizeImage(originalImage, 500, 500)
                Catch ex As Exception
                End Try
                .Check_Open_Btn_Pic()
            End With
        Else
            ' On an unknown form name the dialog stays open and Btn_OK_Pic stays enabled.
            M_cd.msg_confirm("ชื่อฟรอมผิดพลาด !", "แจ้งเตือน")
            Exit Sub
        End If

        PictureBox1.Image = Nothing
        Btn_OK_Pic.Enabled = False
        Me.Close()
    End Sub

    Private Sub PictureBox1_SizeChanged(sender As Object, e As EventArgs)
        cam.ResizeWindow(0, 0, PictureBox1.ClientSize.Width, PictureBox1.ClientSize.Height)
    End Sub

    Private Sub cam_FrameSaved(capImage As Bitmap, imgPath As String) Handles cam.FrameSaved
        ' The frame is copied into a new Bitmap, so PictureBox1 holds its own image.
        Dim capImg As New Bitmap(capImage)
        PictureBox1.Image = capImg
    End Sub

    Private Sub ComboBox_Devices_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' This one handler covers both combos and marks every key handled, so their text changes only
    ''' by picking from the list.
    ''' </summary>
    Private Sub ComboBox_FrameSize_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox_FrameSize.KeyPress, ComboBox_Devices.KeyPress
        e.Handled = True
    End Sub
End Class
