' Validates the account fields on this form and saves the account, then writes the account's
' related settings: permission rows, project links and contact-group visibility. The save handler
' chooses insert or update from the save button's caption and runs duplicate checks first. On
' insert it reads back the new user_id so that save_permission can key its rows on it. On update
' it also rewrites the old full name in the plan, vacation and weekly-target tables. Every
' statement goes through the shared Sql text and cmd object, and each command is bound to cn or
' cn2 by the connection-switch setting, so Sql must be assigned before each helper call.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo

Partial Public Class frm_user_create
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set only by the Catch block of Insert_into_tb_User_Account, so that the save handler stops
    ''' before closing the form. It is reset before each insert attempt so that a failure from an
    ''' earlier attempt does not block the next one.
    ''' </summary>
    Private insert_failed As Boolean = False

    ''' <summary>
    ''' Bound to CheckedChanged rather than Click. The checks run in a fixed order and stop at the
    ''' first failure, focusing that control, so the user is sent to one field at a time.
    ''' </summary>
    Private Sub btn_Save_CheckedChanged(sender As Object, e As EventArgs) Handles btn_Save.CheckedChanged
        PlaySoundEffect_Click()
        If txt_Username.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Username !", "ผิดพลาด")
            txt_Username.Focus()
            Exit Sub
        ElseIf txt_password.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Password !", "ผิดพลาด")
            txt_password.Focus()
            Exit Sub
        ElseIf txt_first_name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล FirstName !", "ผิดพลาด")
            txt_first_name.Focus()
            Exit Sub
        ElseIf txt_Last_name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Lastname !", "ผิดพลาด")
            txt_Last_name.Focus()
            Exit Sub
        ElseIf Combo_Brodt_Master_CEO.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อบริหาร !", "ผิดพลาด")
            Combo_Brodt_Master_CEO.Focus()
            Exit Sub
        ElseIf Combo_manage.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อผู้จัดการ !", "ผิดพลาด")
            Combo_manage.Focus()
            Exit Sub
        ElseIf Combo_supervisor.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อหัวหน้างาน !", "ผิดพลาด")
            Combo_supervisor.Focus()
            Exit Sub
        ElseIf Not IsNumeric(txt_password.Text) Then
            msg_error("รหัสผ่าน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
            txt_password.Focus()
            Exit Sub
        End If

        ' While line posting is switched on, both the token and the user id must be filled. While
        ' it is off they are not required, and whatever text the boxes hold is still saved.
        If ToggleSwitch1.IsOn = True Then
            If Txt_Token_Line.Text = "" Or txt_Userid_line.Text = "" Then
                Txt_Token_Line.Focus()
                msg_confirm("กรุณาใส่รหัส Userid และ Token Line !", "แจ้งเตือน")
                Exit Sub
            End If
        End If

        ' The button caption works as the mode flag: this exact caption means a new account, and
        ' any other caption takes the edit branch below.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Single quotes are doubled so that a quote typed in the username stays inside the SQL
            ' literal. cmd_excuteScalar runs whatever is in Sql at that moment, and its result is
            ' used as a row count.
            Sql = "select count (*) from tb_User_Account where Username='" & Replace(txt_Username.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_error("Username นี้มีอยู่แล้ว คุณไม่สามารถเพิ่ม Username ซ้ำกันได้ !", "ผิดพลาด")
                txt_Username.Select()
                Exit Sub
            End If

            ' One employee record may back only one account. If no employee was picked, the query
            ' looks for EM_ID = '' and is rejected whenever another account already has an empty
            ' EM_ID.
            Sql = "select count (*) from tb_User_Account where EM_ID='" & Replace(lbl_em_id.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_error("EM_ID (ชื่อในใบสมัคร) นี้มีอยู่แล้ว คุณไม่สามารถเพิ่มซ้ำกันได้ !", "ผิดพลาด")
                txt_Emproyee_Name.Select()
                Exit Sub
            End If

            ' The confirmation comes after both duplicate checks, so the user is asked only when
            ' the insert can go ahead.
            If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            insert_failed = False
            Insert_into_tb_User_Account()
            ' Only an exception sets the flag. The zero-rows path inside the insert returns
            ' without setting it, so in that case execution continues to Me.Close.
            If insert_failed Then Exit Sub

        Else ' แก้ไขข้อมูล
            ' In edit mode the stored EM_ID is looked up by username. Rows(0) needs that username
            ' to exist, and if it does not, the index error is raised here, outside any Try.
            Sql = "SELECT EM_ID FROM tb_User_Account WHERE Username='" & Replace(txt_Username.Text, "'", "''") & "'"
            Dim Dt As DataTable = cmd_excutedatatable()
            Dim Em_id_old As String = Dt.Rows(0)("EM_ID").ToString()

            ' A uniqueness check is needed only when the linked employee changed. If the same
            ' EM_ID were checked, the account's own row would be counted and every edit would be
            ' blocked.
            If Not Em_id_old = lbl_em_id.Text Then '  ถ้าไม่ตรง
                Sql = "select count (*) from tb_User_Account where EM_ID='" & Replace(lbl_em_id.Text, "'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_error("EM_ID (ชื่อในใบสมัคร) นี้มีอยู่แล้ว คุณไม่สามารถเพิ่มซ้ำกันได้ !", "ผิดพลาด")
                    txt_Emproyee_Name.Select()
                    Exit Sub
                End If
            End If

            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Update_Username_Account()
        End If

        ' Reached after a successful insert, after a zero-row insert and after any update attempt.
        ' On the success paths, Claer_Textbox has already emptied the fields.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Inserts the account row with parameters, then reads back the generated user_id by username
    ''' and saves the permission grid under it. Any exception along the way sets insert_failed and
    ''' shows the message, so the caller keeps the form open.
    ''' </summary>
    Private Sub Insert_into_tb_User_Account()
        Try
            connect()
            Sql = "insert into tb_User_Account(
            EM_ID,
            Date_Uac,
            Username,
            Password,
            Shop_ID,
            FirstName,
            LastName,
            Remark,
            Division,
            Classified,
            Supervisor_name,
            Line_Post_ON_OFF,
            Line_Token,
            Line_Userid,
            admin,
            manage
        ) Values (
            @EM_ID,
            @Date_Uac,
            @Username,
            @Password,
            @Shop_ID,
            @FirstName,
            @LastName,
            @Remark,
            @Division,
            @Classified,
            @Supervisor_name,
            @Line_Post_ON_OFF,
            @Line_Token,
            @Line_Userid,
            @admin,
            @manage
            )"

            ' An empty Swicht_ConnectionString_Control setting selects cn, and any other value
            ' selects cn2. Every command in this form repeats this choice, so all of them use the
            ' same connection.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New Data.SqlClient.SqlCommand(Sql, cn)
            Else
                cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EM_ID", lbl_em_id.Text)
            ' The date is stored as text in day/month/year order with no zero padding: day 5 of
            ' month 3 becomes "5/3/" followed by the year.
            cmd.Parameters.AddWithValue("@Date_Uac", CStr(System.DateTime.Now.Day) & "/" & CStr(System.DateTime.Now.Month) & "/" & CStr(System.DateTime.Now.Year))
            cmd.Parameters.AddWithValue("@Username", txt_Username.Text)
            cmd.Parameters.AddWithValue("@Password", txt_password.Text)
            cmd.Parameters.AddWithValue("@Shop_ID", Show_ShopID)
            cmd.Parameters.AddWithValue("@FirstName", txt_first_name.Text)
            cmd.Parameters.AddWithValue("@LastName", txt_Last_name.Text)
            cmd.Parameters.AddWithValue("@Remark", txt_Remark.Text)
            cmd.Parameters.AddWithValue("@Division", Combo_category_division.Text)
            cmd.Parameters.AddWithValue("@Classified", Combo_Classified.Text)
            cmd.Parameters.AddWithValue("@Supervisor_name", Combo_supervisor.Text)
            ' The switch is stored as the text "1" or "0", the same encoding that
            ' Update_Username_Account writes.
            If ToggleSwitch1.IsOn = True Then
                cmd.Parameters.AddWithValue("@Line_Post_ON_OFF", "1")
            Else
                cmd.Parameters.AddWithValue("@Line_Post_ON_OFF", "0")
            End If
            cmd.Parameters.AddWithValue("@Line_Token", Txt_Token_Line.Text)
            cmd.Parameters.AddWithValue("@Line_Userid", txt_Userid_line.Text)
            cmd.Parameters.AddWithValue("@admin", Combo_Brodt_Master_CEO.Text)
            cmd.Parameters.AddWithValue("@manage", Combo_manage.Text)

            ' Zero affected rows shows an error and returns without setting insert_failed, and
            ' nothing further (user_id lookup, permissions) runs for this attempt.
            If cmd.ExecuteNonQuery() = 0 Then
                msg_error("เพิ่มข้อมูลผู้ใช้งาน ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            End If

            ' นำ user_id ไปบันทึกการตั้งค่า ข้อมูลผู้ใช้งาน
            Sql = String.Format("SELECT user_id FROM tb_User_Account WHERE Username= '" & CleanTextinput(txt_Username.Text) & "'")
            ' Rows(0) needs the lookup to find the row that was just inserted. If the lookup
            ' returns no rows, the exception goes to the Catch below, and insert_failed is set
            ' even though the account row already exists.
            Dim Dt2 As DataTable = cmd_excutedatatable()
            ' Putting user_id on the label is what marks the account as saved. The permission,
            ' project and contact save buttons refuse to run while this label is empty.
            lbl_user_id.Text = Dt2.Rows(0)("user_id").ToString()

            ' ถ้าใส่รหัส User Id Pass
            If Not String.IsNullOrEmpty(lbl_user_id.Text) Then
                ' save_permission reads lbl_user_id for every row it writes, so it has to run
                ' after the label is filled.
                save_permission()
            End If


            ' Refreshes the list on the default instance of frm_user_list so that the new account
            ' appears there.
            frm_user_list.Search_UserAccount()
            msg_ok("เพิ่มข้อมูลและกำหนดสิทธิ์ผู้ใช้งาน สำเร็จ", "สำเร็จ")
            ' This also empties lbl_user_id and every grid, so the settings buttons are blocked
            ' again until another account is saved.
            Claer_Textbox()
        Catch ex As Exception
            insert_failed = True
            msg_confirm("การบันทึกผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Updates the account row selected by lbl_user_id. Username is not in the SET list, so the
    ''' login name is not changed here. When a row changes, it passes a changed full name on to the
    ''' plan, vacation and target tables. No Try surrounds this method, so a database exception
    ''' reaches the save handler.
    ''' </summary>
    Private Sub Update_Username_Account()

        connect()
        Sql = "update tb_User_Account set 
            EM_ID=@EM_ID,
            Password=@Password, 
            Shop_ID=@Shop_ID, 
            Firstname=@FirstName, 
            Lastname=@LastName,
            remark=@Remark,
            Division=@Division,
            Classified=@Classified,
            Supervisor_name=@Supervisor_name,
            Line_Post_ON_OFF=@Line_Post_ON_OFF,
            Line_Token=@Line_Token,
            Line_Userid=@Line_Userid,
            admin=@admin,
            manage=@manage 
            where user_id=@user_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New Data.SqlClient.SqlCommand(Sql, cn)
        Else
            cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
        End If

        cmd.Parameters.Clear()
        ' The row to update is chosen only by this label value, never by the username shown in the
        ' form.
        cmd.Parameters.AddWithValue("@user_id", lbl_user_id.Text)
        cmd.Parameters.AddWithValue("@EM_ID", lbl_em_id.Text)
        cmd.Parameters.AddWithValue("@Password", txt_password.Text)
        cmd.Parameters.AddWithValue("@Shop_ID", Show_ShopID)
        cmd.Parameters.AddWithValue("@FirstName", txt_first_name.Text)
        cmd.Parameters.AddWithValue("@LastName", txt_Last_name.Text)
        cmd.Parameters.AddWithValue("@Remark", txt_Remark.Text)
        cmd.Parameters.AddWithValue("@Division", Combo_category_division.Text)
        cmd.Parameters.AddWithValue("@Classified", Combo_Classified.Text)
        cmd.Parameters.AddWithValue("@Supervisor_name", Combo_supervisor.Text)
        If ToggleSwitch1.IsOn = True Then
            cmd.Parameters.AddWithValue("@Line_Post_ON_OFF", "1")
        Else
            cmd.Parameters.AddWithValue("@Line_Post_ON_OFF", "0")
        End If
        cmd.Parameters.AddWithValue("@Line_Token", Txt_Token_Line.Text)
        cmd.Parameters.AddWithValue("@Line_Userid", txt_Userid_line.Text)
        cmd.Parameters.AddWithValue("@admin", Combo_Brodt_Master_CEO.Text)
        cmd.Parameters.AddWithValue("@manage", Combo_manage.Text)


        ' Zero affected rows means no account matched the user_id, and in that case the
        ' name-propagation steps are skipped.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_error("แก้ไข ข้อมูลผู้ใช้งาน ไม่สำเร็จ !", "ผิดพลาด")
        Else

            ' Both helpers compare the old-name labels with the current name boxes, so they must
            ' run before Claer_Textbox empties those boxes.
            Update_TB_Vacation_Work_Plan()
            Update_TB_taget_week()

            frm_user_list.Search_UserAccount()
            msg_ok("แก้ไขข้อมูลผู้ใช้งาน สำเร็จ", "สำเร็จ")
            Claer_Textbox()
        End If

    End Sub

    ''' <summary>
    ''' Lets the permission grid be saved on its own for an account that already exists. An empty
    ''' lbl_user_id means the account row has not been saved yet.
    ''' </summary>
    Private Sub Btn_save_permission_Click(sender As Object, e As EventArgs) Handles Btn_save_permission.Click
        If String.IsNullOrEmpty(lbl_user_id.Text) Then
            msg_confirm("ยังไม่พร้องการตั้งค่า กรุณาบันทึกยูเชอร์ผู้ใช้งานก่อน !", "แจ้งเตือน")
            Exit Sub
        Else
            If confirm("คุณต้องการบันทึกสิทธิ์การใชงาน ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            save_permission()
        End If

    End Sub

    ''' <summary>
    ''' For each grid row that has a permission code, deletes the user's access row for that code
    ''' and inserts it again only if the checkbox is ticked, so unticked codes end up with no row.
    ''' If an insert affects zero rows, the method returns at once: earlier rows stay changed, and
    ''' the reload and the message are skipped.
    ''' </summary>
    Private Sub save_permission()
        ' Counts the inserted grants. A count of zero after the loop means every listed code was
        ' removed, and that selects the second message.
        Dim count_save As Integer = 0

        With DataGridView_permission
            For v As Integer = 0 To .Rows.Count - 1
                Dim user_id As String = lbl_user_id.Text
                Dim permiss_code As String = CStr(.Rows(v).Cells(1).Value)

                ' Category header rows carry no code in column 1 (Get_data_permission leaves it
                ' empty), so they are skipped here.
                If String.IsNullOrEmpty(permiss_code) Then Continue For

                ' Deleting before inserting keeps at most one access row per user and code,
                ' however many times the grid is saved.
                Sql = "delete from tb_User_Permission_access where user_id = '" & Replace(user_id, "'", "''") & "' AND permiss_code='" & Replace(permiss_code, "'", "''") & "'"
                cmd_excuteNonquery()

                '  ถ้า colum checked เป็น true
                If .Rows(v).Cells(3).Value = True Then
                    connect()

                    Sql = "insert into tb_User_Permission_access (user_id,permiss_code,permiss_value) values(@user_id,@permiss_code,@permiss_value)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New Data.SqlClient.SqlCommand(Sql, cn)
                    Else
                        cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
                    End If

                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@user_id", user_id)
                    cmd.Parameters.AddWithValue("@permiss_code", permiss_code)
                    ' permiss_value is always written as 1. A removed permission is represented by
                    ' the missing row, not by a 0.
                    cmd.Parameters.AddWithValue("@permiss_value", 1)

                    If cmd.ExecuteNonQuery() = 0 Then
                        count_save = 0
                        Exit Sub
                    End If
                    count_save += 1

                End If

            Next


            ' Reloads permissions using the shop id and username shown on frm_Main's labels, not
            ' the account being edited in this form.
            LoadUserPermissions(frm_Main.Lbl_ShopID.Text, frm_Main.Lbl_Username.Text)

            If count_save > 0 Then
                msg_ok("บันทึกการตั้งค่าสิทธิ์การใช้งานสำเร็จ", "สำเร็จ")
            Else
                msg_ok("ยกเลิกสิทธิ์การใช้งานสำเร็จ", "สำเร็จ")
            End If
        End With

        ' Rebuilds the grid from the database so that it shows what was actually stored.
        Get_data_permission()

    End Sub


    ''' <summary>
    ''' Other tables store names as plain "first last" text, so renaming an account means rewriting
    ''' the matching strings. Old labels "A" and "B" with new boxes "A" and "C" compare "A B" with
    ''' "A C", and every row holding "A B" becomes "A C". If the name is unchanged, nothing runs.
    ''' </summary>
    Private Sub Update_TB_Vacation_Work_Plan()
        Dim First_name_old As String = Lbl_Firt_name_old.Text & " " & Lbl_Last_name_old.Text
        Dim New_name As String = txt_first_name.Text & " " & txt_Last_name.Text

        ' กรณ๊แก้ไข ชื่อ จริง ให้แก้ไขทุกไฟล์ที่เกี่ยวกับชื่อ เพราะใช้ระบบลอกกิ้น ไม่ได้เชื่อมกัน ของเก่าจะไม่เปลี่ยน

        ' แก้ตาราง Work Plan วางแผนการทำงาน ในคอลั่มย์ W_em_name ชื่อผู้สร้าง วางแผน
        If Not First_name_old = New_name Then
            ' แก้ ตาราง TB_Work_Plan >> W_em_name (ชื่อผู่ใช้ที่ส่งวางแผน)
            Try
                connect()
                ' Every row whose W_em_name equals the old full name is rewritten, whichever user
                ' that row was created for.
                Sql = "update TB_Work_Plan set W_em_name=@W_em_name where W_em_name=@old_name"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New Data.SqlClient.SqlCommand(Sql, cn)
                Else
                    cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("W_em_name", New_name)
                cmd.Parameters.AddWithValue("old_name", First_name_old)
                ' A result of zero matched rows is accepted silently, because a user may simply
                ' have no plan entries.
                If cmd.ExecuteNonQuery = 0 Then
                End If
            Catch ex As Exception
                msg_confirm("ผิกพลาด Update TB_Work_Plan !", "แจ้งเตือน")
                ' Returning here skips the vacation update, so the plan and vacation tables can
                ' end up holding different names.
                Exit Sub
            End Try


            ' แก้  ตาราง TB_Work_Vacation >> V_em_name (ชื่อผู้ใช้งาน)
            Try
                connect()
                ' The same rename applied to vacation entries, matched on V_em_name.
                Sql = "update TB_Work_Vacation set V_em_name=@V_em_name where V_em_name=@old_name"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New Data.SqlClient.SqlCommand(Sql, cn)
                Else
                    cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("V_em_name", New_name)
                cmd.Parameters.AddWithValue("old_name", First_name_old)
                If cmd.ExecuteNonQuery = 0 Then
                End If
            Catch ex As Exception
                msg_confirm("ผิกพลาด Update TB_Work_Vacation !", "แจ้งเตือน")
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The same rename rule applied to the weekly target table. The caller runs it after
    ''' Update_TB_Vacation_Work_Plan whether or not that method exited early.
    ''' </summary>
    Private Sub Update_TB_taget_week()
        Dim First_name_old As String = Lbl_Firt_name_old.Text & " " & Lbl_Last_name_old.Text
        Dim New_name As String = txt_first_name.Text & " " & txt_Last_name.Text

        ' กรณ๊แก้ไข ชื่อ จริง ให้แก้ไขทุกไฟล์ที่เกี่ยวกับชื่อ เพราะใช้ระบบลอกกิ้น ไม่ได้เชื่อมกัน ของเก่าจะไม่เปลี่ยน

        ' แก้ตาราง ตาราง TB_taget_week
        If Not First_name_old = New_name Then
            ' แก้ ตาราง TB_taget_week >> W_em_name (ชื่อผู่ใช้ที่ส่งวางแผน)
            Try
                connect()
                ' Matches on the old full name string exactly as Update_TB_Vacation_Work_Plan
                ' does.
                Sql = "update TB_taget_week set W_em_name=@W_em_name where W_em_name=@old_name"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New Data.SqlClient.SqlCommand(Sql, cn)
                Else
                    cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("W_em_name", New_name)
                cmd.Parameters.AddWithValue("old_name", First_name_old)
                If cmd.ExecuteNonQuery = 0 Then
                End If
            Catch ex As Exception
                msg_confirm("ผิกพลาด Update TB_taget_week !", "แจ้งเตือน")
                Exit Sub
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Choosing a division presets the permission checkboxes, but only for a new account, or for an
    ''' existing account with no stored permissions. An account whose permissions are already saved
    ''' keeps its ticks when the division changes.
    ''' </summary>
    Private Sub Combo_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category_division.SelectedIndexChanged
        Dim count_permiss As Integer = 0
        Sql = "select * from tb_User_Permission_access where user_id='" & Replace(lbl_user_id.Text, "'", "''") & "'"
        Dim dt_permiss As DataTable = cmd_excuteTeDataTable()

        If dt_permiss.Rows.Count > 0 Then count_permiss = dt_permiss.Rows.Count

        ' ถ้าเป็นการ เพิ่มใหม่ หรือ แก้ไข แต่ยังไม่ตั้งค่าสิทธิ์
        If btn_Save.Text = "บันทึกข้อมูล" OrElse count_permiss = 0 Then
            Dim Damm As String = Combo_category_division.Text
            ' This one division value ticks every permission. Any other division ticks only the
            ' black-named rows.
            If Damm = "กรรมการบริหาร" Then
                check_datagridview("checkAll")
            Else
                check_datagridview("checkBlack")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ticks only the rows whose name cell is black and unticks all others.
    ''' </summary>
    Private Sub btn_check_normal_Click(sender As Object, e As EventArgs) Handles btn_check_colorBlack.Click
        check_datagridview("checkBlack")
    End Sub

    ''' <summary>
    ''' Ticks only the rows whose name cell is red (priority 1 when loaded) and unticks all others.
    ''' </summary>
    Private Sub btn_check_colorRed_Click(sender As Object, e As EventArgs) Handles btn_check_colorRed.Click
        check_datagridview("checkRed")
    End Sub

    Private Sub btn_check_All_Click_1(sender As Object, e As EventArgs) Handles btn_check_All.Click
        check_datagridview("checkAll")
    End Sub

    ''' <summary>
    ''' Unticks every permission row, then ticks rows by the colour that Get_data_permission gave
    ''' the name cell. "checkBlack" ticks black names, "checkRed" ticks red names and "checkAll"
    ''' ticks every row, while any other value leaves all rows unticked. Header rows are skipped
    ''' because their code is empty.
    ''' </summary>
    Private Sub check_datagridview(checkType As String)
        With DataGridView_permission
            For i As Integer = 0 To .Rows.Count - 1
                Dim permiss_code As String = ""
                If .Rows(i).Cells(1).Value IsNot Nothing Then
                    permiss_code = .Rows(i).Cells(1).Value.ToString()
                End If
                If String.IsNullOrEmpty(permiss_code) Then Continue For

                Dim checkIndex As Integer = 3
                ' Clearing first makes each call replace the current selection instead of adding
                ' to it.
                .Rows(i).Cells(checkIndex).Value = False
                Dim DiscriptionColor As System.Drawing.Color = .Rows(i).Cells(2).Style.ForeColor


                If checkType = "checkBlack" AndAlso DiscriptionColor = Color.Black Then .Rows(i).Cells(checkIndex).Value = True
                If checkType = "checkRed" AndAlso DiscriptionColor = Color.Red Then .Rows(i).Cells(checkIndex).Value = True
                If checkType = "checkAll" Then .Rows(i).Cells(checkIndex).Value = True
            Next
        End With
    End Sub


    ''' <summary>
    ''' Reacts only while the combo has focus, so values set in code do not overwrite the
    ''' supervisor. The two listed roles make the user their own supervisor: first name "A" and last
    ''' name "B" give "A B". Any other role blanks the supervisor.
    ''' </summary>
    Private Sub Combo_Classified_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Classified.SelectedIndexChanged
        If Combo_Classified.Focused Then
            If Combo_Classified.Text = "หัวหน้าควบคุมงาน" Or Combo_Classified.Text = "admin" Then
                Combo_supervisor.Text = txt_first_name.Text & " " & txt_Last_name.Text
            Else
                Combo_supervisor.Text = ""
            End If
        End If
    End Sub


    Private Sub ToggleSwitch1_EditValueChanged(sender As Object, e As EventArgs) Handles ToggleSwitch1.EditValueChanged
        Color_Swit_ON_OFF()
    End Sub

    ''' <summary>
    ''' Disables the token and user id boxes while posting is off. This matches the save check,
    ''' which requires those boxes only when posting is on.
    ''' </summary>
    Private Sub Color_Swit_ON_OFF()
        If ToggleSwitch1.IsOn = True Then
            ToggleSwitch1.ForeColor = Color.Green
            Txt_Token_Line.Enabled = True
            txt_Userid_line.Enabled = True
        ElseIf ToggleSwitch1.IsOn = False Then
            ToggleSwitch1.ForeColor = Color.Red
            Txt_Token_Line.Enabled = False
            txt_Userid_line.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the developer registration page through the shell, which normally means the default
    ''' browser.
    ''' </summary>
    Private Sub Lbl_Register_Line_Click(sender As Object, e As EventArgs) Handles Lbl_Register_Line.Click
        System.Diagnostics.Process.Start("https://developers.line.biz/en/")
    End Sub

    ''' <summary>
    ''' Replaces this username's project links with the ticked rows: existing links are deleted
    ''' first, then one row is inserted per ticked project. Because the delete comes before the
    ''' loop, an insert that affects zero rows returns with the old links already gone and no
    ''' message shown.
    ''' </summary>
    Private Sub Btn_ad_name_project_Click(sender As Object, e As EventArgs) Handles Btn_ad_name_project.Click
        If String.IsNullOrEmpty(lbl_user_id.Text) Then
            msg_confirm("กรุณาบันทึกข้อมูลยู่เชอร์ก่อนการตั้งค่า !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการบันทึกการตั้งค่า  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' The count is taken first so that the delete runs only when links exist.
        Sql = "select count (*) from tb_User_Project where Username='" & Replace(txt_Username.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete from tb_User_Project where Username = '" & Replace(txt_Username.Text, "'", "''") & "'"
            cmd_excuteNonquery()
        End If


        connect()
        Dim count_save As Integer = 0
        With DataGridView1_project
            For v As Integer = 0 To .Rows.Count - 1
                ' In this grid cell 3 holds the checkbox and cell 1 the project id, as filled by
                ' Get_datagridview_project.
                If .Rows(v).Cells(3).Value = True Then
                    Dim PJ_ID As String = CStr(.Rows(v).Cells(1).Value)

                    Sql = "insert into tb_User_Project (Username,PJ_ID) values(@Username,@PJ_ID)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New Data.SqlClient.SqlCommand(Sql, cn)
                    Else
                        cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
                    End If

                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("Username", txt_Username.Text)
                    cmd.Parameters.AddWithValue("PJ_ID", PJ_ID)
                    If cmd.ExecuteNonQuery() = 0 Then
                        count_save = 0
                        Exit Sub
                    End If
                    count_save += 1
                End If

            Next

            ' The message is shown even when nothing was ticked, in which case the user is left
            ' with no project links.
            msg_ok("บันทึกการตั้งค่าสำเร็จ", "สำเร็จ")
            Get_datagridview_project()
            Exit Sub
        End With


    End Sub

    ''' <summary>
    ''' Same replace-all pattern as the project links, keyed on ct_username. In this grid the
    ''' checkbox is column 2 and the group name is column 1.
    ''' </summary>
    Private Sub btn_save_ad_group_contac_Click(sender As Object, e As EventArgs) Handles btn_save_ad_group_contac.Click
        If String.IsNullOrEmpty(lbl_user_id.Text) Then
            msg_confirm("กรุณาบันทึกข้อมูลยู่เชอร์ก่อนการตั้งค่า !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการบันทึกการมองเห็นข้อมูลการติดต่อ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' ลบออกก่อน ( ไม่งั้น ไอดีจะซ้ำกับออก )
        Dim count_save As Integer = 0
        ' Deleting first keeps a group from being stored twice for the same username when the grid
        ' is saved again.
        Sql = "select count (*) from TB_contac_group_user where ct_username='" & Replace(txt_Username.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete from TB_contac_group_user where ct_username = '" & Replace(txt_Username.Text, "'", "''") & "'"
            cmd_excuteNonquery()
        End If


        connect()
        With DataGridView2_contac
            For v As Integer = 0 To .Rows.Count - 1
                If .Rows(v).Cells(2).Value = True Then
                    Dim ct_group As String = CStr(.Rows(v).Cells(1).Value)

                    Sql = "insert into TB_contac_group_user (ct_group,ct_username) values(@ct_group,@ct_username)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New Data.SqlClient.SqlCommand(Sql, cn)
                    Else
                        cmd = New Data.SqlClient.SqlCommand(Sql, cn2)
                    End If

                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("ct_group", ct_group)
                    cmd.Parameters.AddWithValue("ct_username", txt_Username.Text)
                    If cmd.ExecuteNonQuery() = 0 Then
                        count_save = 0
                        Exit Sub
                    End If
                    count_save += 1
                End If

            Next
        End With

        ' Reloading the grid afterwards shows what the table now holds.
        msg_ok("บันทึกการตั้งค่าสำเร็จ", "สำเร็จ")
        Get_datagridview_contac()

    End Sub

End Class
