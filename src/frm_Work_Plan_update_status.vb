''' <summary>
''' Sets the status and success date of one TB_Work_Plan row, chosen by the id in lbl_Rows_id, after
''' the user confirms. The date defaults to today and is locked unless the user's division is one of
''' two listed ones. A successful update refreshes frm_Work_Plan_List's grid and closes the form.
''' </summary>
Public Class frm_Work_Plan_update_status
    Private Sub frm_Work_Plan_update_status_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DateTimePicker4.Value = Today
        DateTimePicker4.Enabled = False
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            DateTimePicker4.Enabled = True

        End If

    End Sub

    Private Sub Btn_save_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        Dim a = M_cd.confirm("คุณต้องการอัพเดทสถานะเป็น ( " & ComboBox_Status.Text & " ) คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน")
        If a = vbNo Then Exit Sub
        connect()
        Try
            Sql = "Update TB_Work_Plan Set W_success_date=@W_success_date,W_Status=@W_Status Where Rows_id=@Rows_id"
            ' An empty switch setting sends the update through Cn, any other value through Cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("W_success_date", SqlDbType.DateTime).Value = DateTimePicker4.Value
            cmd.Parameters.AddWithValue("W_Status", ComboBox_Status.Text)
            cmd.Parameters.AddWithValue("Rows_id", lbl_Rows_id.Text)
            ' Zero affected rows means no row has that Rows_id; the form stays open.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' The list grid is reloaded before closing so it shows the new status.
            frm_Work_Plan_List.Get_dt_Datagridview()
            msg_ok("อัพเดทข้อมูล สำเร็จ", "สำเร็จ")
            Me.Close()
        Catch ex As Exception
            ' On any failure the error text is shown and the form stays open for another try.
            msg_confirm("การอัพเดทผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
