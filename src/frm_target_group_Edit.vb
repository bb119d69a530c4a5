''' <summary>
''' Renames a target group in three tables after checking the new name. The save handler requires at
''' least four characters and rejects a name already in TB_target_Group. It then asks for
''' confirmation and rewrites Group_name from the old value to the new one, in TB_taget_permiss and
''' TB_taget_week when they hold rows for the old name, and lastly in TB_target_Group. Every query
''' goes through the shared Sql and cmd variables, on Cn when the Swicht_ConnectionString_Control
''' setting is empty and on Cn2 otherwise.
''' </summary>
Public Class frm_target_group_Edit
    Private Sub frm_target_group_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' Counts rows in the given table whose Group_name equals Name; the table name is joined into
    ''' the SQL text while the name is bound as a parameter. The save handler uses it both to find a
    ''' duplicate name and to decide whether a table needs updating.
    ''' </summary>
    Private Function Count_Group_Name(ByVal Table_name As String, ByVal Name As String) As Integer
        connect()
        Sql = "select count (*) from " + Table_name + " where Group_name=@Group_name"
        If (My.Settings.Swicht_ConnectionString_Control = "") Then
            cmd = New Data.SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New Data.SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@Group_name", Name)
        Return CInt(cmd.ExecuteScalar())
    End Function

    Private Sub Btn_Save_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Save_Edit.Click
        Dim Group_name_Old As String
        Dim Group_name As String
        ' The length is checked on the raw text, so spaces count toward the four
        ' characters.
        If (txt_group_New.Text.Length < 4) Then
            msg_confirm("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If
        Group_name_Old = txt_group_Old.Text
        Group_name = txt_group_New.Text
        ' Because TB_target_Group is checked, saving a name unchanged from the old one also counts
        ' 1 and is rejected.
        If (Count_Group_Name("TB_target_Group", Group_name) > 0) Then
            msg_confirm("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If
        If (confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No) Then
            Exit Sub
        End If

        ' Skipping the update when no rows hold the old name means a zero ExecuteNonQuery result
        ' below only occurs after rows were found.
        If (Count_Group_Name("TB_taget_permiss", Group_name_Old) > 0) Then
            connect()
            Sql = "update TB_taget_permiss set Group_name=@Group_name where Group_name=@Group_name_Old"
            If (My.Settings.Swicht_ConnectionString_Control = "") Then
                cmd = New Data.SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New Data.SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Group_name_Old", Group_name_Old)
            cmd.Parameters.AddWithValue("@Group_name", Group_name)
            ' A zero result here only warns; the remaining tables are still updated.
            If (cmd.ExecuteNonQuery() = 0) Then
                msg_confirm("แก้ไข TB_taget_permiss ไม่สำเร็จ", "แจ้งเตือน")
            End If
        End If

        If (Count_Group_Name("TB_taget_week", Group_name_Old) > 0) Then
            connect()
            Sql = "update TB_taget_week set Group_name=@Group_name where Group_name=@Group_name_Old"
            If (My.Settings.Swicht_ConnectionString_Control = "") Then
                cmd = New Data.SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New Data.SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Group_name_Old", Group_name_Old)
            cmd.Parameters.AddWithValue("@Group_name", Group_name)
            If (cmd.ExecuteNonQuery() = 0) Then
                msg_confirm("แก้ไข TB_taget_week ไม่สำเร็จ", "แจ้งเตือน")
            End If
        End If


        ' On this last table a zero row count stops the handler, so the grid is not refreshed and
        ' the form stays open.
        connect()
        Sql = "update TB_target_Group set Group_name=@Group_name where Group_name=@Group_name_Old"
        If (My.Settings.Swicht_ConnectionString_Control = "") Then
            cmd = New Data.SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New Data.SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@Group_name_Old", Group_name_Old)
        cmd.Parameters.AddWithValue("@Group_name", Group_name)
        If (cmd.ExecuteNonQuery() = 0) Then
            msg_confirm("แก้ไข TB_target_Group ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If
        txt_group_New.Text = ""
        ' Reloads the grid on the default frm_target_Group instance so it shows the new name
        ' before this form closes.
        frm_target_Group.Get_Data_To_GridView1()
        msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
        Me.Close()

    End Sub
End Class
