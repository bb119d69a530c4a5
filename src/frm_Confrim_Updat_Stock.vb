' Asks the signed-in user to re-enter their password and checks it against tb_User_Account for the
' username shown on Frm_main's status label. After a confirmation prompt about adjusting stock to
' match received and cut quantities, it disables the update button, shows a success message and
' closes. Load re-enables the button and closing clears the password.
Option Strict Off

Imports DevExpress.XtraEditors

Public Class frm_Confrim_Updat_Stock

    Private Sub Btn_Retrun_Click(sender As Object, e As EventArgs) Handles Btn_Update.Click
        ' Quotes in both values are doubled so they stay inside the SQL literals; Sql is set just
        ' before cmd_excuteScalar is called with no arguments.
        Sql = "select count (*) from tb_User_Account " &
                "where username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'and password='" & txt_password_confirm.Text.Replace("'", "''") & "'"

        Dim x As Integer = cmd_excuteScalar()
        ' A count of zero means no row matched that username and password, so the method stops
        ' here.
        If x <= 0 Then
            msg_error(" password ไม่ถูกต้อง !", "ผิดพลาด")
            Exit Sub
        End If
        If confirm(" ระบบจะทำการ ปรับปรุงจำนวนสินค้า ให้สอดคล้องกับจำนวนรับเข้า - ตัดสต็อก 
      คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        With frm_Chk_PrdQty_Rcv_Sale
            ' Load sets this back to True when the form is shown again.
            Btn_Update.Enabled = False
            msg_ok("ระบบทำการปรับปรุง จำนวนสินค้าสำเร็จ", "สำเร็จ")
            Me.Close()
        End With

    End Sub

    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        Me.Close()
    End Sub

    Private Sub frm_Confrim_Updat_Stock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        txt_password_confirm.Text = "" : End Sub

    Private Sub frm_Confrim_Updat_Stock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Btn_Update.Enabled = True
    End Sub

    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress
        ' Chr(13) is Enter; marking it handled stops the default key handling, and it only moves
        ' focus, so the user still presses the button.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Update.Focus()
        End If
    End Sub


End Class
