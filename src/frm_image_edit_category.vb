''' <summary>
''' Renames a category across every row of one of three tables, chosen by the exact text of the
''' title label: image, link or video categories. On load, both combo boxes are filled with the
''' distinct category values of the matching table. On save, the inputs are checked and confirmed,
''' then a parameterized UPDATE replaces each occurrence of the old name with the cleaned new name.
''' The title text must be set to one of the three exact strings before loading, because any other
''' text leaves the combos empty and makes save do nothing after confirmation.
''' </summary>
Public Class frm_image_edit_category

    Private Sub frm_image_edit_category_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        'คอมโบ category old
        If Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่รูปภาพ" Then

            ' Both combos come from the same query, so the new name can be typed fresh or picked
            ' from existing categories; picking an existing one merges the two groups on save.
            M_cd.Sql = "SELECT Distinct category_image from TB_Home_images Order by category_image ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Category_old)

            'คอมโบ categpry new
            M_cd.Sql = "SELECT Distinct category_image from TB_Home_images Order by category_image ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Category_new)

        ElseIf Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่ลิงค์" Then

            'คอมโบ category old
            M_cd.Sql = "SELECT Distinct link_category from TB_Home_images_link Order by link_category ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Category_old)

            'คอมโบ categpry new
            M_cd.Sql = "SELECT Distinct link_category from TB_Home_images_link Order by link_category ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Category_new)

        ElseIf Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่วีดีโอ" Then

            'คอมโบ category old
            M_cd.Sql = "SELECT Distinct category_video from TB_Home_videos Order by category_video ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Category_old)

            'คอมโบ categpry new
            M_cd.Sql = "SELECT Distinct category_video from TB_Home_videos Order by category_video ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Category_new)

        End If

    End Sub


    Private Sub frm_image_edit_category_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing both texts makes the next showing of the form start without the previous
        ' selection.
        Combo_Category_old.Text = ""
        Combo_Category_new.Text = ""
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        'ตรวจสอบ

        If Combo_Category_old.Text = "" Then
            ' The checks run in order (old name, new name, equality), and each failure shows a
            ' message and returns before the database is touched.
            M_cd.msg_confirm("กรุณาเลือกชื่อหมวดหมู่เดิม !", "แจ้งเตือน")
            Exit Sub
        End If

        If Combo_Category_new.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อหมวดหมู่ใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' This is an exact, case-sensitive string comparison on the raw combo texts.
        If Combo_Category_old.Text = Combo_Category_new.Text Then
            M_cd.msg_confirm("ชื่อเดิมกับชื่อใหม่ที่ต้องการเปลี่ยนไม่ควรมีชื่อเหมือนกัน !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The cleaned value is shown in the confirmation and written as the new name, while the
        ' old name is matched exactly as it appears in the combo.
        Dim Xname = M_gn.CleanTextinput(Combo_Category_new.Text)

        Dim result As Object = M_cd.confirm("คุณต้องการแก้ไขข้อมูลเป็น (" & Xname & ") ใช่หรือไม่ ?", "ยืนยัน")
        ' Only an explicit No cancels, and any other answer goes on to the update.
        If result = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        '---------------------------------------------------------------------------------

        'เชื่อมต่อ
        M_cd.connect()

        'แก้ คอมโบ category 
        If Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่รูปภาพ" Then

            M_cd.Sql = "UPDATE TB_Home_images SET category_image = @category_image_new WHERE category_image = @category_image_old"
            ' An empty setting selects Cn and any other value selects Cn2, and the same switch is
            ' repeated in all three branches.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@category_image_old", Combo_Category_old.Text)
            M_cd.cmd.Parameters.AddWithValue("@category_image_new", Xname)
            ' The count is the number of rows renamed. For example, if five image rows have
            ' category "A", renaming "A" to "B" returns 5. If no row has the old name, it returns
            ' 0, the failure message is shown and the form stays open.
            Dim IntRecordAffected = M_cd.cmd.ExecuteNonQuery

            If IntRecordAffected > 0 Then

                'ตรวจสอบ form
                If frm_image_project.Visible Then
                    'แสดงผล combo category type
                    frm_image_project.Getdata_combo_category_image()
                End If

                'เสร็จ
                M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
                ' Closing raises FormClosing, which clears both combo texts.
                Me.Close()
            Else
                M_cd.msg_confirm("แก้ไข category image ไม่สำเร็จ", "แจ้งเตือน")
            End If

            '----------------------------

        ElseIf Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่ลิงค์" Then

            ' This is the same flow as the image branch, applied to link_category in the link
            ' table.
            M_cd.Sql = "UPDATE TB_Home_images_link SET link_category = @link_category_new WHERE link_category = @link_category_old"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@link_category_old", Combo_Category_old.Text)
            M_cd.cmd.Parameters.AddWithValue("@link_category_new", Xname)
            Dim IntRecordAffected = M_cd.cmd.ExecuteNonQuery

            If IntRecordAffected > 0 Then

                'ตรวจสอบ form
                If frm_image_project.Visible Then
                    'แสดงผล combo category type
                    frm_image_project.Getdatato_combo_category_link()
                End If

                'เสร็จ
                M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
                Me.Close()
            Else
                M_cd.msg_confirm("แก้ไข category Link ไม่สำเร็จ", "แจ้งเตือน")
            End If

        ElseIf Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่วีดีโอ" Then

            ' This is the same flow, applied to category_video in the video table, and afterwards
            ' the project form's video list is refreshed.
            M_cd.Sql = "UPDATE TB_Home_videos SET category_video = @category_video_new WHERE category_video = @category_video_old"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@category_video_old", Combo_Category_old.Text)
            M_cd.cmd.Parameters.AddWithValue("@category_video_new", Xname)
            Dim IntRecordAffected = M_cd.cmd.ExecuteNonQuery

            If IntRecordAffected > 0 Then

                'ตรวจสอบ form
                If frm_image_project.Visible Then
                    'แสดงผล combo category type
                    frm_image_project.Getdata_combo_category_video()
                End If

                'เสร็จ
                M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
                Me.Close()
            Else
                M_cd.msg_confirm("แก้ไข category video ไม่สำเร็จ", "แจ้งเตือน")
            End If

        End If

        '--------------------------------------
    End Sub


End Class
