''' <summary>
''' Add-or-edit form for one project's video clips, the sibling of frm_image_project_ad. A clip is
''' stored as its cover picture folderOut/folderIn/name.jpg (the path kept in video_path) with the
''' video name.mp4 beside it. The save button's caption picks the mode: "บันทึกข้อมูล" inserts,
''' any other caption edits the row named by Lbl_video_id.
''' </summary>
Public Class frm_video_project_ad

    ''' <summary>
    ''' Rows keep the path built from these two folders when they were saved, and the edit branch
    ''' deletes by that stored path, so changing them affects only clips saved afterwards.
    ''' </summary>
    Dim folderOut As String = "Videos"
    Dim folderIn As String = "Home_videos"
    ' The clip chosen in this session; empty means the one already playing (edit mode).
    Dim video_file As String = ""

    ''' <summary>
    ''' Lbl_PJ_ID is read as the form loads, so the caller must fill it before showing the form;
    ''' Lbl_Alert then shows Item3 of the project's limit check.
    ''' </summary>
    Private Sub frm_video_project_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Lbl_Alert.Text = M_upload_image_videos.Check_Limit_image_vdo(Me.Lbl_PJ_ID.Text).Item3
    End Sub

    ''' <summary>
    ''' Closing stops playback and puts the form back into insert mode, so the next time it is shown
    ''' it starts empty.
    ''' </summary>
    Private Sub frm_video_project_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MediaPlayerStop()
        Clear_textbox()
    End Sub

    ''' <summary>
    ''' Emptying the URL matters beyond playback: ValidateVideoInput and Save_video_files treat an
    ''' empty URL with an empty video_file as having no clip.
    ''' </summary>
    Friend Sub MediaPlayerStop()
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        AxWindowsMediaPlayer1.URL = ""
    End Sub

    ''' <summary>
    ''' Lbl_video_id is emptied before Check_Open_Btn_Video runs, so the clip button reads
    ''' "เลือกวิดีโอ" again. The category list is rebuilt from the distinct categories already
    ''' stored, so a new category typed in earlier appears once its row exists.
    ''' </summary>
    Friend Sub Clear_textbox()
        Me.Lbl_video_id.Text = ""
        Me.Combo_Category_video.Text = ""
        Me.txt_videoName.Text = ""
        Me.PictureBox1.Image = Nothing
        video_file = ""
        Check_Open_Btn_Video()

        Sql = "SELECT Distinct category_video from TB_Home_videos Order by category_video ASC"
        cmd_excuteComboBoxAndListBox(Me.Combo_Category_video)

        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ForeColor = Color.Blue
    End Sub

    ''' <summary>A clip already stored (edit mode) is changed rather than chosen.</summary>
    Friend Sub Check_Open_Btn_Video()
        btn_Selec_Video.Text = If(Lbl_video_id.Text = "", "เลือกวิดีโอ", "เปลี่ยนวิดีโอ")
        ' Clearing the cover is only offered while there is a cover to clear.
        btn_Del_Pic.Enabled = PictureBox1.Image IsNot Nothing
    End Sub

    Private Sub btn_Selec_Video_Click(sender As Object, e As EventArgs) Handles btn_Selec_Video.Click
        With OpenFileDialog1
            .Filter = "Video Files|*.mp4"
            .Title = "เลือกไฟล์วิดีโอ"
            .FileName = ""
            ' Cancelling keeps whatever clip was chosen before.
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
            ' A file rejected against Item5 of the project's limit check leaves video_file and the
            ' player as they were.
            If Not M_upload_image_videos.ValidateVideoFile(.FileName, M_upload_image_videos.Check_Limit_image_vdo(Lbl_PJ_ID.Text).Item5) Then Exit Sub
            video_file = .FileName
            ' A name the user has already typed is never overwritten by the file name.
            If txt_videoName.Text = "" Then txt_videoName.Text = IO.Path.GetFileNameWithoutExtension(.FileName)
            AxWindowsMediaPlayer1.URL = video_file
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End With
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click, PictureBox1.Click
        With OpenFileDialog1
            .Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            .Title = "เลือกภาพปกวิดีโอ"
            .FileName = ""
            If .ShowDialog() = DialogResult.OK Then
                ' The image is copied into a new Bitmap and the loaded one is disposed, so the
                ' picture box does not keep the chosen file open.
                Using img As Image = Image.FromFile(.FileName)
                    PictureBox1.Image = New Bitmap(img)
                End Using
                Check_Open_Btn_Video()
            End If
        End With
    End Sub

    Private Sub btn_Del_Pic_Click(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Check_Open_Btn_Video()
    End Sub

    ''' <summary>
    ''' Checks run in this order and stop at the first failure, showing one message. The clip check
    ''' passes with either a newly chosen file or the clip already playing in edit mode.
    ''' </summary>
    Function ValidateVideoInput() As Boolean
        If Lbl_PJ_ID.Text = "" Then
            msg_confirm("ไม่พบรหัสโครงการ กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Return False
        End If
        If Combo_Category_video.Text = "" Then
            msg_confirm("กรุณาระบุหมวดหมู่ของวิดีโอ !", "แจ้งเตือน")
            Combo_Category_video.Focus()
            Return False
        End If
        If video_file = "" AndAlso AxWindowsMediaPlayer1.URL = "" Then
            msg_confirm("กรุณาเลือกไฟล์วิดีโอ !", "แจ้งเตือน")
            Return False
        End If
        If PictureBox1.Image Is Nothing Then
            msg_confirm("กรุณาเลือกภาพปกวิดีโอ !", "แจ้งเตือน")
            Return False
        End If
        If txt_videoName.Text = "" Then
            msg_confirm("กรุณาระบุชื่อของวิดีโอ !", "แจ้งเตือน")
            txt_videoName.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If ValidateVideoInput() = False Then Exit Sub
        ' The cleaned name is used for the duplicate check, the file names and the stored row
        ' alike, so all three match.
        Dim video_Name As String = CleanTextinput(txt_videoName.Text)

        If Me.Btn_Save.Text = "บันทึกข้อมูล" Then
            ' The count limit and the duplicate-name check apply only when inserting. The name is
            ' compared across the whole table, not just this project.
            If M_upload_image_videos.Check_Limit_image_vdo(Me.Lbl_PJ_ID.Text).Item4 <= 0 Then
                msg_confirm("ไม่สามารถเพิ่มวิดีโอได้อีก เพราะถึงจำนวนสูงสุดแล้ว !", "แจ้งเตือน")
                Exit Sub
            End If
            connect()
            Sql = "SELECT COUNT(*) FROM TB_Home_videos WHERE video_name=@video_name"
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("@video_name", video_Name)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                msg_confirm("ชื่อวิดีโอนี้มีแล้วในระบบ ไม่ควรตั้งชื่อที่ซ้ำกัน !", "แจ้งเตือน")
                txt_videoName.Focus()
                Exit Sub
            End If
            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            If Save_video_files(video_Name) Then Save_video_row(video_Name)
        Else
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            ' The clip to keep is copied first: the old one is deleted before the new files are written.
            Dim keep As String = IO.Path.Combine(IO.Path.GetTempPath(), "video_edit_" & Guid.NewGuid().ToString("N") & ".mp4")
            ' With no new file chosen, the playing clip is the source; for example, editing only
            ' the name copies the current mp4 to the temp file. Copying before MediaPlayerStop is
            ' needed because stopping clears the URL.
            IO.File.Copy(If(video_file <> "", video_file, AxWindowsMediaPlayer1.URL), keep, True)
            MediaPlayerStop()
            ' Save_video_files now reads the temp copy, not the stored clip that is about to be
            ' deleted.
            video_file = keep
            ' The stored cover path locates the files to delete, locally or on the server,
            ' following the same setting as the save.
            Sql = "SELECT video_path FROM TB_Home_videos WHERE video_id='" & Me.Lbl_video_id.Text.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows.Count > 0 Then
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_upload_image_videos.DeleteImageMediaFile_Local(dt.Rows(0)("video_path").ToString, Nothing)
                Else
                    M_upload_image_videos.DeleteImage_Server(dt.Rows(0)("video_path").ToString)
                End If
            End If
            If Save_video_files(video_Name) Then Save_video_row(video_Name)
        End If
    End Sub

    ''' <summary>Writes the cover and the clip, locally (empty setting) or to the upload server.</summary>
    Private Function Save_video_files(video_Name As String) As Boolean
        Dim source As String = If(video_file <> "", video_file, AxWindowsMediaPlayer1.URL)
        ' The progress page is shown while files are written; Finally returns to the first page on
        ' success, failure or exception.
        NavigationFrame1.SelectedPage = NavigationPage2
        Try
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' AndAlso skips the clip when the cover fails, and the method returns False so no
                ' row is written.
                Return M_upload_image_videos.SaveImage_Local(folderOut, folderIn, video_Name, PictureBox1.Image, PictureBox1) AndAlso
                    M_upload_image_videos.SaveVideoToLocal(video_Name, source, folderOut, folderIn, ProgressBar1, Lbl_Progress)
            End If
            ' The server address is read again on every save, so a change on the settings form
            ' takes effect without reopening this one.
            M_upload_image_videos.baseUrl = M_upload_image_videos.get_baseUrl()
            If M_upload_image_videos.baseUrl = "" Then
                MessageBox.Show("ไม่พบชื่อเซิร์ฟเวอร์สำหรับเก็บวิดีโอ กรุณาระบุชื่อที่หน้าตั้งค่าโปรแกรม", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            Return M_upload_image_videos.UploadImage_Server(folderOut, folderIn, video_Name, PictureBox1.Image) AndAlso
                M_upload_image_videos.UploadVideoToServer(video_Name, source, folderOut, folderIn, ProgressBar1, Lbl_Progress)
        Finally
            NavigationFrame1.SelectedPage = NavigationPage1
        End Try
    End Function

    Private Sub Save_video_row(video_Name As String)
        Cursor.Current = Cursors.WaitCursor
        ' Insert or update is decided by Lbl_video_id here, not by the button caption;
        ' Clear_textbox resets both together.
        Dim is_new As Boolean = Lbl_video_id.Text = ""
        connect()
        If is_new Then
            Sql = "insert into TB_Home_videos (category_video, pj_id, video_name, video_path) values (@category_video, @pj_id, @video_name, @video_path)"
        Else
            Sql = "UPDATE TB_Home_videos SET category_video=@category_video, video_name=@video_name, video_path=@video_path WHERE video_id=@video_id"
        End If
        cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.AddWithValue("@category_video", CleanTextinput(Combo_Category_video.Text))
        cmd.Parameters.AddWithValue("@pj_id", Me.Lbl_PJ_ID.Text)
        cmd.Parameters.AddWithValue("@video_name", video_Name)
        ' For a name "Tour1" this stores "Videos/Home_videos/Tour1.jpg".
        cmd.Parameters.AddWithValue("@video_path", folderOut & "/" & folderIn & "/" & video_Name & ".jpg")
        ' Both @pj_id and @video_id are added whichever statement was chosen, so one set of
        ' parameters serves insert and update.
        cmd.Parameters.AddWithValue("@video_id", Me.Lbl_video_id.Text)
        ' When no row is affected, the form stays filled and open, and no other form is refreshed.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึก TB_Home_videos ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If
        ' frm_image_project's lists are refreshed only when that form is visible.
        With frm_image_project
            If .Visible = True Then
                .Get_videos_Name()
                .Getdata_combo_category_video()
            End If
        End With
        Lbl_Alert.Text = M_upload_image_videos.Check_Limit_image_vdo(Me.Lbl_PJ_ID.Text).Item3
        msg_ok(If(is_new, "บันทึกข้อมูลสำเร็จ", "แก้ไขข้อมูลสำเร็จ"), "สำเร็จ")
        MediaPlayerStop()
        Clear_textbox()
        ' After an edit the form closes; after an insert it stays open and empty for the next
        ' clip.
        If Not is_new Then Me.Close()
    End Sub
End Class
