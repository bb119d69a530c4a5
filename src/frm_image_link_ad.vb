''' <summary>
''' A dialog that adds or edits one link row in TB_Home_images_link for the project whose id is in
''' Lbl_PJ_ID. Btn_Save's caption acts as the mode flag: Clear_textbox sets the insert caption, and
''' any other caption makes a save run the update path keyed by Lbl_link_id. A save validates the
''' fields, checks for duplicates (insert only), asks the user to confirm, and then writes through a
''' parameterised command. After a successful write, the project form's grid and category combo are
''' reloaded if that form is visible.
''' </summary>
Public Class frm_image_link_ad
    Private Sub frm_image_link_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    '//clear ---------------------------------------------------->
    Friend Sub Clear_textbox()
        Lbl_link_id.Text = ""
        Combo_Category_Link.Text = ""
        txt_linkDetail.Text = ""
        txt_linkName.Text = ""
        '//ติดค่า

        Sql = "SELECT Distinct link_category from TB_Home_images_link Order by link_category ASC"
       
        ' The query is placed in Sql just before this call, which takes no query argument, so the
        ' two lines must stay in this order. The combo then offers the existing distinct
        ' categories, sorted A to Z.
        cmd_excuteComboBoxAndListBox(Combo_Category_Link)
        ' Restoring this caption puts the form back into insert mode for Btn_Save_Click.
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
    End Sub
    Public Function ValidateLoanInput() As Boolean
        ' The project id sits in a label rather than an editable box, so there is nothing to focus
        ' and the save is simply refused.
        If Lbl_PJ_ID.Text = "" Then
            msg_confirm("ไม่พบรหัสโครงการ กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")

            Return False
        End If
        If Combo_Category_Link.Text = "" Then
            msg_confirm("กรุณาระบุหมวดหมู่ของลิงค์ !", "แจ้งเตือน")
            Combo_Category_Link.Focus()
            Return False
        End If
        If txt_linkDetail.Text = "" Then
            msg_confirm("กรุณาระบุรายละเอียดของลิงค์ !", "แจ้งเตือน")
            txt_linkDetail.Focus()
            Return False
        End If
        If txt_linkName.Text = "" Then
            msg_confirm("กรุณาระบุหรือวางลิงค์ !", "แจ้งเตือน")
            txt_linkName.Focus()
            Return False
        End If
        ' Reached only when all four fields are non-empty; whitespace-only text still passes.
        Return True
    End Function
    '//Insert ---------------------------------------------------->
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If ValidateLoanInput() = True Then

            ' The caption decides the mode: the exact insert caption means insert, and any other
            ' text means update.
            If Btn_Save.Text = "บันทึกข้อมูล" Then
                ' Quotes are doubled before concatenation, so a name like a'b becomes 'a''b' in
                ' the literal. Any existing row with the same link_name blocks the insert.
                Sql = "SELECT COUNT(*) FROM TB_Home_images_link WHERE link_name='" & txt_linkName.Text.Replace("'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("ลิงค์ url นี้มีแล้วในระบบ ไม่ควรตั้งชื่อที่ซ้ำกัน !", "แจ้งเตือน")
                    txt_linkName.Focus()
                    Exit Sub
                End If

                If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                '//insert
                insert_link()
            Else
                ' Update mode needs the id of the row being edited, because the UPDATE's WHERE
                ' clause matches on it.
                If Lbl_link_id.Text = "" Then
                    msg_confirm("ไม่พบ link_id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
                    Exit Sub
                End If
                If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                '//update
                update_link()
            End If
        End If
    End Sub
    Private Sub insert_link()
        Cursor.Current = Cursors.WaitCursor
        connect()
        '//1
        Sql = "insert into TB_Home_images_link (
            link_category,
            pj_id,
            link_detail,
            link_name
        ) 
        values(
            @link_category,
            @pj_id,
            @link_detail,
            @link_name

        )"

        ' An empty setting selects connection Cn; any other value selects Cn2. The same switch
        ' appears in update_link.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@link_category", CleanTextinput(Combo_Category_Link.Text))
        cmd.Parameters.AddWithValue("@pj_id", Lbl_PJ_ID.Text)
        cmd.Parameters.AddWithValue("@link_detail", CleanTextinput(txt_linkDetail.Text))
        cmd.Parameters.AddWithValue("@link_name", CleanTextinput(txt_linkName.Text))
        '//---------------
        If (cmd.ExecuteNonQuery() > 0) Then
            With frm_image_project
                If .Visible Then
                    .Getdatato_DataGridView()
                    .Getdatato_combo_category_link()
                End If
                Call msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                ' The form stays open after an insert and is reset for another entry, with the
                ' category list reloaded so it includes the new category.
                Call Clear_textbox()
            End With

        Else
            msg_confirm("บันทัก TB_Home_images_link ไม่สำเร็จ", "แจ้งเตือน")
        End If
    End Sub
    '//update---------------------------------------------------->
    Private Sub update_link()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "UPDATE TB_Home_images_link SET
            link_category=@link_category,
            link_detail=@link_detail,
            link_name=@link_name WHERE link_id=@link_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@link_id", Lbl_link_id.Text)
        cmd.Parameters.AddWithValue("@link_category", CleanTextinput(Combo_Category_Link.Text))
        cmd.Parameters.AddWithValue("@pj_id", Lbl_PJ_ID.Text)
        cmd.Parameters.AddWithValue("@link_detail", CleanTextinput(txt_linkDetail.Text))
        cmd.Parameters.AddWithValue("@link_name", CleanTextinput(txt_linkName.Text))
        '//---------------
        If (cmd.ExecuteNonQuery() > 0) Then
            With frm_image_project
                If .Visible Then
                    .Getdatato_DataGridView()
                    .Getdatato_combo_category_link()
                End If
                Call msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
                Call Clear_textbox()
                ' Unlike an insert, a successful edit closes the dialog after clearing it.
                Me.Close()
            End With

        Else
            msg_confirm("แก้ไข TB_Home_images_link ไม่สำเร็จ", "แจ้งเตือน")
        End If
    End Sub
End Class
