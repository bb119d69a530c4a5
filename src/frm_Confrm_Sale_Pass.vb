' Gates a full sale confirmation behind a credential check. Enter moves focus from the username
' box to the password box, and then to the OK button. OK counts matching tb_User_Account rows
' whose Chk_5 is '1'. On a match and a Yes answer, the form closes and calls
' frm_New_Sale.Confirm_sale_full with the Bill_Heath_Recipe setting. A miss adds one to a failure
' count kept as lbl_count_wrong's text.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.LookUpEdit
Public Class frm_Confrm_Sale_Pass

    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        Me.Close()

    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' Single quotes are doubled so typed quotes stay inside the SQL string literals.
        M_cn.Sql = "select count (*) from tb_User_Account where username='" & Replace(Txt_Username.Text, "'", "''") & "'and password='" & Replace(txt_password_confirm.Text, "'", "''") & "' AND Chk_5='1'"
        Dim Cnt_U_P As Integer = M_cn.cmd_excuteScalar
        If Cnt_U_P <= 0 Then
            Txt_Username.Focus()
            Txt_Username.SelectAll()
            M_cn.msg_error(" User...password ไม่ถูกต้อง !", "ผิดพลาด")

            ' The label text is the counter: at 3, the next miss makes C 4, shows the limit
            ' message and closes the form.
            Dim C As Integer = lbl_count_wrong.Text
            C = C + 1
            If C > 3 Then
                M_cn.msg_error("คุณ Login ผิดพลาดมากกว่า 3 ครั้ง !", "ผิดพลาด")
                Me.Close()
            End If
            lbl_count_wrong.Text = C

        Else
            ' Inputs are cleared before the prompt, so answering No leaves the form open with
            ' empty fields.
            Txt_Username.Text = ""
            txt_password_confirm.Text = ""
            Dim Msg = M_cn.confirm("  ระบบจะดำเนินการต่อ " & vbCrLf & "  คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน")
            If Msg = vbNo Then
                Exit Sub
            End If
            Me.Close()
            frm_New_Sale.Confirm_sale_full(My.Settings.Bill_Heath_Recipe)
            txt_password_confirm.Focus()
            txt_password_confirm.SelectAll()
        End If

    End Sub

    Private Sub frm_Confrm_Return_Custock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Any close, including the failure limit, clears the password.
        txt_password_confirm.Text = ""

    End Sub

    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress
        ' Chr(13) is Enter; marking it handled keeps the key out of the box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_OK.Focus()
        End If
    End Sub

    Private Sub frm_Confrm_Sale_Pass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Txt_Username.Focus()
        Txt_Username.SelectAll()


    End Sub

    Private Sub Txt_Username_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Username.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_password_confirm.Focus()
            txt_password_confirm.SelectAll()
        End If
    End Sub
End Class
