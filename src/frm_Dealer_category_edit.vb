''' <summary>
''' Renames a dealer group on every TB_Dealer row that carries it. On load, both combo boxes are
''' filled with the distinct existing group names, and the new-name box is then cleared. Saving
''' checks that both names are given, asks for confirmation, runs a parameterized update, and on
''' success refills the group combos on frm_Dealer_ad and frm_Dealer_List before closing. The shared
''' Sql field is assigned just before each combo fill, so it is set again before every call.
''' </summary>
Public Class frm_Dealer_category_edit


    Private Sub frm_Dealer_category_edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        Sql = "select Distinct DL_Group from TB_Dealer Order by DL_Group ASC"
        cmd_excuteComboBoxAndListBox(Combo_name_Old)
        Sql = "select Distinct DL_Group from TB_Dealer Order by DL_Group ASC"
        cmd_excuteComboBoxAndListBox(Combo_name_New)
        ' The list stays as suggestions, but the user must pick or type a name before saving.
        Combo_name_New.Text = ""
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If String.IsNullOrEmpty(Combo_name_Old.Text) = True Then
            msg_confirm("กรุณาเลือกชื่อสถานะเดิม !", "แจ้งเตือน")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Combo_name_New.Text) = True Then
            msg_confirm("กรุณาระบุชื่อสถานะใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "update TB_Dealer set DL_Group=@DL_Group where DL_Group=@DL_Group_Old"
        ' An empty setting sends the update through Cn; any other value uses Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@DL_Group_Old", Combo_name_Old.Text)
        cmd.Parameters.AddWithValue("@DL_Group", Combo_name_New.Text)

        ' Zero affected rows means no dealer had the old group name, so the form stays open.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If
        Sql = "select Distinct DL_Group from TB_Dealer Order by DL_Group ASC"
        cmd_excuteComboBoxAndListBox(frm_Dealer_ad.Combo_Group_DL)
        With frm_Dealer_List
            Sql = "select Distinct DL_Group from TB_Dealer Order by DL_Group ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Group_DL)
            ' After the distinct groups, the list form gets one extra entry, which is then shown
            ' as its selection.
            .Combo_Group_DL.Items.Add("ทั้งหมด")
            .Combo_Group_DL.Text = "ทั้งหมด"
        End With

        msg_ok("แก้ไขชื่อสถานะสำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub
End Class
