' Composes an SMS from the shop name and the reminder fields on this form, shows its length and
' the remaining SMS credit, and sends it to one phone number. Load, the reset button and the
' checkbox all rebuild the body through Messege_defaul, which ends by calling check_num_messege.
' That call fills the shared field message and the labels Lbl_num and Lbl_credit, and the send
' handler relies on all three. After a successful send, Update_qty_sms_post raises the stored send
' count for the current GFS_ID and cycle, and Show_qty_post reloads it into the form.
Imports System.Data.SqlClient

Public Class frm_SMS_Post
    'Send SMS Message Letter
    Const RequtstUrld As String = "https://sms-service.example/reg/agreement/sms/numcheck.php"
    ''' <summary>
    ''' Holds the text last built by check_num_messege, which is the shop line, a CRLF and the body,
    ''' trimmed of spaces. The sample and send buttons read this field instead of rebuilding the
    ''' text from the text boxes.
    ''' </summary>
    Dim message As String
    Private Sub frm_SMS_Post_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Call Messege_defaul()
    End Sub
    Private Sub Btn_reset_sms_defaul_Click(sender As Object, e As EventArgs) Handles Btn_reset_sms_defaul.Click
        Call Messege_defaul()
    End Sub
    Private Sub Check_cut_num_CheckedChanged(sender As Object, e As EventArgs) Handles Check_cut_num.CheckedChanged
        ' The message is rebuilt only while the checkbox editor has focus, so setting Checked from
        ' code does not overwrite the text.
        If Check_cut_num.EditorContainsFocus = True Then
            Call Messege_defaul()
        End If
    End Sub
    Private Sub Messege_defaul()
        Txt_Messeg_Ad.Text = ""
        ' Sql_text doubles quotes in the shop ID. Rows(0) throws if the shop ID matches no row.
        Dim dt As DataTable = M_cd.executeSql("select * from tb_Shop where Shop_ID='" & Sql_text(Frm_main.Lbl_ShopID.Text) & "'")
        Dim shop_name As String = dt.Rows(0).Item("Shop_Name").ToString
        Txt_shop_name.Text = "จาก(" & shop_name & ")"
        ' With Check_cut_num checked, the cycle is left out and the date stays on the title line.
        ' Otherwise the title and cycle come first and the date gets its own line. The date uses
        ' the default string form of DateTimePicker1.Value, which includes the time.
        Dim MC1 As String = String.Format("{0}", Txt_Title_Messeg.Text & " วันที่ " & DateTimePicker1.Value & Environment.NewLine & "ขออภัยหากชำระแล้ว")
        Dim mc As String = String.Format("{0}", Txt_Title_Messeg.Text & "งวดที่" & txt_GFS_Cycle.Text & Environment.NewLine & "วันที่" & DateTimePicker1.Value & Environment.NewLine & "ขออภัยหากชำระแล้ว")
        If Check_cut_num.Checked = True Then
            Txt_Messeg_Ad.Text = MC1
        Else
            Txt_Messeg_Ad.Text = mc
        End If
        ' Recounts the characters and refreshes the credit right away, so Lbl_num always matches
        ' the new default text.
        Call check_num_messege()
    End Sub

    Private Sub Txt_Title_Messeg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Title_Messeg.KeyPress, Txt_Cus_Name.KeyPress
        ' Every keystroke is discarded, so these two boxes can only be filled by code.
        e.Handled = True
    End Sub

    Private Sub frm_SMS_Post_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Title_Messeg.Text = ""
        Txt_GF_ID.Text = ""
        Txt_Cus_Name.Text = ""
        txt_GFS_Cycle.Text = ""
        ' Clears the inputs so the next opening starts empty, then refreshes the payment list if
        ' it is open.
        DateTimePicker1.Value = Today
        If Frm_Recive_Money_List.Visible = True Then
            Frm_Recive_Money_List.Search_Data()
        End If
    End Sub

    Private Sub Txt_Messeg_Ad_Leave(sender As Object, e As EventArgs) Handles Txt_Messeg_Ad.Leave
        Call check_num_messege()
    End Sub
    ''' <summary>
    ''' Does nothing when there is no internet connection, so message and Lbl_num keep their old
    ''' values. Lbl_num gets Len of the combined text; for example, a 6-character shop line plus
    ''' CRLF plus a 10-character body gives 18. A numeric reply from the endpoint is shown as the
    ''' credit, and any other reply is shown as a warning.
    ''' </summary>
    Private Sub check_num_messege()
        If M_gn.InternetConnecttion = True Then
            Try
                message = ""
                ' LTrim and RTrim strip only spaces, so leading or trailing line breaks stay in
                ' the message.
                message = LTrim(RTrim(Txt_shop_name.Text & vbCrLf & Txt_Messeg_Ad.Text))
                Lbl_num.Text = Len(message)
                Dim result = M_gn.PostToWeb(RequtstUrld, "POST_MS=" + message)
                If IsNumeric(result) Then
                    Lbl_credit.Text = result
                Else
                    M_cd.msg_confirm(result, "แจ้งเตือน")
                End If
            Catch ex As Exception
                M_cd.msg_confirm("เช็คค่าผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub
    Private Sub Btn_mesege_sample_Click(sender As Object, e As EventArgs) Handles Btn_mesege_sample.Click
        Call check_num_messege()
        ' Refreshes message first so the preview matches the current text boxes.
        M_cd.msg_ok("ข้อความตัวอย่าง " & vbCrLf & vbCrLf & message, "สำเร็จ")
    End Sub
    Private Sub Btn_Post_sms_Click(sender As Object, e As EventArgs) Handles Btn_Post_sms.Click
        'Confirm Internet Connection
        If M_gn.InternetConnecttion() = True Then
            'Confirm phone numbers
            If M_gn.ValidPhoneNumber(Txt_Phone_number.Text) = False Then
                M_cd.msg_confirm("กรุณาระบุเบอร์โทรให้ถูกต้อง !", "แจ้งเตือน")
                Exit Sub
            End If
            If Txt_Messeg_Ad.Text = "" Then
                M_cd.msg_confirm("กรุณาระบุข้อความ !", "แจ้งเตือน")
                Exit Sub
            End If
            'Confirm Num letter
            If Lbl_num.Text > 150 Then
                M_cd.msg_confirm("จำนวนอักษรไม่ควรเกิน 150 !", "แจ้งเตือน")
                Exit Sub
            End If
            'Check & Get Credit
            Dim result = M_gn.PostToWeb(RequtstUrld, "POST_MS=" + message)
            If Not IsNumeric(result) Then
                M_cd.msg_confirm(result, "แจ้งเตือน")
                Exit Sub
            End If
            Dim r = M_cd.confirm("คุณต้องการส่ง SMS ใช่หรือไม่ ?", "ยืนยัน")
            If r = MsgBoxResult.No Then
                Exit Sub
            End If
            'Confirm credit
            Cursor.Current = Cursors.WaitCursor
            ' Sums the credit rows of tb_sms for this machine and project. Both sides of the join
            ' are forced to one case-insensitive collation. Because the filters on status and
            ' date_end apply to T2, only registrations with an active credit row that has not
            ' expired return a row.
            M_cdr.SqlR = "select T1.Cpu_Mb,T1.ComputerName,T1.Project_Name ,isnull(SUM(T2.cr_in),0)as cr_in,isnull(SUM(T2.cr_out),0)as cr_out,isnull(SUM(T2.balanch),0)as balanch
from tb_Register T1 left join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS AND T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS  
where T1.Cpu_Mb= '" & Sql_text(M_gn.cmb) & "' and T1.Project_Name='" & Sql_text(M_gn.pjname) & "' AND T2.status='ON' AND DATEDIFF(DAY, getdate(), date_end)>0 GROUP BY T1.Cpu_Mb,T1.ComputerName,T1.Project_Name"
            Dim dt As DataTable = M_cdr.cmd_excuteTeDataTableR()
            ' With no row, no send is attempted and a message says no top-up record was found.
            If dt.Rows.Count > 0 Then
                Try
                    Dim respon_result As String = ""
                    Dim status_file As String = ""
                    Dim cpu_mb As String = M_gn.cmb
                    Dim phone_number As String = Txt_Phone_number.Text
                    ' Return code 1 means sent, and only then is the counter updated. Code 6 is a
                    ' top-up notice. Codes 2, 3, 4, 5, 7 and 8 each show their own error, and any
                    ' other code shows nothing.
                    Dim result_send_sms = M_gn.Send_SMS(respon_result, status_file, cpu_mb, M_gn.comname, phone_number, message)
                    If result_send_sms = 1 Then
                        Call Update_qty_sms_post()
                        'Update post qty sms Defaul
                        M_cd.msg_ok("ส่งข้อความเบอร์: " & phone_number & vbCrLf & message, "สำเร็จ")
                    ElseIf result_send_sms = 6 Then
                        M_cd.msg_ok("เติมเครดิต sms เครื่อง : " & M_gn.comname & vbCrLf & vbCrLf & "** กรุณาส่งหลักฐานการโอนเงิน แล้วรอการอนุมัติอีกครั้ง **", "สำเร็จ")
                    ElseIf result_send_sms = 7 Then
                        M_cd.msg_confirm("การเติมเครดิตผิดพลาด ! (การบันทึกค่าผิดพลาด)", "แจ้งเตือน")
                    ElseIf result_send_sms = 2 Then
                        M_cd.msg_confirm("เกิดความผิดพลาด ! (การบันทึกค่าการส่ง)", "แจ้งเตือน")
                    ElseIf result_send_sms = 3 Then
                        M_cd.msg_confirm("(" & phone_number & ") SMS Gateway ผิดพลาด (หรือระบบยังไม่ถูกเปิด) !", "แจ้งเตือน")
                    ElseIf result_send_sms = 4 Then
                        M_cd.msg_confirm("เกิดความผิดพลาด ! (เครดิตค่าส่งไม่เพียงพอ)", "แจ้งเตือน")
                    ElseIf result_send_sms = 5 Then
                        M_cd.msg_confirm("เกิดความผิดพลาด ! (ข้อมูลการส่งผิดพลาด)", "แจ้งเตือน")
                    ElseIf result_send_sms = 8 Then
                        M_cd.msg_confirm("ถูกปิดใช้งาน ไม่อนุญาติใหส่ง SMS !", "แจ้งเตือน")
                    End If
                Catch ex As Exception
                    M_cd.msg_confirm("เกิดความผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                End Try
            Else
                M_cd.msg_confirm("ไม่พบข้อมูลการเติมเครดิต !", "แจ้งเตือน")
            End If
        Else
            M_cd.msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Update_qty_sms_post()
        ' The displayed count is converted implicitly, so empty or non-numeric text throws here.
        ' The caller's Catch then reports the error.
        Dim num As Integer = Txt_GFS_SMS_post.Text
        M_cd.connect()
        M_cd.Sql = "select count (*) from TB_Guarantee_Ful_Sub Where GFS_ID=@GFS_ID AND GFS_Cycle=@GFS_Cycle"
        ' An empty setting selects Cn, and any other value selects Cn2. The same rule repeats for
        ' each command below.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("GFS_ID", Txt_GF_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GFS_Cycle", txt_GFS_Cycle.Text)
        Dim cn = M_cd.cmd.ExecuteScalar
        ' The update runs only if the GFS_ID and cycle row exists. With no row, nothing is changed
        ' and no message is shown.
        If cn > 0 Then
            M_cd.connect()
            M_cd.Sql = "Update TB_Guarantee_Ful_Sub Set GFS_SMS_post=@GFS_SMS_post Where GFS_ID=@GFS_ID AND GFS_Cycle=@GFS_Cycle"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            ' The new value comes from the text box, not the database. For example, a box showing
            ' 2 stores 3.
            M_cd.cmd.Parameters.AddWithValue("GFS_SMS_post", num + 1)
            M_cd.cmd.Parameters.AddWithValue("GFS_ID", Txt_GF_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("GFS_Cycle", txt_GFS_Cycle.Text)
            Dim add As Integer = M_cd.cmd.ExecuteNonQuery
            If add = 0 Then
                M_cd.msg_confirm("Update จำนวนครั้งที่ส่ง sms ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                ' Reloads the stored count so the box reflects the saved value.
                Call Show_qty_post()
            End If
        End If
    End Sub
    Private Sub Show_qty_post()
        Try
            M_cd.connect()
            M_cd.Sql = "select * from TB_Guarantee_Ful_Sub Where GFS_ID=@GFS_ID AND GFS_Cycle=@GFS_Cycle"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("GFS_ID", Txt_GF_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("GFS_Cycle", txt_GFS_Cycle.Text)
            Dim dt As New DataTable
            Using da As New SqlDataAdapter(M_cd.cmd)
                da.Fill(dt)
            End Using
            ' All errors are swallowed, so on failure the box keeps its previous number.
            Txt_GFS_SMS_post.Text = dt.Rows(0).Item("GFS_SMS_post").ToString
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes for string-built SQL. For example, O'Neil becomes O''Neil, and Nothing
    ''' becomes an empty string.
    ''' </summary>
    Private Function Sql_text(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    Private Sub Btn_Post_sms_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Post_sms.ArrowButtonClick
        Call M_gn.PlaySoundEffect_Click()
        ' Opens the context menu just below the arrow of the split button.
        ContextMenuStrip1.Show(Btn_Post_sms, 0, Btn_Post_sms.Height)
    End Sub
    Private Sub Btn_ad_credit_Click(sender As Object, e As EventArgs) Handles Btn_ad_credit.Click
        ' Opens the credit top-up form modally.
        frm_SMS_adcredit.ShowDialog()
    End Sub
End Class
