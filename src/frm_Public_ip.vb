''' <summary>
''' Lets the user edit the stored Connect_Chk setting: loading fills the text box from it, and the
''' button writes it back and closes.
''' </summary>
Public Class frm_Public_ip

    Private Sub Btn_login_Click(sender As Object, e As EventArgs) Handles Btn_login.Click
        My.Settings.Connect_Chk = TextBox1.Text
        ' Save persists the new value beyond this run; assigning it alone keeps it only in memory.
        My.Settings.Save()
        msg_ok("ปรับปรุง " & My.Settings.Connect_Chk, "สำเร็จ")
        Me.Close()
    End Sub

    Private Sub frm_Public_ip_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.Connect_Chk
    End Sub
End Class
