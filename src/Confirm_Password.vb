''' <summary>
''' Asks for a password before a service bill is deleted. The password is checked by counting rows
''' in tb_User_Account where password matches and Chk_5 is '1', using M_cd.Sql and cmd_excuteScalar.
''' Callers set Bil_ID and Cus_Name beforehand; they appear only in the confirmation prompt. On a
''' match and a yes answer, the form closes and then calls Service_List_Bil.Delete_Bil_Service.
''' </summary>
Public Class Confirm_Password
    Public Bil_ID As String = ""
    Public Cus_Name As String = ""
    Private Sub Confirm_Password_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Txt_Password.Focus()
        Txt_Password.SelectAll()
    End Sub
    Private Sub Txt_Password_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Password.KeyPress
        ' Enter moves focus to OK instead of submitting, and Handled stops the keystroke from
        ' reaching the textbox.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Btn_OK.Focus()
        End If
End Sub

    Private Sub Btn_Cancle_Click(sender As Object, e As EventArgs) Handles Btn_Cancle.Click
        Me.Close()
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' Single quotes are doubled so the typed password stays inside the SQL string literal.
        M_cd.Sql = "select count (*) from tb_User_Account where password='" & Replace(Txt_Password.Text, "'", "''") & "' AND Chk_5='1'"
        Dim x As Integer = M_cd.cmd_excuteScalar()
        If x <= 0 Then
            M_cd.msg_error(" Password ไม่ถูกต้อง !", "ผิดพลาด")
            ' The wrong-attempt count is kept in the label's text. If the label reads 3, xx
            ' becomes 4, which is over 3, so the form closes.
            Dim xx As Integer = lbl_count_wrong.Text
            xx = xx + 1
            If xx > 3 Then
                M_cd.msg_error("คุณ Login ผิดพลาดมากกว่า 3 ครั้ง !", "ผิดพลาด")
                Me.Close()
            End If
            lbl_count_wrong.Text = xx
            Exit Sub
        Else
            Txt_Password.Text = "" ' Clear Pass
            With Service_List_Bil
                If M_cd.confirm("  ระบบจะดำเนินการลบ เลขบิล ( " & Bil_ID & " ) ลูกค้า ( " & Cus_Name & " )" & Chr(13) & Chr(10) &
"  คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                ' Answering no leaves the form open. The form is closed before the delete runs.
                Me.Close()
                .Delete_Bil_Service()
            End With
        End If
    End Sub
End Class
