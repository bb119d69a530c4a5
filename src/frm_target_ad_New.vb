' A Windows form for entering or editing one weekly plan row in TB_taget_week: who records it, its
' group, its topic, its start, end and completion dates, and its status. The start date, end date
' and day-count box update one another. The save button validates the input, then inserts or
' updates depending on its caption. After a successful write, the form refreshes
' frm_target_week_Check's grid and may send a notification through Line_Post_Messege.
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports ElvoVio._0._0.M_cd
Public Class frm_target_ad_New
    Private Sub frm_target_ad_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' Returns the form to insert mode. Putting back the save caption is what makes
    ''' Btn_Save_taget_Click insert instead of update. ComboBox_status and lbl_id are left as they
    ''' are.
    ''' </summary>
    Friend Sub clear_textbox()
        Combo_EmName.Text = ""
        Combo_group_Name.Text = ""
        combo_taget_name.Text = ""
        DateTimePicker1_date_Start.Value = Today
        DateTimePicker2_date_End.Value = Today
        DateTimePicker3_Succes.Value = Today
        Txt_Amont_Day.Text = "0"
        Btn_Save_taget.Text = "บันทึกข้อมูล"
        Btn_Save_taget.ForeColor = Color.Blue
    End Sub
    ''' <summary>
    ''' Runs only while the end picker has focus. When other code changes the end date, it is not
    ''' focused, so the two handlers cannot trigger each other in a loop.
    ''' </summary>
    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_date_End.ValueChanged
        If DateTimePicker2_date_End.Focused Then
            Dim startDate As DateTime = DateTimePicker1_date_Start.Value
            Dim endDate As DateTime = DateTimePicker2_date_End.Value

            If endDate >= startDate Then
                ' TimeSpan.Days counts whole days only. A start at 09:00 with an end seven days
                ' later at 08:00 is 6 days 23 hours, so the box shows 6.
                Dim totalDays As Integer = (endDate - startDate).Days
                Txt_Amont_Day.Text = totalDays.ToString()
            Else
                Txt_Amont_Day.Text = "0"
            End If

            ' The completion date always follows the end date that was picked.
            DateTimePicker3_Succes.Value = DateTimePicker2_date_End.Value
        End If
    End Sub

    ''' <summary>
    ''' The reverse of the end-picker handler: typing a day count moves the end date. Setting the
    ''' box from code leaves it unfocused, so this logic is skipped then.
    ''' </summary>
    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        If Txt_Amont_Day.Focused Then
            Dim inputNumber As Integer
            If Integer.TryParse(Txt_Amont_Day.Text, inputNumber) Then
                ' Values outside ±10,000 are cleared before AddDays. Negative counts within that
                ' range are still allowed here, but the save button rejects them.
                If inputNumber < -10000 OrElse inputNumber > 10000 Then
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = ""
                    Exit Sub
                End If

                ' For example, a count of 5 gives an end date of start + 5 days, keeping the
                ' start's time of day.
                Dim tempEndDate As DateTime = DateTimePicker1_date_Start.Value.AddDays(inputNumber)

                DateTimePicker2_date_End.Value = tempEndDate
                DateTimePicker3_Succes.Value = DateTimePicker2_date_End.Value

            ElseIf Txt_Amont_Day.Text.Trim() <> "" Then
                ' Non-numeric text is cleared with a warning. Blank text is left alone, so the
                ' user can empty the box and type again.
                MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Txt_Amont_Day.Text = ""
            End If
        End If
    End Sub


    ''' <summary>
    ''' Checks run in order, and the first failure shows a warning and stops the save. Recorder,
    ''' group and topic must be non-empty, and the day count must be numeric.
    ''' </summary>
    Private Sub Btn_Save_taget_Click(sender As Object, e As EventArgs) Handles Btn_Save_taget.Click
        'ตรวจสอบ
        If Combo_EmName.Text = "" Then
            msg_confirm("ยังไม่มีรายชื่อผู้บันทึก !", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_group_Name.Text = "" Then
            msg_confirm("กรุณาเลือกหมวดหมู่/ฝ่าย !", "แจ้งเตือน")
            Exit Sub
        End If
        If combo_taget_name.Text = "" Then
            msg_confirm("กรุณาระบุหัวข้อแผนงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        If Not IsNumeric(Txt_Amont_Day.Text) Then
            msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Both the typed count and the real picker span must be at least 1. A user may have
        ' changed the start date after the count was set, so the two can differ.
        If CInt(Txt_Amont_Day.Text) < 1 OrElse (DateTimePicker2_date_End.Value - DateTimePicker1_date_Start.Value).Days < 1 Then
            msg_confirm("ระยะการวางแผนงานควรมากกว่า 1 วัน !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The insert caption means a new row. Any other caption means edit mode, which updates the
        ' row whose id is in lbl_id.
        If Btn_Save_taget.Text = "บันทึกข้อมูล" Then
            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            insert_data()
            Exit Sub
        End If

        If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        update_data()

    End Sub

    ''' <summary>
    ''' Writes a new row from the form controls. It uses the Sql and cmd variables, which
    ''' Line_Post_Messege reassigns later in the same call.
    ''' </summary>
    Private Sub insert_data()
        Cursor.Current = Cursors.WaitCursor
        connect()

        'บรรทัดนึงยาวง ใส่ฟิลล์
        Sql = "insert into TB_taget_week (
                tg_date_start,
                tg_date_end,
                Group_name,
                tg_name,
                W_em_name,
                tg_date_Success,
                tg_status
            ) values(
                @tg_date_start,
                @tg_date_end,
                @Group_name,
                @tg_name,
                @W_em_name,
                @tg_date_Success,
                @tg_status
            )"

        'ถ้าใน Setting ชื่อ "" แสดงว่าใช้ Cn() หลังบ้าน Office
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ' An empty connection setting selects Cn. Any other value selects Cn2.
            cmd = New SqlCommand(Sql, Cn)
        Else 'ถ้า Setting มีชื่อ Dtm มา คือใช้หลังบ้านที่ตั้ง ConnectionDtm
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear() 'สำคัญ ก่อนใส่แทน
        cmd.Parameters.AddWithValue("@tg_date_start", GetdateStart(DateTimePicker1_date_Start.Value)) 'แปลง Function GetdateStart
        cmd.Parameters.AddWithValue("@tg_date_end", GetdateStart(DateTimePicker2_date_End.Value))
        cmd.Parameters.AddWithValue("@Group_name", Combo_group_Name.Text)
        cmd.Parameters.AddWithValue("@tg_name", combo_taget_name.Text)
        cmd.Parameters.AddWithValue("@W_em_name", Combo_EmName.Text)
        cmd.Parameters.AddWithValue("@tg_date_Success", GetdateStart(DateTimePicker3_Succes.Value)) 'แปลง Function GetdateStart
        ' The status comes from ComboBox_status, which clear_textbox does not reset, so it carries
        ' over to the next entry.
        cmd.Parameters.AddWithValue("@tg_status", ComboBox_status.Text)

        ' Success means at least one row was affected. Only then is the grid refreshed, the
        ' notification offered and the form cleared for another entry.
        If cmd.ExecuteNonQuery > 0 Then
            frm_target_week_Check.getdata_GridControl1()
            msg_ok("บันทึกหัวข้อแผนงานสำเร็จ", "สำเร็จ")
            Line_Post_Messege()
            clear_textbox()
        Else
            '(M_cd) เตือน "ข้อความเตือน"
            msg_confirm("บันทัก TB_taget_week ไม่สำเร็จ", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Same fields and connection choice as insert_data, but it overwrites the row whose key is in
    ''' lbl_id.Text.
    ''' </summary>
    Private Sub update_data()
        Cursor.Current = Cursors.WaitCursor
        connect()

        'บรรทัดนึงยาวง ใส่ฟิลล์
        Sql = "update TB_taget_week set 
            tg_date_start=@tg_date_start,
            tg_date_end=@tg_date_end,
            Group_name=@Group_name,
            tg_name=@tg_name,
            W_em_name=@W_em_name,
            tg_date_Success=@tg_date_Success,
            tg_status=@tg_status
            where tg_id=@tg_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else 'ถ้า Setting มีชื่อ Dtm มา คือใช้หลังบ้านที่ตั้ง ConnectionDtm
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear() 'สำคัญ ก่อนใส่แทน
        cmd.Parameters.AddWithValue("tg_id", lbl_id.Text)
        cmd.Parameters.AddWithValue("@tg_date_start", GetdateStart(DateTimePicker1_date_Start.Value)) 'แปลง Function GetdateStart
        cmd.Parameters.AddWithValue("@tg_date_end", GetdateStart(DateTimePicker2_date_End.Value))
        cmd.Parameters.AddWithValue("@Group_name", Combo_group_Name.Text)
        cmd.Parameters.AddWithValue("@tg_name", combo_taget_name.Text)
        cmd.Parameters.AddWithValue("@W_em_name", Combo_EmName.Text)
        cmd.Parameters.AddWithValue("@tg_date_Success", GetdateStart(DateTimePicker3_Succes.Value)) 'แปลง Function GetdateStart 
        cmd.Parameters.AddWithValue("@tg_status", ComboBox_status.Text)

        ' Zero affected rows means no row matched tg_id. The form stays open so the user can
        ' retry.
        If cmd.ExecuteNonQuery = 0 Then
            '(M_cd) เตือน "ข้อความเตือน"
            msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If
        '(M_cd) ตกลง "ข้อความแจ้ง"
        frm_target_week_Check.getdata_GridControl1() 'ส่งค่าการแก้ไขกลับ ให้อัพเดท
        msg_ok("แก้ไขหัวข้อแผนงานสำเร็จ", "สำเร็จ")
        Line_Post_Messege()
        ' An edit closes the form, unlike an insert, which clears it for the next entry.
        Me.Close()
    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Runs only when the checkbox is ticked and InternetConnecttion reports a connection. It finds
    ''' the recorder's account by full name, then sends the plan summary if that account's
    ''' Line_Post_ON_OFF flag is "1".
    ''' </summary>
    Friend Sub Line_Post_Messege()
        If CheckEdit_Line_Post.Checked Then
            If InternetConnecttion() Then
                Cursor.Current = Cursors.WaitCursor
                ' The name is matched against FirstName and LastName joined by one space. Single
                ' quotes are doubled because the text is placed directly into the SQL string.
                Sql = "select * from tb_User_Account Where CONCAT_WS(' ', FirstName, LastName)='" & Replace(Combo_EmName.Text, "'", "''") & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Only the first matching account row is used.
                If dt.Rows(0).Item("Line_Post_ON_OFF").ToString = "1" Then

                    Dim line_token As String = dt.Rows(0).Item("Line_Token").ToString
                    Dim line_userid As String = dt.Rows(0).Item("Line_Userid").ToString

                    Try
                        ' The message has a heading line, then the topic, start and end dates. The
                        ' dates are formatted as "dd MMM yy" in the current culture.
                        Dim textline As String = String.Format(Environment.NewLine & "(มีการบันทึกแผนงาน)" & Environment.NewLine &
                                                                "หัวข้อแผนงาน : {0}" & Environment.NewLine &
                                                                "วันที่เริ่ม : {1}" & Environment.NewLine &
                                                                "คาดการณ์วันเสร็จ : {2}" & Environment.NewLine,
                                                      combo_taget_name.Text,
                                                      DateTimePicker1_date_Start.Value.ToString("dd MMM yy"),
                                                      DateTimePicker2_date_End.Value.ToString("dd MMM yy"))

                        ' The user sees the exact text before sending. Choosing No returns without
                        ' sending.
                        If confirm(textline & vbCrLf & vbCrLf & "คุณต้องการส่งข้อความทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

                        Dim dum As String = line_messaging_api(line_userid, textline, line_token)
                    Catch ex As Exception
                        ' The cursor is restored before the error box. Otherwise the wait cursor
                        ' set earlier would stay showing during the message.
                        Cursor.Current = Cursors.Default
                        msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                        Exit Sub
                    End Try
                Else
                    msg_confirm("ไม่สามารถส่งข้อความไได้ สิทธ์ของผู้บันทึกถูกปิดการส่ง !", "แจ้งเตือน")
                End If
            End If
        End If
#Enable Warning IDE1006 ' Naming Styles
    End Sub

End Class
