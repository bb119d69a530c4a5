' Emails a repair-status notice to a customer through Gmail SMTP, then records how many notices
' were sent for a bill. The click handler validates the inputs, Gmail_Post_String builds paired
' label and value arrays from the form and the shop row, and Gmail_Post sends them.
' Update_Count_Port runs only after a successful send. Each step re-reads the shop row selected by
' the shop ID shown on Frm_main.
Imports System.Data.SqlClient
Public Class Gmail_Message_Post
    Private Sub Gmail_Message_Post_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the shop name and sender address from the first row returned; an unknown shop ID
        ' returns no row, and Rows(0) then throws.
        M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        txt_Shop_Name.Text = dt.Rows(0)("Shop_Name").ToString
        txt_Shop_Email.Text = dt.Rows(0)("Shop_Email").ToString

    End Sub

    Private Sub Btn_Gmail_Open_Click(sender As Object, e As EventArgs) Handles Btn_Gmail_Open.Click

        ' Each check stops at the first empty or invalid field, focuses it and shows a warning, so
        ' nothing is sent until all four checks pass.
        If Txt_Heand_Messege_Post.Text = "" Then
            Txt_Heand_Messege_Post.Focus()
            M_cd.msg_confirm("กรุณาใส่ข้อมูลให้ครบ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Message_Post.Text = "" Then
            Txt_Message_Post.Focus()
            M_cd.msg_confirm("กรุณาใส่ข้อมูลให้ครบ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Bottom_Message.Text = "" Then
            Txt_Bottom_Message.Focus()
            M_cd.msg_confirm("กรุณาใส่ข้อมูลให้ครบ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' This numeric check is what lets Update_Count_Port convert the count with CDbl later.
        If Not IsNumeric(Txt_Post_Count.Text) Then
            Txt_Post_Count.Focus()
            Txt_Post_Count.SelectAll()
            M_cd.msg_confirm("กรุณาใส่ข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        Gmail_Post_String()
    End Sub
    Private Sub Gmail_Post_String()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim rp_dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim email_cus As String = Txt_Cus_Email.Text
        Dim email_pass As String = rp_dt.Rows(0)("Titel_Bill_Dok").ToString
        Dim shop_Phone As String = rp_dt.Rows(0)("Shop_Phone").ToString
        Dim text1 As String = Txt_Message_Post.Text
        Dim text2 As String = ""
        Dim text3 As String = Txt_Bottom_Message.Text
        ' Labels and values are paired by position, so both arrays must keep the same order; text2
        ' fills the unlabeled slots with empty values.
        Dim Head_Post_array_String = {"สถานะงานซ่อมของท่าน : ", "", "ลิงค์ติดตามงานซ่อม : ", "หรือติดต่อได้ที่ โทร : ", "", ""}
        Dim data_Post_array_String = {text1, text2, email_pass, shop_Phone, text2, text3}
        If M_cd.confirm("คุณต้องการส่งข้อความทาง G-mail ( ยืนยันกด Yes ) " & vbCrLf & " คุณยืนยันการส่ง ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
            ' EndsWith is case-sensitive here, so an address ending in "@Gmail.com" is rejected
            ' and the user is sent back to the field.
            If Not email_cus.EndsWith("@gmail.com") Then
                Txt_Cus_Email.Focus()
                Txt_Cus_Email.SelectAll()
                M_cd.msg_confirm(" @Gmail ปลายทางไม่ถูกต้อง", "แจ้งเตือน")
                Exit Sub
            End If

            Gmail_Post(email_cus, Head_Post_array_String, data_Post_array_String)

        End If
    End Sub
    ''' <summary>
    ''' Sends from the shop's stored address over port 587 with TLS, signing in with that address
    ''' and the Titel_Bill column as the password.
    ''' </summary>
    Friend Sub Gmail_Post(email_register As String, Head_data() As String, Data_user() As String)
        Try
            M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim rp_dt As DataTable = M_cd.cmd_excuteTeDataTable()
            Dim Shop_Name As String = rp_dt.Rows(0)("Shop_Name").ToString
            Dim Shop_Email As String = rp_dt.Rows(0)("Shop_Email").ToString
            Dim Titel_Bill As String = rp_dt.Rows(0)("Titel_Bill").ToString

            Using message As New System.Net.Mail.MailMessage
            message.From = New System.Net.Mail.MailAddress(Shop_Email)

            message.To.Add(email_register)
            message.Subject = Txt_Heand_Messege_Post.Text
            Dim otp_text As String = ""
            Dim i As Integer = 0
            ' Index i walks Head_data alongside Data_user, so Head_data needs at least as many
            ' entries. For labels {"A: ", ""} and values {"x", "y"} the lines are "A:   x" and "
            ' y", each ending in a line break.
            For Each item As String In Data_user

                otp_text = otp_text & Head_data(i) & "  " & item & vbCrLf
                i = i + 1
            Next
            message.Body = "เรียนลูกค้า ร้าน " & Shop_Name & vbCrLf & Txt_Heand_Messege_Post.Text & vbCrLf & vbCrLf & otp_text & vbCrLf
            Using SmtpDataPost As New System.Net.Mail.SmtpClient("Smtp.gmail.com")
            SmtpDataPost.Port = 587
            SmtpDataPost.EnableSsl = True
            SmtpDataPost.Credentials = New System.Net.NetworkCredential(Shop_Email, Titel_Bill)

            SmtpDataPost.Send(message)
            End Using

            Cursor.Current = Cursors.Default
            MsgBox("กระบวนการส่งเมลล์ สำเร็จ " & vbCrLf & otp_text, MsgBoxStyle.Information, "ระบบได้ส่งข้อความทางเมลล์ สำเร็จ OK")
            End Using

            ' The count is saved only after Send succeeds. If this update throws, its own error
            ' is shown and the form still closes, since the mail went out.
            Try
                Update_Count_Port()
            Catch ex2 As Exception
                M_cd.msg_error(ex2.Message, "ผิดพลาด")
            End Try
            Me.Close()
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            M_cd.msg_error("กรุณาตรวจสอบ gmail address และ การเชื่อมต่ออินเทอร์เน็ต หรือ เข้าไปตั้งค่าความปลอดภัยของ G.mail !" & ex.Message, "ผิดพลาด")
            Process.Start("https://myaccount.google.com/security")
            Exit Sub
        End Try
    End Sub

    Friend Sub Update_Count_Port()
        M_cd.Sql = "Update tb_Myservice Set Gmail_Count_Post=@Gmail_Count_Post Where Bil_ID=@Bil_ID"
        ' An empty connection setting selects Cn; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        ' Stores the displayed count plus one, so "3" becomes 4, on the bill matched by
        ' Txt_Bill_ID.
        M_cd.cmd.Parameters.AddWithValue("Gmail_Count_Post", CDbl(Txt_Post_Count.Text) + 1)
        M_cd.cmd.Parameters.AddWithValue("Bil_ID", Txt_Bill_ID.Text)

        M_cd.cmd.ExecuteNonQuery()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        ' Opens the Gmail inbox in the default browser.
        Process.Start("https://mail.google.com/mail/u/0/#inbox")
    End Sub
End Class
