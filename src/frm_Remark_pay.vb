' Saves a payment remark on the tb_Jumnum_Sub row matching a bill and level ID after the user
' confirms, stamping the time with the server's getdate(), then refreshes the bill list and closes
' the form on success.
Imports System.Data.SqlClient
Public Class frm_Remark_pay
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        Cursor.Current = Cursors.WaitCursor
        connect()
        Try
            sql = "Update tb_Jumnum_Sub Set Remark_pay=@Remark_pay, DateTime_at=getdate() Where Bil_ID=@Bil_ID AND Level_ID=@Level_ID"

            ' An empty setting sends the update through cn; any other value uses cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(sql, cn)
            Else
                cmd = New SqlCommand(sql, cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Bil_ID", txt_bil_id.Text)
            cmd.Parameters.AddWithValue("Level_ID", txt_level_id.Text)
            cmd.Parameters.AddWithValue("Remark_pay", Txt_Remark_pay.Text)
            ' Zero affected rows means no row matched both IDs, so an error is shown and the form
            ' stays open.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("บันทึกข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Else
                Jumnum_List_Bil.Searcth_Listview(True)
                msg_ok("บันทึกข้อมูล สำเร็จ ", "สำเร็จ")

                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception is shown with its message instead of being rethrown.
            msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
