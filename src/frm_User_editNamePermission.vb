' Lets a user add a row to tb_User_Permission, or change the category, name and priority flag of
' an existing row identified by the code in lbl_permiss_code. On load, both category combo boxes
' are filled with the distinct existing categories. Each button checks its inputs, asks for
' confirmation, calls connect() and runs a parameterized command on Cn or Cn2, depending on a
' settings switch. After a successful write it refreshes the permission list on frm_user_create
' and closes, and the closing handler clears every input.
Imports System.Data.SqlClient

Public Class frm_User_editNamePermission
    Private Sub frm_User_editNamePermission_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Sql is assigned before each cmd_excuteComboBoxAndListBox call because the helper takes
        ' only the control and reads the shared Sql variable, so both combos get the same sorted
        ' category list.
        Sql = "select Distinct permiss_catgory from tb_User_Permission Order by permiss_catgory ASC"
        cmd_excuteComboBoxAndListBox(Combo_ad_permiss_catgory)

        Sql = "select Distinct permiss_catgory from tb_User_Permission Order by permiss_catgory ASC"
        cmd_excuteComboBoxAndListBox(Combo_New_permiss_catgory)
    End Sub

    ''' <summary>
    ''' Clears every input so values do not carry over if the same form instance is shown again.
    ''' </summary>
    Private Sub frm_User_editNamePermission_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Combo_ad_permiss_catgory.Text = ""
        Txt_ad_permiss_Name.Text = ""
        lbl_permiss_code.Text = ""
        Txt_Old_permiss_catgory.Text = ""
        Txt_Old_permiss_Name.Text = ""
        Combo_New_permiss_catgory.Text = ""
        Txt_New_permiss_Name.Text = ""
    End Sub

    Private Sub btn_ad_Click(sender As Object, e As EventArgs) Handles btn_ad.Click
        ' Checks stop at the first failing field and focus it. A name needs at least five
        ' characters, so "Edit" (4) is rejected and "Admin" (5) passes.
        If Combo_ad_permiss_catgory.Text = "" Then
            msg_confirm("กรุณาระบุหมวดหมู่ !", "แจ้งเตือน")
            Combo_ad_permiss_catgory.Focus()
            Exit Sub

        ElseIf Len(Txt_ad_permiss_Name.Text) < 5 Then
            msg_confirm("กรุณาระบุชื่อเมนู/สิทธิ์ มากกว่า 5 อักษร !", "แจ้งเตือน")
            Txt_ad_permiss_Name.Focus()
            Exit Sub
        End If

        ' Declining the prompt returns before any connection or command is touched.
        If confirm("คุณต้องการเพิ่ม " + Combo_ad_permiss_catgory.Text + " และชื่อสิทธิ์การใช้งาน " + Txt_ad_permiss_Name.Text + vbNewLine + vbNewLine +
                   " คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        connect()
        Sql = "INSERT INTO dbo.tb_User_Permission 
            (
                permiss_catgory, 
                permiss_name, 
                permiss_priority
            )
            VALUES 
            (
                @permiss_catgory, 
                @permiss_name, 
                @permiss_priority
            )
            "

        ' A blank Swicht_ConnectionString_Control setting selects Cn, and any other value selects
        ' Cn2.
        cmd = New SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "",
                             Cn,
                             Cn2))

        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("@permiss_catgory", Combo_ad_permiss_catgory.Text)
        cmd.Parameters.AddWithValue("@permiss_name", Txt_ad_permiss_Name.Text)
        ' The checkbox's Boolean state is stored directly as the priority value.
        cmd.Parameters.AddWithValue("@permiss_priority", CheckBox_priority.Checked)

        ' Zero affected rows shows a failure message and returns without closing, so the user can
        ' retry.
        Dim updatedRows As Integer = cmd.ExecuteNonQuery()
        If updatedRows = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        End If

        ' Refreshes the permission combo on frm_user_create before closing, so it lists the new
        ' entry.
        frm_user_create.Get_combo_permission()

        msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

        Me.Close()
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        If Combo_New_permiss_catgory.Text = "" Then
            msg_confirm("กรุณาระบุหมวดหมู่ !", "แจ้งเตือน")
            Combo_New_permiss_catgory.Focus()
            Exit Sub

        ElseIf Len(Txt_New_permiss_Name.Text) < 5 Then
            msg_confirm("กรุณาระบุชื่อเมนู/สิทธิ์ มากกว่า 5 อักษร !", "แจ้งเตือน")
            Txt_New_permiss_Name.Focus()
            Exit Sub
        End If

        If confirm("คุณต้องการเปลี่ยนแปลงข้อมูลจาก " + Txt_Old_permiss_catgory.Text + " เป็น (" + Combo_New_permiss_catgory.Text + ")" + vbNewLine + vbNewLine +
                    " คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then

            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' Confirms the code exists before updating, so a missing code gets its own message instead
        ' of a zero-row update.
        Sql = "select count (*) from tb_User_Permission where permiss_code=@permiss_code"
        connect()
        cmd = New SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "",
                             Cn,
                             Cn2))
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@permiss_code", lbl_permiss_code.Text)
        ' The scalar count is compared to 0 directly, so the update runs when one or more rows
        ' match.
        If cmd.ExecuteScalar() > 0 Then

            ' connect() is called again before the update command is built on the chosen
            ' connection.
            connect()
            Sql = "Update tb_User_Permission Set 
                permiss_catgory=@permiss_catgory, 
                permiss_name=@permiss_name,
                permiss_priority=@permiss_priority
                where permiss_code=@permiss_code"

            cmd = New SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "",
                                 Cn,
                                 Cn2))

            cmd.Parameters.Clear()
            ' SqlClient binds parameters by name, so their order need not match the SQL text.
            cmd.Parameters.AddWithValue("@permiss_code", lbl_permiss_code.Text)
            cmd.Parameters.AddWithValue("@permiss_catgory", Combo_New_permiss_catgory.Text)
            cmd.Parameters.AddWithValue("@permiss_name", Txt_New_permiss_Name.Text)
            cmd.Parameters.AddWithValue("@permiss_priority", CheckBox_priority_edit.Checked)

            Dim updatedRows As Integer = cmd.ExecuteNonQuery()

            If updatedRows = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

            frm_user_create.Get_combo_permission()

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

            Me.Close()

        Else
            ' Reached when no row has the code, for example when lbl_permiss_code is blank.
            msg_confirm("ไม่พบรหัส Permission Code !", "แจ้งเตือน")
            Exit Sub

        End If

    End Sub
End Class
