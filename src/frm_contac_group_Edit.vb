''' <summary>
''' Renames a contact group. It checks the new name, rejects a name already in TB_contac_group and
''' asks for confirmation. It then rewrites the old name to the new one in the group table, the
''' group-user table and the contact table, in that order, and refreshes the grid on
''' frm_contac_group. Each query is placed in the shared Sql variable before the matching execute
''' helper runs it.
''' </summary>
Public Class frm_contac_group_Edit
    Private Sub frm_contac_group_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
    End Sub

    Private Sub Btn_Save_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Save_Edit.Click
        ' Names shorter than four characters are rejected.
        If txt_group_New.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Single quotes are doubled so the name can sit inside a SQL string literal, so O'Neil
        ' becomes O''Neil.
        Dim ct_groupx As String = Replace(txt_group_New.Text, "'", "''")

        Sql = "select count (*) from TB_contac_group where ct_group = '" & ct_groupx & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Sql = "UPDATE TB_contac_group SET ct_group = '" & ct_groupx & "' WHERE ct_group='" & Replace(txt_group_Old.Text, "'", "''") & "'"

        ' Zero rows here means no group had the old name, so the later tables are left untouched.
        If cmd_excuteNonquery() = 0 Then
            msg_confirm("แก้ไข TB_contac_group ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        Sql = "UPDATE TB_contac_group_user SET ct_group = '" & ct_groupx & "' WHERE ct_group='" & Replace(txt_group_Old.Text, "'", "''") & "'"

        ' Unlike the group table, zero rows are accepted here and in the contact update, so a
        ' group with no users or contacts still renames; only a negative result stops.
        If cmd_excuteNonquery() < 0 Then
            msg_confirm("แก้ไข TB_contac_group_user ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        Sql = "UPDATE TB_contac SET ct_group = '" & ct_groupx & "' WHERE ct_group='" & Replace(txt_group_Old.Text, "'", "''") & "'"

        If cmd_excuteNonquery() < 0 Then
            msg_confirm("แก้ไข TB_contac ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        txt_group_New.Text = ""
        frm_contac_group.Get_Data_To_GridView1()
        msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
    End Sub
End Class
