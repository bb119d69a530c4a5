' Renames a follow-up status on every row of TB_Home_Interested_Detail that carries it. On load,
' both combo boxes are filled from the distinct existing statuses. On save, both names are
' checked, the user confirms, and a parameterized update runs; the status combos on two other
' forms are then reloaded before closing.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class frm_interested_edit_status
    Private Sub frm_interested_edit_status_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_name_Old)
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_name_New)
        ' Cleared so the empty-name check in Btn_Save_Click stops a save until a new name is
        ' given.
        Combo_name_New.Text = ""
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If String.IsNullOrEmpty(Combo_name_Old.Text) Then
            M_cd.msg_confirm("กรุณาเลือกชื่อสถานะเดิม !", "แจ้งเตือน")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Combo_name_New.Text) Then
            M_cd.msg_confirm("กรุณาระบุชื่อสถานะใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If

        If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        ' If the new name already exists, the two statuses merge, since only the matching values
        ' are replaced.
        M_cd.Sql = "update TB_Home_Interested_Detail set Follo_Status=@Follo_Status where Follo_Status=@Follo_Status_Old"
        ' An empty setting selects Cn; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Follo_Status_Old", Combo_name_Old.Text)
        M_cd.cmd.Parameters.AddWithValue("@Follo_Status", Combo_name_New.Text)

        Dim n = M_cd.cmd.ExecuteNonQuery
        ' Zero rows means no record had the old text, so nothing is refreshed and the form stays
        ' open.
        If n = 0 Then
            M_cd.msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If
        'update combx interest
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(frm_interested_Follo.Combo_Status)
        'update combx list interest
        With frm_interested_in_Home_List_ALL
            M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Status)
            ' Added after the reload, so this item sits last in the list before it is selected.
            .Combo_Status.Items.Add("ทั้งหมด")
            .Combo_Status.Text = "ทั้งหมด"
        End With

        M_cd.msg_ok("แก้ไขชื่อสถานะสำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub


End Class
