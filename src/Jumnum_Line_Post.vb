' Sends a payment reminder for one bill installment to a customer by Line, Gmail or SMS, and
' counts each send. Messege_defaul builds the reminder from the title, installment number and date
' pickers. check_num_messege then stores the trimmed shop line plus that text in the shared
' message field and posts it to a check endpoint. Each send path reads its settings from tb_Shop,
' tb_Customer or the registration database and sends. It then adds one to the matching counter
' column of the Tb_Jumnum_Sub row keyed by bill, shop and installment, and Show_qty_post reloads
' all three counters into their boxes.
Imports System.Net
Imports System.Net.Mail
Imports System.Windows.Forms.VisualStyles
Imports System.Text.RegularExpressions

Public Class Jumnum_Line_Post
    ''' <summary>
    ''' Building the text on load means the preview, character count and credit label are filled
    ''' before the user acts.
    ''' </summary>
    Private Sub Jumnum_Line_Post_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Messege_defaul()
    End Sub

    Private Sub Btn_reset_sms_defaul_Click(sender As Object, e As EventArgs) Handles Btn_reset_sms_defaul.Click
        Messege_defaul()
    End Sub

    Private Sub Check_cut_num_CheckedChanged(sender As Object, e As EventArgs) Handles Check_cut_num.CheckedChanged
        ' The rebuild runs only while EditorContainsFocus is True, so setting Checked from code
        ' does not overwrite an edited message.
        If Check_cut_num.EditorContainsFocus = True Then
            Messege_defaul()
        End If
    End Sub
    ''' <summary>
    ''' Replaces whatever the user typed in Txt_Messeg_Ad. It expects a tb_Shop row for the shop ID
    ''' shown on Frm_main, because Rows(0) is read without a count check. The dates are joined
    ''' through the Date default ToString, so their format follows the current culture.
    ''' </summary>
    Private Sub Messege_defaul()
        Txt_Messeg_Ad.Text = ""
        Dim DT_DF As DataTable = M_cd.executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        Dim Shop_Name_post As String = DT_DF.Rows(0)("Shop_Name").ToString
        Txt_shop_name.Text = "จาก(" & Shop_Name_post & ")"
        'ตัดข้อความ
        Dim Messeg_Cut_num = String.Format("{0}", Txt_Title_Messeg.Text & " วันที่ " & DateTimePicker2.Value & Environment.NewLine & "ขออภัยหากชำระแล้ว")
        'ไม่ตัดข้อความ
        Dim Messeg_default = String.Format("{0}", Txt_Title_Messeg.Text & "งวดที่" & txt_Count_Level_ID.Text & Environment.NewLine & "ระหว่าง" & DateTimePicker1.Value & "ถึง" & DateTimePicker2.Value & Environment.NewLine & "ขออภัยหากชำระแล้ว")
        ' When checked, the short text keeps only the title and end date. Otherwise the
        ' installment number and both dates are added, e.g. title, "งวดที่" 3, start date to end
        ' date, then the apology line.
        If Check_cut_num.Checked = True Then
            Txt_Messeg_Ad.Text = Messeg_Cut_num
        Else
            Txt_Messeg_Ad.Text = Messeg_default
        End If
        ' Recounts after every rebuild so Lbl_num, Lbl_credit and the shared message match the new
        ' text.
        check_num_messege()
    End Sub
    Private Sub Txt_Title_Messeg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Title_Messeg.KeyPress, Txt_Cus_Name.KeyPress, txt_Count_Level_ID.KeyPress, Txt_TokenLine_Show.KeyPress, Txt_Qty_Post_Line.KeyPress

        ' Marking every key press handled stops typed characters in these five boxes, while code
        ' can still set their Text.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Clears the bill fields and resets both pickers to today, so the next use of this form
    ''' instance starts blank.
    ''' </summary>
    Private Sub Jumnum_Line_Post_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Title_Messeg.Text = ""
        Txt_Bil_ID.Text = ""
        DateTimePicker2.Value = Today
        Txt_Cus_Name.Text = ""
        txt_Count_Level_ID.Text = ""
        DateTimePicker1.Value = Today
        Txt_TokenLine_Show.Text = ""
        Txt_Qty_Post_Line.Text = ""
    End Sub

    Private Sub Btn_Post_Line_Click(sender As Object, e As EventArgs) Handles Btn_Post_Line.Click
        ' An empty token box or "-" ends the click silently. The box only gates the send; the
        ' token actually used is read from tb_Customer below.
        If Txt_TokenLine_Show.Text = "" Or Txt_TokenLine_Show.Text = "-" Then
        Else
            Dim Sm = M_cd.confirm("คุณต้องการส่งข้อความทางไลน์ (Line) ใช่หรือไม่ ?", "ยืนยัน")
            If Sm = vbNo Then
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Try
                ' Looks up the customer by Lbl_Cus_ID. Rows(0) assumes the row exists; if it does
                ' not, the exception is caught below.
                M_cd.Sql = String.Format("select * from tb_Customer Where Cus_ID='" & Lbl_Cus_ID.Text & "'")
                Dim dt = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)
                Dim Cus_Open_Post = dt.Rows(0)("Cus_Open_Post").ToString
                Dim token = dt.Rows(0)("Cus_Token_ID").ToString
                Dim senduser = dt.Rows(0)("Userid_Line").ToString
                ' The same trimmed shop line plus message that check_num_messege builds, rebuilt
                ' here from the current box text.
                Dim messages = LTrim(RTrim(Txt_shop_name.Text & vbNewLine & Txt_Messeg_Ad.Text))
                ' A Cus_Open_Post value of "0" blocks sending for this customer before any network
                ' call.
                If Cus_Open_Post = "0" Then
                    M_cd.msg_confirm("ลูกค้านี้ถูกปิดการส่งใว้ !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Both the token and the Line user ID must be present and longer than 20 and 10
                ' characters respectively. Otherwise only the warning is shown.
                If Not String.IsNullOrEmpty(token) AndAlso token.Length > 20 AndAlso Not String.IsNullOrEmpty(senduser) AndAlso senduser.Length > 10 Then
                    ' The returned result is not checked; reaching the next line counts as
                    ' success.
                    Dim result = M_gn.line_messaging_api(senduser, messages, token)
                    ' The text-to-Integer conversion throws on an empty or non-numeric counter
                    ' box, and that error is reported by the Catch as a Line or connection
                    ' failure.
                    Dim Qty_post As Integer = Txt_Qty_Post_Line.Text
                    Const qty_fieid = ("Qty_Line_Post")
                    ' The update runs only if the Tb_Jumnum_Sub row exists. With a count of zero,
                    ' no counter changes and no warning appears.
                    M_cd.Sql = "select count (*) from Tb_Jumnum_Sub Where Bil_ID ='" & Txt_Bil_ID.Text & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Level_ID ='" & txt_Count_Level_ID.Text & "'"
                    If M_cd.cmd_excuteScalar > 0 Then
                        ' The connection is opened first. The Swicht_ConnectionString_Control
                        ' setting then picks Cn when empty and Cn2 otherwise.
                        Call M_cd.connect()
                        M_cd.Sql = "Update Tb_Jumnum_Sub Set " & qty_fieid & "=@" & qty_fieid & " Where Bil_ID =@Bil_ID AND Shop_ID =@Shop_ID AND Level_ID =@Level_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        ' Stores the displayed count plus one; for example, a box showing 2 writes
                        ' 3. The result is only as current as the last Show_qty_post.
                        M_cd.cmd.Parameters.AddWithValue(qty_fieid, Qty_post + 1)
                        M_cd.cmd.Parameters.AddWithValue("@Bil_ID", Txt_Bil_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("@Level_ID", txt_Count_Level_ID.Text)
                        Dim ii0 = M_cd.cmd.ExecuteNonQuery()
                        If ii0 = 0 Then
                            M_cd.msg_confirm("Update จำนวนครั้งที่ส่ง ไม่สำเร็จ !", "แจ้งเตือน")
                        Else
                            Call Show_qty_post()
                        End If
                    End If
                    ' Refreshes the bill list on Jumnum_List_Bil so the new counter shows there
                    ' too.
                    Jumnum_List_Bil.Searcth_Listview(True)
                    M_cd.msg_ok("ส่งข้อความสำเร็จ" & Environment.NewLine & messages & "", "สำเร็จ")
                Else
                    MessageBox.Show("กรุณาตรวจสอบข้อมูล Userid_Line และ Cus_Token_ID ว่ามีค่าที่ถูกต้อง", "แจ้งเตือน", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & Environment.NewLine & "กรุณาตรวจสอบการเชื่อมต่ออินเทอร์เน็ต " & ex.Message, "ผิดพลาด")
            End Try
        End If
    End Sub

    Private Sub Btn_Post_OK_Click(sender As Object, e As EventArgs) Handles Btn_Post_Email.Click
        Call Gmail_Post_String()
    End Sub
    ''' <summary>
    ''' Builds two parallel arrays of seven labels and seven values for Gmail_Post to join line by
    ''' line. Shop_Addr actually holds the date range, and the empty entries give blank lines.
    ''' </summary>
    Private Sub Gmail_Post_String()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)

        Dim Email_register = Txt_Email_To.Text
        Dim Shop_Sitename = dt.Rows(0)("Shop_Link").ToString
        Dim Shop_Phone = dt.Rows(0)("Shop_Phone").ToString
        Dim Shop_Addr = DateTimePicker1.Value & "  ถึง  " & DateTimePicker2.Value
        Dim Shop_Messeg_ad = ""
        Dim Shop_Warning = "** ขออภัยหากชำระแล้ว **"
        'head เนื้อเรื่อง
        Dim Head_data As String() = {"ประจำงวดที่ : ", "งวดระหว่างวันที่", "", "ลิงค์ติดต่อ : ", "หรือติดต่อได้ที่ โทร : ", "", ""}
        'ใส่ข้อมูลจริง
        Dim Data_user As String() = {txt_Count_Level_ID.Text, Shop_Addr, Shop_Messeg_ad, Shop_Sitename, Shop_Phone, Shop_Messeg_ad, Shop_Warning}
        Dim Sm = M_cd.confirm("คุณต้องการส่งข้อความ G-mail ( รูปแบบข้อความไม่สามารถปรับเปลี่ยนได้ ) " & vbNewLine & " คุณยืนยันการส่ง ใช่หรือไม่ !", "ยืนยัน")
        If Sm = vbYes Then
            ' EndsWith here is case-sensitive, so only addresses ending exactly in lowercase
            ' "@gmail.com" pass.
            If Not Email_register.EndsWith("@gmail.com") Then
                M_cd.msg_confirm(" @Gmail ปลายทางไม่ถูกต้อง", "แจ้งเตือน")
                Exit Sub
            End If
            Call Gmail_Post(Email_register, Head_data, Data_user)
        End If

    End Sub
    ''' <summary>
    ''' The sender address and its password come from the current shop's tb_Shop row. The mail goes
    ''' through Gmail SMTP on port 587 with SSL, and a successful send then bumps Qty_Gmail_Post the
    ''' same way the Line path bumps its counter.
    ''' </summary>
    Friend Sub Gmail_Post(ByVal email_register As String, ByVal Head_data As String(), ByVal Data_user As String())
        Try
            M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim dt = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)
            Dim Shop_Name_post = dt.Rows(0)("Shop_Name").ToString
            Dim sendGmail = dt.Rows(0)("Shop_Email").ToString
            Dim Password_sendGmail = dt.Rows(0)("Gmail_Password").ToString
            Dim EMessage As New System.Net.Mail.MailMessage()
            EMessage.From = New System.Net.Mail.MailAddress(sendGmail)
            EMessage.To.Add(email_register)
            EMessage.Subject = "แจ้งเตือนจากทาง ( " & Shop_Name_post & " ) "
            Dim detail = ""
            Dim ia As Integer = 0
            ' Pairs each value with the label at the same index, so Head_data must be at least as
            ' long as Data_user. For example, index 0 gives "ประจำงวดที่ : " followed by two
            ' spaces and the installment number.
            For Each s As String In Data_user
                detail += Head_data(ia) + "  " + s + vbNewLine
                ia += 1
            Next
            EMessage.Body = "เรียนลูกค้า ร้าน " & Shop_Name_post & vbNewLine & "แจ้งเตือนรอบการชำระประจำงวด" & vbNewLine & vbNewLine & detail & vbNewLine
            ' Using disposes the SmtpClient even when Send throws.
            Using smtpSever As New SmtpClient("Smtp.gmail.com")
                smtpSever.Port = 587
                smtpSever.EnableSsl = True
                smtpSever.Credentials = New System.Net.NetworkCredential(sendGmail, Password_sendGmail)
                smtpSever.Send(EMessage)
            End Using
            EMessage.Dispose()
            Cursor.Current = Cursors.Default
            MsgBox("กระบวนการส่งเมลล์ สำเร็จ " & vbNewLine & detail, vbInformation, "ระบบได้ส่งข้อความทางเมลล์ สำเร็จ OK")

            ' This runs after the mail has gone out. An exception from here on, such as a
            ' non-numeric counter box, is still handled by the mail-error Catch below.
            Dim Qty_post As Integer = Txt_Qty_Post_Email.Text
            Const qty_fieid = ("Qty_Gmail_Post")
            M_cd.Sql = "select count (*) from Tb_Jumnum_Sub Where Bil_ID ='" & Txt_Bil_ID.Text & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Level_ID ='" & txt_Count_Level_ID.Text & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                Call M_cd.connect()
                M_cd.Sql = "Update Tb_Jumnum_Sub Set " & qty_fieid & "=@" & qty_fieid & " Where Bil_ID =@Bil_ID AND Shop_ID =@Shop_ID AND Level_ID =@Level_ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue(qty_fieid, Qty_post + 1)
                M_cd.cmd.Parameters.AddWithValue("@Bil_ID", Txt_Bil_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("@Level_ID", txt_Count_Level_ID.Text)
                Dim ii0 = M_cd.cmd.ExecuteNonQuery()
                If ii0 = 0 Then
                    M_cd.msg_confirm("Update จำนวนครั้งที่ส่ง ไม่สำเร็จ !", "แจ้งเตือน")
                Else
                    Call Show_qty_post()
                End If
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            M_cd.msg_error("กรุณาตรวจสอบ gmail address และ การเชื่อมต่ออินเทอร์เน็ต หรือ เข้าไปตั้งค่าความปลอดภัยของ G.mail !" & ex.Message, "ผิดพลาด")
            ' Every failure, whatever its cause, also opens the Google account security page in
            ' the default browser.
            Process.Start("https://myaccount.google.com/security")
        End Try
    End Sub

    Private Sub Txt_Messeg_Ad_Leave(sender As Object, e As EventArgs) Handles Txt_Messeg_Ad.Leave
        Call check_num_messege()
    End Sub
    ''' <summary>
    ''' Shared by the Leave, sample, rebuild and SMS paths. With no internet it returns at once and
    ''' leaves the message field and both labels unchanged.
    ''' </summary>
    Private Sub check_num_messege()
        If M_gn.InternetConnecttion = False Then
            Exit Sub
        End If
        Try
            message = ""
            message = LTrim(RTrim(Txt_shop_name.Text & vbNewLine & Txt_Messeg_Ad.Text))
            ' Len counts UTF-16 characters, so each Thai vowel or tone mark adds one to the count
            ' checked against 150 before an SMS send.
            Lbl_num.Text = Len(message)
            Dim msg = M_gn.PostToWeb(RequtstUrld, String.Format("POST_MS={0}", message))
            ' A numeric reply is taken as the credit figure for this text. Any other reply is
            ' shown to the user as a warning.
            If IsNumeric(msg) Then
                Lbl_credit.Text = msg
            Else
                M_cd.msg_confirm(msg, "แจ้งเตือน")
            End If
        Catch ex As Exception
            M_cd.msg_confirm("เช็คค่าผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub Btn_mesege_sample_Click(sender As Object, e As EventArgs) Handles Btn_mesege_sample.Click
        Call check_num_messege()
        ' If check_num_messege returned early, this shows the previous message, or nothing before
        ' the first successful check.
        M_cd.msg_ok("ข้อความตัวอย่าง " & vbNewLine & vbNewLine & message, "สำเร็จ")
    End Sub
    ''' <summary>
    ''' Set only by check_num_messege. The SMS send uses this value, so it reflects the last check
    ''' rather than any later edits in the box.
    ''' </summary>
    Dim message As String
    Private Const RequtstUrld = "https://sms-gateway.example/reg/Jumnum/sms/numcheck.php"
    ''' <summary>
    ''' Checks in order: internet, phone format, non-empty box, Lbl_num no more than 150, and a
    ''' numeric reply from the check endpoint. Only then does it ask for confirmation.
    ''' </summary>
    Private Sub Btn_Post_sms_Click(sender As Object, e As EventArgs) Handles Btn_Post_sms.Click
        'condition
        If M_gn.InternetConnecttion = False Then
            M_cd.msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
            Exit Sub
        Else
            If Not M_gn.ValidPhoneNumber(Txt_Phone_number.Text) Then
                M_cd.msg_confirm("กรุณาระบุเบอร์โทรให้ถูกต้อง !", "แจ้งเตือน")
                Exit Sub
            End If

            If Txt_Messeg_Ad.Text = "" Then
                M_cd.msg_confirm("กรุณาระบุข้อความ !", "แจ้งเตือน")
                Exit Sub
            End If
            ' Lbl_num.Text is converted to a number for this comparison and comes from the last
            ' check; for example, 151 blocks the send.
            If Lbl_num.Text > 150 Then
                M_cd.msg_confirm("จำนวนอักษรไม่ควรเกิน 150 !", "แจ้งเตือน")
                Exit Sub
            End If
            ' Re-posts the stored message, so a non-numeric reply stops the send before the
            ' confirmation prompt.
            Dim msg = M_gn.PostToWeb(RequtstUrld, String.Format("POST_MS={0}", message))
            If Not IsNumeric(msg) Then
                M_cd.msg_confirm(msg, "แจ้งเตือน")
                Exit Sub
            End If
        End If
        'ถาม
        Dim Sm = M_cd.confirm("คุณต้องการส่ง SMS ใช่หรือไม่ ?", "ยืนยัน")
        If Sm = vbNo Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' Totals credit in, credit out and balance for this machine's cmb and project name. Only
        ' tb_sms rows with status 'ON' and a date_end still in the future count. COLLATE puts both
        ' sides of each join comparison in the same collation.
        M_cdr.SqlR = "select T1.Cpu_Mb,T1.ComputerName,T1.Project_Name ,isnull(SUM(T2.cr_in),0)as cr_in,isnull(SUM(T2.cr_out),0)as cr_out,isnull(SUM(T2.balanch),0)as balanch" & vbNewLine &
                     "from tb_Register T1 left join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS AND T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS  " & vbNewLine &
                     "where T1.Cpu_Mb= '" & M_gn.cmb & "' and T1.Project_Name='" & M_gn.pjname & "' AND T2.status='ON' AND DATEDIFF(DAY, getdate(), date_end)>0 " &
                     "GROUP BY T1.Cpu_Mb,T1.ComputerName,T1.Project_Name"
        Dim DTREG_sms As DataTable = DirectCast(M_cdr.cmd_excuteTeDataTableR(), DataTable)
        ' No matching registration row means the send is refused with the "no credit found"
        ' message.
        If DTREG_sms.Rows.Count > 0 Then
            Try
                Dim ModeSend = "" 'ให้โปรแกรมใส่โหมดเอง
                Dim Pj_type = "" '"Home.Budget.อื่น"
                Dim cpu_mb = M_gn.cmb
                Dim smsphonecustomer = Txt_Phone_number.Text
                ' Result 1 is success and bumps Qty_sms_post. Codes 2 to 8 map to the messages
                ' below, and any other value shows nothing.
                Dim result_sms_ac = M_gn.Send_SMS(ModeSend, Pj_type, cpu_mb, M_gn.comname, smsphonecustomer, message)
                If result_sms_ac = 1 Then
                    'การส่งสำเร็จ
                    Call Update_qty_sms_post()
                    M_cd.msg_ok("ส่งข้อความเบอร์: " & smsphonecustomer & vbNewLine & message, "สำเร็จ")
                ElseIf result_sms_ac = 6 Then
                    M_cd.msg_ok("เติมเครดิต sms เครื่อง : " & M_gn.comname & vbNewLine & vbNewLine & "** กรุณาส่งหลักฐานการโอนเงิน แล้วรอการอนุมัติอีกครั้ง **", "สำเร็จ")
                ElseIf result_sms_ac = 7 Then
                    M_cd.msg_confirm("การเติมเครดิตผิดพลาด ! (การบันทึกค่าผิดพลาด)", "แจ้งเตือน")
                ElseIf result_sms_ac = 2 Then
                    M_cd.msg_confirm("เกิดความผิดพลาด ! (การบันทึกค่าการส่ง)", "แจ้งเตือน")
                ElseIf result_sms_ac = 3 Then
                    M_cd.msg_confirm("(" & smsphonecustomer & ") SMS Gateway ผิดพลาด (หรือระบบยังไม่ถูกเปิด) !", "แจ้งเตือน")
                ElseIf result_sms_ac = 4 Then
                    M_cd.msg_confirm("เกิดความผิดพลาด ! (เครดิตค่าส่งไม่เพียงพอ)", "แจ้งเตือน")
                ElseIf result_sms_ac = 5 Then
                    M_cd.msg_confirm("เกิดความผิดพลาด ! (ข้อมูลการส่งผิดพลาด)", "แจ้งเตือน")
                ElseIf result_sms_ac = 8 Then
                    M_cd.msg_confirm("ถูกปิดใช้งาน ไม่อนุญาติใหส่ง SMS !", "แจ้งเตือน")
                End If
            Catch ex As Exception
                M_cd.msg_confirm("เกิดความผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        Else
            M_cd.msg_confirm("ไม่พบข้อมูลการเติมเครดิต !", "แจ้งเตือน")
        End If

    End Sub

    ''' <summary>
    ''' Follows the same count-then-update pattern as the Line and Gmail paths, for Qty_sms_post,
    ''' and runs only after a successful SMS send.
    ''' </summary>
    Private Sub Update_qty_sms_post()

        Dim Qty_post As Integer = Txt_Qty_Post_sms.Text
        Const qty_fieid = ("Qty_sms_post")
        M_cd.Sql = "select count (*) from Tb_Jumnum_Sub Where Bil_ID ='" & Txt_Bil_ID.Text & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Level_ID ='" & txt_Count_Level_ID.Text & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            Call M_cd.connect()
            M_cd.Sql = "Update Tb_Jumnum_Sub Set " & qty_fieid & "=@" & qty_fieid & " Where Bil_ID =@Bil_ID AND Shop_ID =@Shop_ID AND Level_ID =@Level_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue(qty_fieid, Qty_post + 1)
            M_cd.cmd.Parameters.AddWithValue("@Bil_ID", Txt_Bil_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("@Level_ID", txt_Count_Level_ID.Text)
            Dim ii0 = M_cd.cmd.ExecuteNonQuery()

            If ii0 = 0 Then
                M_cd.msg_confirm("Update จำนวนครั้งที่ส่ง sms ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                Call Show_qty_post()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joins bill, installment row and customer, then reloads all three counters. A missing row
    ''' throws on Rows(0) and is shown as the load warning.
    ''' </summary>
    Private Sub Show_qty_post()
        Try
            M_cd.Sql = "select T2.Qty_Line_Post,T2.Qty_Gmail_Post,T2.Qty_sms_post from tb_Jumnum T1 inner join tb_Jumnum_Sub T2 ON T1.Bil_ID=T2.Bil_ID inner join tb_Customer T3 ON T1.Cus_ID=T3.Cus_ID " &
        "Where T1.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND T1.Bil_ID ='" & Txt_Bil_ID.Text & "' AND T2.Level_ID ='" & txt_Count_Level_ID.Text & "'"
            Dim dt As DataTable = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)
            Txt_Qty_Post_Email.Text = dt.Rows(0)("Qty_Gmail_Post").ToString
            Txt_Qty_Post_Line.Text = dt.Rows(0)("Qty_Line_Post").ToString
            Txt_Qty_Post_sms.Text = dt.Rows(0)("Qty_sms_post").ToString
        Catch ex As Exception
            M_cd.msg_confirm("โหลดจำนวนครั้งที่ส่งไม่สำเร็จ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Post_sms_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Post_sms.ArrowButtonClick
        M_gn.PlaySoundEffect_Click() ' Play sound effect when button is clicked
        ContextMenuStrip1.Show(Btn_Post_sms, 0, Btn_Post_sms.Height) ' แสดง ContextMenuStrip1 ที่ตำแหน่งด้านล่างของปุ่ม
    End Sub

    Private Sub Btn_ad_credit_Click(sender As Object, e As EventArgs) Handles Btn_ad_credit.Click
        ' Opens the credit top-up form modally, so this form waits until it closes.
        frm_SMS_adcredit.ShowDialog()
    End Sub
End Class
