' Adds a home image to a project or edits an existing one. The picked picture is either written to
' a local folder or uploaded to a server, depending on whether the connection-switch setting is
' empty. A TB_Home_images row is then inserted or updated with a relative path built from
' folderOut, folderIn and the image name. The save button's caption doubles as the mode flag.
' Queries go through shared Sql and cmd variables defined outside this class, so each Sql
' assignment must come right before the call that executes it.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net.Http
Imports Newtonsoft.Json

Public Class frm_image_project_ad

    ''' <summary>
    ''' Together with folderIn this forms the relative folder of every stored picture. Both are
    ''' passed to the save and upload routines and are also written into image_path, so changing
    ''' either changes where new rows point.
    ''' </summary>
    Dim folderOut As String = "Images"
    Dim folderIn As String = "Home_images"

    Private Sub frm_image_project_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        ' The form is sized 300 pixels larger in each direction than the configured home-image
        ' size, so 800 by 600 gives an 1100 by 900 form.
        Me.Width = My.Settings.ImageHome_Width + 300
        Me.Height = My.Settings.ImageHome_Height + 300

        ' Item1 of the limit check is shown as the alert text, while Btn_Save_Click uses Item2 as
        ' the remaining quota.
        Dim data_check = M_upload_image_videos.Check_Limit_image_vdo(Me.Lbl_PJ_ID.Text)
        Me.Lbl_Alert.Text = data_check.Item1

    End Sub

    Private Sub frm_image_project_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing always resets the fields, so the next opening starts in insert mode with no
        ' picture.
        Clear_textbox()
    End Sub

    Friend Sub Clear_textbox()
        Me.Lbl_image_id.Text = ""
        Me.Combo_Category_image.Text = ""
        Me.txt_imageName.Text = ""
        Me.PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()

        ' The fill call reads the shared Sql variable, so it must be set just before, and reloads
        ' the distinct categories into the combo.
        Sql = "SELECT Distinct category_image from TB_Home_images Order by category_image ASC"
        cmd_excuteComboBoxAndListBox(Me.Combo_Category_image)

        ' Btn_Save_Click tests for this exact caption to choose insert, so a caller that wants
        ' edit mode must set a different caption after this runs.
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ForeColor = Color.Blue
    End Sub

    Friend Sub Check_Open_Btn_Pic()
        ' Choosing a picture is always possible, but delete and export are enabled only while a
        ' picture is shown, since both use PictureBox1.Image.
        If PictureBox1.Image Is Nothing Then
            Me.btn_Selec_Pic.Enabled = True
            Me.btn_Del_Pic.Enabled = False
            Me.btn_Sen_Pic.Enabled = False
        Else
            Me.btn_Selec_Pic.Enabled = True
            Me.btn_Del_Pic.Enabled = True
            Me.btn_Sen_Pic.Enabled = True
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Select_Pic()
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        Select_Pic()
    End Sub

    Private Sub Select_Pic()
        With OpenFileDialog1
            .Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.tiff;*.webp"
            .Title = "เลือกไฟล์รูปภาพ"
            .CheckFileExists = True
            .CheckPathExists = True
            .Multiselect = False
            If .ShowDialog() = DialogResult.OK Then
                Try
                    Cursor.Current = Cursors.WaitCursor

                    If System.IO.File.Exists(.FileName) Then
                        Dim oldImage As System.Drawing.Image = PictureBox1.Image
                        ' Image.FromFile keeps the file locked while the image lives. The pixels
                        ' are therefore copied into a new Bitmap, and the loaded image is disposed
                        ' at End Using, leaving the file free.
                        Using img As System.Drawing.Image = System.Drawing.Image.FromFile(.FileName)
                            PictureBox1.Image = New Bitmap(img)
                        End Using
                        ' The previous picture is disposed only after the box holds the new one,
                        ' so the control never paints a disposed image.
                        If oldImage IsNot Nothing Then oldImage.Dispose()
                    Else
                        MessageBox.Show("ไม่พบไฟล์รูปภาพ!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                Catch ex As Exception
                    MessageBox.Show("เกิดข้อผิดพลาดในการโหลดรูปภาพ: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    Cursor.Current = Cursors.Default
                End Try
            End If
        End With
    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        ' The reference is cleared before disposal for the same reason as in Select_Pic, and then
        ' the buttons are reset to the empty state.
        Dim oldImage As System.Drawing.Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        Try
            SaveFileDialog1.Filter = "JPEG Image|*.jpg;*.jpeg"

            Dim ImageName As String = txt_imageName.Text.Trim()

            ' ถ้าไม่พิมพ์ชื่อ ให้ใช้ชื่อสุ่มจากวันเวลา
            If String.IsNullOrWhiteSpace(ImageName) Then
                ' The timestamp part has the fixed form yyyyMMdd_HHmmss, which is 15 characters,
                ' so two exports made in the same second get the same suggested name.
                ImageName = "ภาพ_" & DateTime.Now.ToString("yyyyMMdd_HHmmss")
            End If

            SaveFileDialog1.FileName = ImageName & ".jpg"

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' A Bitmap copy is saved rather than the displayed image. The output is always JPEG,
                ' whatever the source format was.
                Using bmp As New Bitmap(PictureBox1.Image)
                    bmp.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                End Using
                msg_ok("ส่งออกภาพสำเร็จ", "สำเร็จ")

            End If

        Catch ex As Exception
            msg_confirm("เกิดข้อผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, focusing the control concerned
    ''' where one exists. Only an all-pass returns True, so nothing is written until every check
    ''' succeeds.
    ''' </summary>
    Function ValidateLoanInput() As Boolean

        ' เช็คข้อมูลตัวแปร pj_id ถ้าไม่มี การเพิ่มหรือแก้ไขข้อมูล จะไม่ถูกบันทึก
        If Lbl_PJ_ID.Text = "" Then
            msg_confirm("ไม่พบรหัสโครงการ กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Return False
        End If

        ' ตรวจสอบว่าผู้ใช้เลือกหมวดหมู่รูปภาพหรือยัง
        If Combo_Category_image.Text = "" Then
            msg_confirm("กรุณาระบุหมวดหมู่ของรูปภาพ !", "แจ้งเตือน")
            Combo_Category_image.Focus()
            Return False
        End If

        ' ตรวจสอบว่าผู้ใช้เลือกไฟล์ภาพหรือยัง
        If PictureBox1.Image Is Nothing Then
            msg_confirm("กรุณาเลือกรูปภาพ !", "แจ้งเตือน")
            Return False
        End If

        ' ตรวจสอบว่าผู้ใช้ระบุชื่อรูปภาพหรือยัง
        If txt_imageName.Text = "" Then
            msg_confirm("กรุณาระบุชื่อของรูปภาพ !", "แจ้งเตือน")
            txt_imageName.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If ValidateLoanInput() = False Then
            Exit Sub
        End If

        ' The caption set in Clear_textbox selects the insert branch. Any other caption means an
        ' existing row, identified by Lbl_image_id, is being edited.
        If Me.Btn_Save.Text = "บันทึกข้อมูล" Then
            'เช็คจำนวนรูปภาพ
            Dim data_check = M_upload_image_videos.Check_Limit_image_vdo(Me.Lbl_PJ_ID.Text)
            Dim count_image As Integer = data_check.Item2
            ' Item2 is treated as the number of photos still allowed. Zero or less blocks the
            ' insert. Edits skip this check.
            If count_image <= 0 Then
                msg_confirm("ไม่สามารถเพิ่มรูปภาพได้อีก เพราะถึงจำนวนสูงสุดแล้ว !", "แจ้งเตือน")
                Exit Sub
            End If

            'เช็คชื่อรูปภาพก่อน
            Sql = "SELECT COUNT(*) FROM TB_Home_images WHERE image_name='" & txt_imageName.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ชื่อรูปภาพนี้มีแล้วในระบบ ไม่ควรตั้งชื่อที่ซ้ำกัน !", "แจ้งเตือน")
                txt_imageName.Focus()
                Exit Sub
            Else

                '------------------- บันทึกข้อมูล -------------------
                If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

                'เรียกใช้ Sub  บันทึก รูปภาพ
                Save_image()

            End If
        Else
            '------------------- อัพเดทข้อมูล -------------------
            ' The name is compared as it is stored, since it also names the picture's file.
            connect()
            ' The row's own id is excluded, so keeping its current name is not counted as a
            ' duplicate.
            Sql = "SELECT COUNT(*) FROM TB_Home_images WHERE image_name=@image_name AND image_id<>@image_id"
            ' An empty connection-switch setting selects Cn and anything else selects Cn2. The
            ' same test chooses between local saving and server upload everywhere in this class.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@image_name", CleanTextinput(txt_imageName.Text))
            cmd.Parameters.AddWithValue("@image_id", Me.Lbl_image_id.Text)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                msg_confirm("ชื่อรูปภาพนี้มีแล้วในระบบ ไม่ควรตั้งชื่อที่ซ้ำกัน !", "แจ้งเตือน")
                txt_imageName.Focus()
                Exit Sub
            End If

            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            'เรียกใช้ Sub อัพเดท รูปภาพ
            update_image()

        End If
    End Sub

    ''' <summary>
    ''' The picture file is written first, and the row is inserted only after that write reports
    ''' success, so a failed save or upload adds no row.
    ''' </summary>
    Private Sub Save_image()

        Dim imageName As String = CleanTextinput(txt_imageName.Text)
        Dim image = PictureBox1.Image

        If image Is Nothing Then

        Else
            If My.Settings.Swicht_ConnectionString_Control = "" Then

                ' เรียกใช้ฟังก์ชัน SaveImage_Local
                Dim success As Boolean = M_upload_image_videos.SaveImage_Local(folderOut, folderIn, imageName, image, PictureBox1)
                If success Then
                    insert_image_path()
                Else
                    MessageBox.Show("ไม่สามารถบันทึกภาพได้", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            Else
                ' The base URL is fetched again on every save, so a change on the settings page
                ' applies without reopening the form. An empty result stops before any upload is
                ' tried.
                M_upload_image_videos.baseUrl = M_upload_image_videos.get_baseUrl()
                If M_upload_image_videos.baseUrl <> "" Then

                    'เรียกใช้ Sub อัพโหลดรูปภาพ
                    If M_upload_image_videos.UploadImage_Server(folderOut, folderIn, imageName, image) Then
                        insert_image_path()
                    Else
                        MessageBox.Show("อัปโหลดภาพไม่สำเร็จ กรุณาตรวจสอบเซิร์ฟเวอร์", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else
                    MessageBox.Show("ไม่พบชื่อเซิร์ฟเวอร์สำหรับเก็บภาพ กรุณาระบุชื่อที่หน้าตั้งค่าโปรแกรม", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        End If

    End Sub

    Private Sub insert_image_path()
        Cursor.Current = Cursors.WaitCursor

        Dim category_image As String = CleanTextinput(Combo_Category_image.Text)
        Dim image_Name As String = CleanTextinput(txt_imageName.Text)

        connect()
        Sql = "insert into TB_Home_images (
            category_image,
            pj_id,
            image_name,
            image_path
        ) 
        values(
            @category_image,
            @pj_id,
            @image_name,
            @image_path

        )"

        'ตรวจสอบว่ากำหนด Connection String อะไร
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@category_image", category_image)
        cmd.Parameters.AddWithValue("@pj_id", Me.Lbl_PJ_ID.Text)
        cmd.Parameters.AddWithValue("@image_name", image_Name)
        ' The stored path is rebuilt from the same folder fields and cleaned name given to the
        ' save routine. For example, the name lobby gives Images/Home_images/lobby.jpg, with
        ' forward slashes for either storage target.
        cmd.Parameters.AddWithValue("@image_path", folderOut & "/" & folderIn & "/" & image_Name & ".jpg")
        If cmd.ExecuteNonQuery > 0 Then

            ' frm_image_project is used through its default instance, and its list and category
            ' combo are reloaded only while it is visible.
            With frm_image_project
                If .Visible = True Then
                    .Get_image_Name()
                    .Getdata_combo_category_image()
                End If
            End With

            ' 🔹 เช็คจำนวนรูปภาพ
            Dim data_check = M_upload_image_videos.Check_Limit_image_vdo(Me.Lbl_PJ_ID.Text)
            Me.Lbl_Alert.Text = data_check.Item1
            msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            ' The form stays open and empty so another picture can be added, unlike
            ' update_image_path, which closes it.
            Clear_textbox()

        Else
            msg_confirm("บันทัก TB_Home_images ไม่สำเร็จ", "แจ้งเตือน")
        End If

    End Sub

    Private Sub update_image()

        ' 🔹 ตรวจสอบว่า id_image ถูกต้อง
        If String.IsNullOrEmpty(Me.Lbl_image_id.Text) Then
            msg_confirm("ไม่พบ image_id ที่ต้องการแก้ไข !", "แจ้งเตือน")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        ' The condition is built once from Lbl_image_id before anything else runs.
        ' update_image_path clears that label and closes the form on success, yet the old-file
        ' check at the end still needs the same row.
        Dim where_clause As String = "image_id= '" & Me.Lbl_image_id.Text.Replace("'", "''") & "'"
        Sql = $"SELECT category_image, pj_id, image_id, image_name, image_path FROM TB_Home_images WHERE {where_clause}"

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Rows(0) requires the id to match a row. The path read here is where the old file lives,
        ' and it is kept for the comparison below.
        Dim imagePath As String = dt.Rows(0)("image_path").ToString

        ' The old file is deleted below, only once the row points to the new one.
        Dim imageName As String = CleanTextinput(txt_imageName.Text)
        Dim image = PictureBox1.Image

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ' ✅ บันทึกไฟล์ภาพที่มาใหม่ (Local)
            Dim success As Boolean = M_upload_image_videos.SaveImage_Local(folderOut, folderIn, imageName, image, PictureBox1)
            If success Then
                update_image_path()
            Else
                MessageBox.Show("ไม่สามารถบันทึกภาพได้", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Else
            ' ✅ บันทึกไฟล์ภาพที่มาใหม่ (Server)
            M_upload_image_videos.baseUrl = M_upload_image_videos.get_baseUrl()
            If M_upload_image_videos.baseUrl <> "" Then

                'เรียกใช้ Sub อัพโหลดรูปภาพ
                If M_upload_image_videos.UploadImage_Server(folderOut, folderIn, imageName, image) Then
                    update_image_path()
                Else
                    MessageBox.Show("อัปโหลดภาพไม่สำเร็จ กรุณาตรวจสอบเซิร์ฟเวอร์", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("ไม่พบชื่อเซิร์ฟเวอร์สำหรับเก็บภาพ กรุณาระบุชื่อที่หน้าตั้งค่าโปรแกรม", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

        ' A failed save leaves the row on the old path, and an unchanged name has just been
        ' overwritten in place; in both cases the old file stays.
        Sql = $"SELECT image_path FROM TB_Home_images WHERE {where_clause}"
        ' Renaming a to b changes the stored path from Images/Home_images/a.jpg to
        ' Images/Home_images/b.jpg, so a.jpg is deleted from the same target the new file went to.
        If cmd_excuteTeDataTable().Rows(0)("image_path").ToString <> imagePath Then
            ' เช็คว่าใช้ที่ไหน
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' 🔸 ลบไฟล์ภาพภายใน
                M_upload_image_videos.DeleteImageMediaFile_Local(imagePath, PictureBox1)
            Else
                '🔹 ลบภาพออกจาก Server
                M_upload_image_videos.DeleteImage_Server(imagePath)
            End If
        End If

    End Sub

    Private Sub update_image_path()
        Cursor.Current = Cursors.WaitCursor

        Dim category_image As String = CleanTextinput(Combo_Category_image.Text)
        Dim image_Name As String = CleanTextinput(txt_imageName.Text)

        'อัพเดท TB_Home_images
        connect()
        ' The row keeps its pj_id, and only the category, name and path change.
        Sql = "UPDATE TB_Home_images SET category_image=@category_image, image_name=@image_name, image_path=@image_path WHERE image_id=@image_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@image_id", Me.Lbl_image_id.Text)
        cmd.Parameters.AddWithValue("@category_image", category_image)
        cmd.Parameters.AddWithValue("@image_name", image_Name)
        cmd.Parameters.AddWithValue("@image_path", folderOut & "/" & folderIn & "/" & image_Name & ".jpg")

        ' The list refresh, the reset and the close happen only when at least one row was updated.
        If cmd.ExecuteNonQuery > 0 Then
            With frm_image_project
                If .Visible = True Then
                    .Get_image_Name()
                    .Getdata_combo_category_image()
                End If
            End With

            msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            Clear_textbox()
            ' Closing fires FormClosing, which runs Clear_textbox once more. Control then returns
            ' to update_image for the old-file cleanup.
            Me.Close()
        Else
            msg_confirm("อัพเดท TB_Home_images ไม่สำเร็จ", "แจ้งเตือน")
        End If
    End Sub


End Class
