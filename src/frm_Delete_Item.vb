' Deletes the bank-book entry shown on this form once the signed-in user retypes their password
' and confirms, then refreshes the entry form. The shared Sql variable is set before each
' cmd_excute call that runs it.
Imports DevExpress.XtraEditors
Public Class frm_Delete_Item



    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Me.Close()
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' Counts accounts matching the main form's username and the typed password; single quotes
        ' are doubled to stay inside the SQL literals.
        Sql = "select count (*) from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'and password='" & Replace(txt_password_confirm.Text, "'", "''") & "'"
        Dim num As Integer = CInt(cmd_excuteScalar())
        ' No match means a wrong password, so the text is selected for retyping.
        If num <= 0 Then
            msg_error(" password ไม่ถูกต้อง !", "ผิดพลาด")
            txt_password_confirm.Focus()
            txt_password_confirm.SelectAll()
            Exit Sub
        End If

        Dim eee = confirm(" ระบบจะทำการ..ลบข้อมูลตามรายการที่แสดงในหนต่างนี้... " & vbNewLine & "      คุณต้องดำเนินการ ใช่หรือไม่ ?", "ยืนยัน")
        If eee = vbNo Then Exit Sub

        ' Removes every row matching both labels, so duplicate rows go together.
        Sql = "delete from tb_Book_Bank where Bills='" & Replace(Lbl_ID.Text, "'", "''") & "' AND Detail='" & Replace(Lbl_Detail.Text, "'", "''") & "'"

        ' Zero affected rows is treated as failure.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ลบข้อมูล ไม่สำเร็จ !", "ผิดพลาด")

            Exit Sub
        End If
        txt_password_confirm.Text = ""

        ' Resets and reloads the entry form so the deleted row disappears.
        Frm_insert_Mouney.Claer_Textbox()
        Frm_insert_Mouney.genarate_Grp_Prd_ID()
        Frm_insert_Mouney.Search_Data()
        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub

    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress
        ' Enter only moves focus to the delete button; it does not start the delete.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Delete.Focus()
        End If
    End Sub
End Class
