''' <summary>
''' Saves a division label name under the id shown in Lbl_id, first counting rows with that id to
''' choose between an update and an insert. Each branch asks the user to confirm, then builds its
''' command on Cn or on Cn2 according to the connection-string switch setting, and binds the id and
''' name as parameters. If no row is affected, it shows a warning and the form stays open; on
''' success it refreshes frm_Organization and closes itself.
''' </summary>
Public Class frm_Organiz_Lbl_divisio_name
    Private Sub frm_Organiz_Lbl_divisio_name_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        ' A blank name is stored as "-" so Lbl_Name is never saved empty; text that is only spaces
        ' passes through unchanged.
        If Txt_Name.Text = "" Then
            Txt_Name.Text = "-"
        End If


        ' The existence check is built as literal SQL text, so each single quote in the id is
        ' doubled to keep the literal intact, e.g. O'Neil becomes O''Neil.
        Sql = "select count (*) from TB_Em_Organiz_Division where Lbl_id='" & Lbl_id.Text.Replace("'", "''") & "'"
        ' A count above zero means a row with this id already exists, so the name is updated; zero
        ' leads to the insert branch.
        If cmd_excuteScalar() > 0 Then
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            connect()
            Cursor.Current = Cursors.WaitCursor

            Sql = "Update TB_Em_Organiz_Division set Lbl_Name=@Lbl_Name Where Lbl_id=@Lbl_id"

            ' An empty setting means Cn is used and any other value means Cn2; the insert branch
            ' makes the same choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Lbl_id", Lbl_id.Text)
            cmd.Parameters.AddWithValue("Lbl_Name", Txt_Name.Text)

            ' If zero rows are affected, for example because the row was removed after the count,
            ' only the warning is shown and the parent is not refreshed.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("อัพเดทชื่อ ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            msg_ok("อัพเดทชื่อตำแหน่งสำเร็จ", "สำเร็จ")
            ' The parent form reloads its data before this form closes, so the saved name appears
            ' there.
            frm_Organization.Get_data()
            Me.Close()

        Else

            If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            connect()
            Cursor.Current = Cursors.WaitCursor

            Sql = "insert into TB_Em_Organiz_Division (Lbl_id, Lbl_Name) Values (@Lbl_id,@Lbl_Name)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Lbl_id", Lbl_id.Text)
            cmd.Parameters.AddWithValue("Lbl_Name", Txt_Name.Text)

            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("บันทึกชื่อ ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            msg_ok("บันทึกชื่อตำแหน่งสำเร็จ", "สำเร็จ")
            frm_Organization.Get_data()
            Me.Close()

        End If
    End Sub
End Class
