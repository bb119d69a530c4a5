' Uses the same password re-entry check as the stock update dialog, then, after a prompt about
' returning item status to NEW and putting quantities back, calls five frm_New_Sale methods in a
' fixed order. It then re-stripes that form's ListView1, shows a success message and closes.
' Closing clears the password field, and Enter in that field only focuses the return button.
Option Strict Off

Imports DevExpress.XtraEditors

Public Class frm_Confrm_Return_Custock


    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        Me.Close()
    End Sub



    Private Sub Btn_Retrun_Click(sender As Object, e As EventArgs) Handles Btn_Retrun.Click
        ' Single quotes are doubled before concatenation, and the count is read through
        ' cmd_excuteScalar right after Sql is assigned.
        Sql = "select count (*) from tb_User_Account " &
                "where username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'and password='" & txt_password_confirm.Text.Replace("'", "''") & "'"

        Dim x As Integer = cmd_excuteScalar()
        ' Zero matching rows ends the handler before any frm_New_Sale method runs.
        If x <= 0 Then
            msg_error(" password ไม่ถูกต้อง !", "ผิดพลาด")
            Exit Sub
        End If
        If confirm(" ระบบจะทำการ RETURN สถานะรายการสินค้า เป็น NEW และจะคืนจำนวนสินค้าเข้าระบบ 
      คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' All five calls run before the list is repainted.
        With frm_New_Sale
            .RETURN_Cus_Stock_tb_Product()
            .RETURN_Status_TO_NEW()
            .UpdateDATA_Tb_Sale() : .Insert_into_tb_Sale_Detail()
            .Delete_tb_Billoflanding_Detail()

            Try
                ' Even rows become White and odd rows LightYellow. With 5 items, x2 takes 0 and 2,
                ' so rows 0 and 2 are white, rows 1 and 3 are yellow, and row 4 is set white by
                ' the x2 + 2 check. With 0 or 1 items the inner loop does not run.
                For i = 0 To .ListView1.Items.Count - 1
                    .ListView1.Items(i).UseItemStyleForSubItems = True
                    For x2 = 0 To .ListView1.Items.Count - 2 Step 2
                        .ListView1.Items(x2).BackColor = Color.White
                        .ListView1.Items(x2 + 1).BackColor = Color.LightYellow
                        If x2 + 2 < .ListView1.Items.Count Then .ListView1.Items(x2 + 2).BackColor = Color.White
                    Next
                Next
                For i = 0 To .ListView1.Items.Count - 1
                    .ListView1.Items(i).UseItemStyleForSubItems = True
                    For x2 = 0 To .ListView1.Items.Count - 2 Step 2
                        .ListView1.Items(x2).BackColor = Color.White
                        .ListView1.Items(x2 + 1).BackColor = Color.LightYellow
                        If x2 + 2 < .ListView1.Items.Count Then .ListView1.Items(x2 + 2).BackColor = Color.White
                    Next
                Next
            Catch ex As Exception

            End Try

            msg_ok("กระบวนการ RETURN การตัดสต็อก สำเร็จ", "สำเร็จ")
            Me.Close()
        End With
    End Sub

    Private Sub frm_Confrm_Return_Custock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        txt_password_confirm.Text = ""
    End Sub


    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress
        ' Enter is consumed here and only moves focus, so the return still needs a button press.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Retrun.Focus()
        End If
    End Sub


End Class
