''' <summary>
''' Renames the theme whose ID is held in lbl_theme_id: it rejects names shorter than two
''' characters, stops if a row already has the cleaned name, asks the user to confirm, then updates
''' the row and reloads frm_interested_Theme's grid before closing.
''' </summary>
Public Class frm_interested_edit_name
    Private Sub interested_Theme_edit_name_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub Btn_Save_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Save_Edit.Click
        If txt_Name_New.Text.Length < 2 Then
            msg_confirm("กรุณาระบุชื่อธีม !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The cleaned value CL is used for both the duplicate count and the update, so the name
        ' that is stored is the same one that was checked.
        Dim CL As String = CleanTextinput(txt_Name_New.Text)
        connect()
        Sql = "select count (*) from tb_Home_Interested_Tracking_Theme where ThemeName=@ThemeName"
        ' An empty Swicht_ConnectionString_Control setting runs the command on Cn, and any other
        ' value uses Cn2; the update repeats this choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@ThemeName", CL)
        ' A count of one or more stops the save before the confirmation is asked.
        If cmd.ExecuteScalar() > 0 Then
            msg_confirm("ชื่อธีมนี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim p As MsgBoxResult = confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
        If p = MsgBoxResult.No Then
            Exit Sub
        End If
        connect()
        Sql = "update tb_Home_Interested_Tracking_Theme set ThemeName=@ThemeName where ThemeID=@ThemeID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@ThemeID", lbl_theme_id.Text)
        cmd.Parameters.AddWithValue("@ThemeName", CL)
        ' Zero affected rows means no row matched the ThemeID.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไข tb_Home_Interested_Tracking_Theme ไม่สำเร็จ", "แจ้งเตือน")
        Else
            txt_Name_New.Text = ""
            frm_interested_Theme.Get_Data_To_GridView1()
            msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
            Me.Close()
        End If
    End Sub
End Class
