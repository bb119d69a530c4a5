' Lets a user pick, preview, export and save one picture for a home inspection, either adding it
' as a new row or replacing the file of an existing row. The save button's caption picks the mode:
' the caption Clear_textbox sets means add, and any other caption means edit by the image id
' label. Saving runs Btn_Save_Click, then Save_image to write the file locally or upload it, then
' SaveName_file_Path to insert or update the row and refresh the inspection form. A blank
' connection switch setting selects local storage and connection Cn; any other value selects the
' server and Cn2.
Imports System.Data

Imports DevExpress.Utils
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.IO


Public Class frm_Home_inspection_ad_image
    ''' <summary>
    ''' Folder names joined with the file name into the stored path, such as
    ''' Images/Home_inspection_images/125_front.jpg, and passed to the local save and upload
    ''' helpers.
    ''' </summary>
    Dim folderOut As String = "Images"
    Dim folderIn As String = "Home_inspection_images"

    Private Sub frm_Home_inspection_ad_image_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        ' Reads the inspection id label as it stands at load, so the alert refers to whatever id
        ' the caller filled in before showing the form.
        Call Check_count_img_text()

    End Sub
    Private Sub Check_count_img_text()
        ' The helper returns a message and a count; only the message is shown here, while
        ' Btn_Save_Click treats the count as the number of pictures still allowed.
        Dim result As (msg As String, counts As Integer) = M_upload_image_videos.Check_Limit_image_inspection_id(Lbl_inspection_id.Text)
        Lbl_Alert.Text = result.Item1
    End Sub


    Private Sub frm_image_project_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Resetting on close also restores the add caption and blue colour, so the next showing
        ' starts in add mode unless the caller sets the caption again.
        Clear_textbox()
    End Sub
    Friend Sub Clear_textbox()
        Lbl_inspection_id.Text = ""
        Lbl_image_id.Text = ""

        Lbl_image_name.Text = ""
        PictureBox1.Image = Nothing
        Call Check_Open_Btn_Pic()
        Btn_Save.Text = "บันทึกรูปภาพ"
        Btn_Save.ForeColor = Color.Blue
    End Sub

    '----------------------Button-------------------------

    Friend Sub Check_Open_Btn_Pic()
        ' The select button stays enabled in both states; delete and export need a picture to act
        ' on.
        If PictureBox1.Image Is Nothing Then
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = False
            btn_Sen_Pic.Enabled = False
        Else
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = True
            btn_Sen_Pic.Enabled = True

        End If

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Call Select_Pic()

    End Sub
    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        Call Select_Pic()
    End Sub
    Private Sub Select_Pic()

        With OpenFileDialog1
            ' กำหนดประเภทไฟล์ที่สามารถเลือกได้
            .Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.tiff;*.webp"
            .Title = "เลือกไฟล์รูปภาพ"
            .CheckFileExists = True ' ตรวจสอบว่ามีไฟล์จริง
            .CheckPathExists = True ' ตรวจสอบว่า path ถูกต้อง
            .Multiselect = False  ' เลือกไฟล์เดียว

            If .ShowDialog = DialogResult.OK Then
                Try
                    Cursor.Current = Cursors.WaitCursor
                    ' ตรวจสอบความถูกต้องของไฟล์ก่อนโหลด
                    If IO.File.Exists(.FileName) Then
                        ' The file is read, copied into a new Bitmap and then disposed, so the
                        ' picture box holds a copy and the file on disk is not kept open.
                        Using img As Image = Image.FromFile(.FileName)
                            PictureBox1.Image = New Bitmap(img)
                        End Using
                        Call Check_Open_Btn_Pic()

                        ' Only add mode takes the name from the chosen file; in edit mode the
                        ' label keeps whatever name it already held, and Save_image builds the
                        ' file name from that.
                        If Btn_Save.Text = "บันทึกรูปภาพ" Then
                            Lbl_image_name.Text = Path.GetFileNameWithoutExtension(.FileName)
                        End If
                    Else
                        MessageBox.Show("ไม่พบไฟล์รูปภาพ!", "Error",
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                Catch ex As Exception
                    MessageBox.Show("เกิดข้อผิดพลาดในการโหลดรูปภาพ: " & ex.Message, "Error",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    Cursor.Current = Cursors.Default
                End Try
            End If
        End With
    End Sub
    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Call Check_Open_Btn_Pic()
    End Sub
    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        ' Exports whatever the picture box shows as JPEG to a path the user picks; nothing in the
        ' database changes.
        Me.SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub
    ''' <summary>
    ''' Returns False at the first missing input and shows one message; the inspection id is checked
    ''' before the picture.
    ''' </summary>
    Public Function ValidateLoanInput() As Boolean
        Dim result As Boolean = True
        If Lbl_inspection_id.Text = "" Then
            M_cd.msg_confirm("ไม่พบหมายเลขใบตรวจ กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Return False
        ElseIf PictureBox1.Image Is Nothing Then
            M_cd.msg_confirm("กรุณาเลือกรูปภาพ !", "แจ้งเตือน")
            Return False
        End If

        Return result
    End Function
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If ValidateLoanInput() Then
            If Btn_Save.Text = "บันทึกรูปภาพ" Then

                ' ตรวจสอบจำนวนภาพก่อน
                Dim result As (msg As String, counts As Integer) = M_upload_image_videos.Check_Limit_image_inspection_id(Lbl_inspection_id.Text)
                Dim counts As Integer = result.counts
                ' A count of zero or below means no more pictures may be added for this
                ' inspection, so no file is saved and no row is written.
                If counts <= 0 Then
                    M_cd.msg_confirm("ไม่สามารถเพิ่มรูปภาพได้อีก เพราะถึงจำนวนสูงสุดแล้ว !", "แจ้งเตือน")
                    Exit Sub
                End If



                Dim resuorces = M_cd.confirm("คุณต้องการบันทึกรูปภาพ ใช่หรือไม่ ?", "ยืนยัน")
                If resuorces = MsgBoxResult.No Then Exit Sub

                Call Save_image()

            Else

                ' Edit mode needs the row id, since both the lookup below and the UPDATE in
                ' SaveName_file_Path match on it.
                If String.IsNullOrEmpty(Lbl_image_id.Text) Then
                    M_cd.msg_confirm("ไม่พบ image_id ที่ต้องการแก้ไข !", "แจ้งเตือน")
                    Exit Sub
                End If

                Dim resuorces = M_cd.confirm("คุณต้องการแก้ไขรูปภาพ ใช่หรือไม่ ?", "ยืนยัน")
                If resuorces = MsgBoxResult.No Then Exit Sub


                ' Fetch the path of files and image from the database
                Dim queryFilter As String = $"image_id= '{Lbl_image_id.Text.Replace("'", "''")}'"
                M_cd.Sql = String.Format("SELECT image_id,image_path FROM TB_Home_inspection_images WHERE {0}", queryFilter)
                Dim dt_show As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Kept from before the save so it can be compared with the path stored afterwards.
                Dim image_path As String = dt_show.Rows(0)("image_path").ToString()

                Cursor.Current = Cursors.WaitCursor

                ' An empty setting means local file storage with connection Cn. Anything else
                ' means the server with Cn2. Save_image and SaveName_file_Path make the same
                ' choice, so all three branches must stay in step.
                ' Save_image runs first. The old file is deleted only once the row points to
                ' another path, so a failed save or upload keeps it, and a file saved again under
                ' the same path is not removed.
                Call Save_image()
                M_cd.Sql = String.Format("SELECT image_id,image_path FROM TB_Home_inspection_images WHERE {0}", queryFilter)
                ' Reads the row again after Save_image; a different path means the update went
                ' through under a new name, and only then is the old file removed from the same
                ' storage the new one went to.
                If M_cd.cmd_excuteTeDataTable().Rows(0)("image_path").ToString() <> image_path Then
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        If Not M_upload_image_videos.DeleteImageMediaFile_Local(image_path, Nothing) Then
                            MessageBox.Show("ลบรูปภาพเดิมออกไม่สำเร็จ กรุณาตรวจ", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Else

                        If Not M_upload_image_videos.DeleteImage_Server(image_path) Then
                            MessageBox.Show("ลบรูปภาพเดิมออกไม่สำเร็จ กรุณาตรวจสอบเซิร์ฟเวอร์", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End If
                End If


            End If
        End If

    End Sub

    Private Sub Save_image()
        Dim inspection_id As String = Lbl_inspection_id.Text
        ' The file name is the inspection id, an underscore and the image name. For example, id
        ' 125 and name "front" give "125_front". A new picture whose name is already stored for
        ' this inspection gets a time stamp, so it does not overwrite the other file.
        Dim fileName As String = Lbl_inspection_id.Text & "_" & Lbl_image_name.Text
        ' Only add mode checks for a name clash; edit mode uses the built name as it is.
        If Btn_Save.Text = "บันทึกรูปภาพ" Then
            M_cd.connect()
            M_cd.cmd = New SqlClient.SqlCommand("SELECT COUNT(*) FROM TB_Home_inspection_images WHERE image_path=@image_path", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            M_cd.cmd.Parameters.AddWithValue("image_path", folderOut & "/" & folderIn & "/" & fileName & ".jpg")
            ' The stamp adds year to millisecond as 17 digits, so 125_front becomes 125_front_
            ' followed by those digits, and the stored path changes with it.
            If CInt(M_cd.cmd.ExecuteScalar()) > 0 Then fileName &= "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff")
        End If
        ' Saves the Bitmap held by the picture box, not the file originally chosen, so both
        ' storage paths receive the in-memory copy.
        Dim img As Image = PictureBox1.Image


        If img IsNot Nothing Then
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' Save image locally
                Dim success As Boolean = M_upload_image_videos.SaveImage_Local(folderOut, folderIn, fileName, img, PictureBox1)
                ' The row is written only after the file is stored, so a failed local save leaves
                ' the table unchanged.
                If success Then
                    Call SaveName_file_Path(inspection_id, fileName)
                Else
                    MessageBox.Show("ไม่สามารถบันทึกภาพได้", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Save image on the server
                M_upload_image_videos.baseUrl = M_upload_image_videos.get_baseUrl()

                If M_upload_image_videos.baseUrl <> "" Then
                    Dim success As Boolean = M_upload_image_videos.UploadImage_Server(folderOut, folderIn, fileName, img)
                    ' As with the local branch, the path is recorded only after the upload reports
                    ' success.
                    If success Then
                        Call SaveName_file_Path(inspection_id, fileName)
                    Else
                        MessageBox.Show("อัปโหลดภาพไม่สำเร็จ กรุณาตรวจสอบเซิร์ฟเวอร์", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else
                    MessageBox.Show("ไม่พบชื่อเซิร์ฟเวอร์สำหรับเก็บภาพ กรุณาระบุชื่อที่หน้าตั้งค่าโปรแกรม", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        End If
    End Sub

    Sub SaveName_file_Path(inspection_id As String, fileName As String)
        Cursor.Current = Cursors.WaitCursor
        Try
            ' The mode is read from the caption again here, so the caption must not change between
            ' Btn_Save_Click and this call.
            If Btn_Save.Text = "บันทึกรูปภาพ" Then
                M_cd.connect()
                M_cd.Sql = "insert into TB_Home_inspection_images (inspection_id,image_path) " &
                               "values(@inspection_id,@image_path)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("inspection_id", inspection_id)
                ' Builds the path exactly as the duplicate check in Save_image does, so that count
                ' matches rows written here.
                M_cd.cmd.Parameters.AddWithValue("image_path", folderOut & "/" & folderIn & "/" & fileName & ".jpg")

                ' A zero row count is reported and leaves the form open; otherwise the inspection
                ' form reloads its image names before this form closes, and closing clears the
                ' labels through FormClosing.
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึก Path TB_Home_inspection_images ไม่สำเร็จ", "แจ้งเตือน")
                Else
                    frm_Home_inspection.Get_image_Name()
                    Me.Close()
                End If
            Else
                M_cd.connect()
                M_cd.Sql = "UPDATE TB_Home_inspection_images SET image_path=@image_path WHERE image_id=@image_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                ' Matches the row by the id label checked in Btn_Save_Click and replaces only its
                ' path.
                M_cd.cmd.Parameters.AddWithValue("image_id", Lbl_image_id.Text)
                M_cd.cmd.Parameters.AddWithValue("image_path", folderOut & "/" & folderIn & "/" & fileName & ".jpg")

                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("อัพเดท Path TB_Home_inspection_images ไม่สำเร็จ", "แจ้งเตือน")
                Else
                    frm_Home_inspection.Get_image_Name()
                    Me.Close()
                End If
            End If

            ' Refreshes the alert from the inspection id label as it stands at this point,
            ' whichever branch ran.
            Call Check_count_img_text()
        Catch ex As Exception
            ' Any exception from the insert or update is shown with its message, and the form
            ' stays open.
            MessageBox.Show("บันทึก Path ที่อยู่รูปภาพ: " & ex.Message)
        End Try

    End Sub


End Class
