''' <summary>
''' Renames a product's ID. It first checks that the new ID is filled in and not already used in
''' TB_Product, then asks the user to confirm. It then rewrites the ID in tbl_PR_item and
''' tbl_home_budget, and finally in TB_Product itself. Each statement is placed in the shared Sql
''' variable before it runs, and quotes are doubled so an ID containing an apostrophe stays inside
''' its SQL literal.
''' </summary>
Public Class frm_Product_Edit_id
    Private Sub frm_Product_Edit_id_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' An empty new ID stops here, before any database access.
        If Me.Txt_New_id.Text = "" Then
            Txt_New_id.Focus() : msg_confirm("กรุณาตั้งหมายเลขใหม่ !", "แจ้งเตือน") : Exit Sub
        End If
        'เช็คโค้ดซ้ำ 
        Sql = "select count (*) from TB_Product where P_ID='" & Me.Txt_New_id.Text.Replace("'", "''") & "'"
        ' A count above zero means the new ID is taken, so the user goes back to the box with the
        ' text selected.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("หมายเลข ไม่ควรไปช้ำกันกัน หมายเลขนี้มีอยู่แล้ว !", "แจ้งเตือน") : Txt_New_id.Focus() : Txt_New_id.SelectAll() : Exit Sub
        End If

        ' Answering No leaves every table untouched, because no update has run yet.
        If confirm("คุณต้องการ เปลี่ยนแปลงหมายเลข จาก " & Me.Txt_Old_id.Text & " เป็นหมายเลข > " & Me.Txt_New_id.Text & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Cursor.Current = Cursors.WaitCursor : connect()
        'ปรับปรุง ในตาราง ใบสั่ง
        Try
            ' Errors here and in the next block are reported and end the save, so the TB_Product update
            ' below runs only when the related tables were updated.
            Sql = "Update tbl_PR_item Set product_id='" & Me.Txt_New_id.Text.Replace("'", "''") & "' where product_id='" & Me.Txt_Old_id.Text.Replace("'", "''") & "'"
            ' The row count is ignored, so an old ID with no order items still goes on.
            If cmd.ExecuteNonQuery > 0 Then
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default : msg_error(ex.Message, "ผิดพลาด") : Exit Sub
        End Try
        'ปรับปรุง ในตาราง ประวัติงบบ้าน
        Try
            Sql = "Update tbl_home_budget Set HS_P_ID='" & Me.Txt_New_id.Text.Replace("'", "''") & "' where HS_P_ID='" & Me.Txt_Old_id.Text.Replace("'", "''") & "'"
            If cmd.ExecuteNonQuery > 0 Then
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default : msg_error(ex.Message, "ผิดพลาด") : Exit Sub
        End Try

        '******************************************************************************************
        'ปรับปรุง จุดหลัก
        Sql = "Update TB_Product Set P_ID='" & Me.Txt_New_id.Text.Replace("'", "''") & "' where P_ID='" & Me.Txt_Old_id.Text.Replace("'", "''") & "'"
        ' This is the only row count that is checked; zero means no product had the old ID.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("แก้ไขข้อมูล TB_Product ไม่สำเร็จ !", "ผิดพลาด") : Exit Sub
        Else
            ' The list grid is reloaded only when that form is open, so it shows the new ID.
            If frm_Product_List.Visible Then frm_Product_List.Get_Data_To_GridView1()
            msg_ok("เปลี่ยนแปลงหมายเลขสำเร็จ  ", "สำเร็จ")
            Me.Close() : Cursor.Current = Cursors.Default
        End If
        '******************************************************************************************

    End Sub
End Class
