''' <summary>
''' Edits one step of a plan: the user enters a detail plus a start and end date, or types a day
''' count that moves the end date, and the save button then inserts a new row or updates an existing
''' one. The save button's caption is the mode flag: "บันทึกข้อมูล" means insert, and any other
''' caption means update. The click handler validates the dates before asking for confirmation.
''' insert_data and update_data both choose the connection from a setting and refresh
''' frm_target_week_Check's grid on success, and closing the form resets it to insert mode.
''' </summary>
Public Class frm_target_ad_task
    Private Sub frm_target_ad_task_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub frm_target_ad_task_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Resetting on close means the next opening starts blank and in insert mode, whatever
        ' caption an edit had set.
        Call clear_textbox()
    End Sub
    Friend Sub clear_textbox()
        Combo_EmName.Text = ""
        Combo_group_Name.Text = ""
        combo_taget_name.Text = ""
        Txt_detail.Text = ""
        DateTimePicker1_target_start.Value = Today
        DateTimePicker2_target_end.Value = Today
        DateTimePicker3_Start.Value = Today
        DateTimePicker4_End.Value = Today
        Txt_Amont_Day.Text = "0"
        ' Restoring this caption switches the save click and the end-date handler back to insert
        ' behaviour.
        Btn_Save_taget.Text = "บันทึกข้อมูล"
        Btn_Save_taget.ForeColor = Color.Blue
    End Sub
    Friend Sub Amount_day()
        Dim startDate As DateTime = DateTimePicker3_Start.Value
        Dim EndDate As DateTime = DateTimePicker4_End.Value

        ' TimeSpan.Days counts whole days and drops any partial day, so a start of 1st and an end
        ' of 5th at the same time of day gives 4.
        If EndDate >= startDate Then
            Dim totalDays As Integer = (EndDate - startDate).Days
            Txt_Amont_Day.Text = totalDays.ToString()
        Else
            ' A reversed range shows 0 rather than a negative count.
            Txt_Amont_Day.Text = "0"
        End If
    End Sub
    Private Sub DateTimePicker4_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker4_End.ValueChanged
        ' Recomputing only when the user changes the picker stops the end date that Txt_Amont_Day
        ' sets from rewriting the box the user is typing in.
        If DateTimePicker4_End.Focused = True Then
            Call Amount_day()
        End If
        ' In insert mode the completion date always follows the end date. In edit mode it follows
        ' only when the chk_33 permission is held, and otherwise it keeps its loaded value.
        If Btn_Save_taget.Text = "บันทึกข้อมูล" Then
            DateTimePicker5_Succes.Value = DateTimePicker4_End.Value
        Else
            If M_permiss.HasPermission("chk_33") Then
                DateTimePicker5_Succes.Value = DateTimePicker4_End.Value
            End If
        End If

    End Sub
    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        Dim inputNumber As Integer
        ' The focus check limits this to user typing, so the "0" from clear_textbox and the counts
        ' written by Amount_day never move the end date.
        If Txt_Amont_Day.Focused = True Then
            ' With a start of 10 Jan, typing 5 sets the end to 15 Jan. That change does not
            ' recompute the count because the end picker is not focused.
            If Integer.TryParse(Txt_Amont_Day.Text, inputNumber) Then
                ' ตรวจสอบช่วงของค่าระหว่าง -10,000 ถึง 10,000
                If inputNumber < -10000 OrElse inputNumber > 10000 Then
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Clearing fires TextChanged again. The empty text fails TryParse and the trim
                    ' check then skips it, so no second message appears.
                    Txt_Amont_Day.Text = ""
                Else
                    ' เพิ่ม inputNumber วันให้กับวันที่เริ่มต้น เพื่อให้ได้วันที่สิ้นสุด
                    DateTimePicker4_End.Value = DateTimePicker3_Start.Value.AddDays(inputNumber)
                End If
            Else
                ' แจ้งเตือนเมื่อผู้ใช้กรอกข้อมูลไม่ใช่ตัวเลข
                If Txt_Amont_Day.Text.Trim <> "" Then
                    MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = ""
                End If

            End If
        End If


    End Sub
    Private Sub Btn_Save_taget_Click(sender As Object, e As EventArgs) Handles Btn_Save_taget.Click
        ' The checks run in order and stop at the first failure, so the user sees only one
        ' message.
        If Txt_detail.Text = "" Then
            Call M_cd.msg_confirm("กรุณาระบุขั้นตอนดำเนินการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If DateTimePicker3_Start.Value < DateTimePicker1_target_start.Value Then
            Call M_cd.msg_confirm("วันที่เริ่มดำเนินการ ต้องมากกว่าวันที่เริ่มแผนงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        If DateTimePicker4_End.Value > DateTimePicker2_target_end.Value Then
            Call M_cd.msg_confirm("วันที่กำหนดเสร็จ ไม่ควรเกินวันที่สิ้นสุดแผนงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        If DateTimePicker4_End.Value < DateTimePicker3_Start.Value Then
            Call M_cd.msg_confirm("วันที่กำหนดเสร็จไม่ควรน้อยกว่าวันที่เริ่มดำเนินการ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' With a plan start of 15 Mar, a start of 31 Mar passes and a start of 1 Apr fails.
        If DateTimePicker3_Start.Value.Year <> DateTimePicker1_target_start.Value.Year OrElse DateTimePicker3_Start.Value.Month <> DateTimePicker1_target_start.Value.Month Then
            Call M_cd.msg_confirm("วันเริ่มดำเนินการควรอยู่ภายในเดือนเดียวกันกับวันเริ่มแผนงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        ' With a plan end in May of one year, an end in any month up to that May passes, and June
        ' of that year or any later year fails.
        If DateTimePicker4_End.Value.Year > DateTimePicker2_target_end.Value.Year OrElse (DateTimePicker4_End.Value.Year = DateTimePicker2_target_end.Value.Year AndAlso DateTimePicker4_End.Value.Month > DateTimePicker2_target_end.Value.Month) Then
            Call M_cd.msg_confirm("วันที่กำหนดเสร็จควรอยู่ภายในเดือนเดียวกันกับวันสิ้นสุดแผนงาน !", "แจ้งเตือน")
            Exit Sub
        End If

        If Btn_Save_taget.Text = "บันทึกข้อมูล" Then
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call insert_data()
        Else
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call update_data()
        End If
    End Sub
    Private Sub insert_data()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        ' On insert, date_end and date_success both come from the end picker, and status is not
        ' set here.
        M_cd.Sql = "insert into TB_taget_week_sub (
                tg_id,
                detail,
                date_start,
                date_end,
                date_success
            ) values(
                @tg_id,
                @detail,
                @date_start,
                @date_end,
                @date_success
            )"
        ' An empty setting selects Cn, and any other value selects Cn2. update_data uses the same
        ' rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@tg_id", lbl_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@detail", Txt_detail.Text)
        M_cd.cmd.Parameters.AddWithValue("@date_start", M_gn.GetdateStart(DateTimePicker3_Start.Value))
        M_cd.cmd.Parameters.AddWithValue("@date_end", M_gn.GetdateStart(DateTimePicker4_End.Value))
        M_cd.cmd.Parameters.AddWithValue("@date_success", M_gn.GetdateStart(DateTimePicker4_End.Value))

        ' ExecuteNonQuery returns the number of affected rows, so 0 means nothing was inserted.
        If M_cd.cmd.ExecuteNonQuery > 0 Then
            frm_target_week_Check.LoadDataToGrid()
            Call M_cd.msg_ok("บันทึกการดำเนินงานสำเร็จ", "สำเร็จ")
            ' The form stays open with its dates kept and only the detail cleared, so further
            ' steps can be added in a row.
            Txt_detail.Text = ""
        Else
            Call M_cd.msg_confirm("บันทัก TB_taget_week_sub ไม่สำเร็จ", "แจ้งเตือน")
        End If

    End Sub
    Private Sub update_data()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "update TB_taget_week_sub set 
            detail=@detail,
            date_start=@date_start,
            date_End=@date_End,
            date_success=@date_success,
            status=@status
            where Rowsid=@Rowsid"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        ' Here lbl_id supplies the row key, while insert_data uses the same label as tg_id.
        M_cd.cmd.Parameters.AddWithValue("@Rowsid", lbl_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@detail", Txt_detail.Text)
        M_cd.cmd.Parameters.AddWithValue("@date_start", M_gn.GetdateStart(DateTimePicker3_Start.Value))
        M_cd.cmd.Parameters.AddWithValue("@date_end", M_gn.GetdateStart(DateTimePicker4_End.Value))
        M_cd.cmd.Parameters.AddWithValue("@date_success", M_gn.GetdateStart(DateTimePicker5_Succes.Value))
        M_cd.cmd.Parameters.AddWithValue("@status", ComboBox_status.Text)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            frm_target_week_Check.LoadDataToGrid()
            M_cd.msg_ok("แก้ไขแผนดำเนินงานสำเร็จ", "สำเร็จ")
            ' Closing runs FormClosing, which calls clear_textbox and returns the form to insert
            ' mode.
            Me.Close()
        End If
    End Sub

End Class
