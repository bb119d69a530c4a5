''' <summary>
''' A dialog for adding or editing one task in a home's plan. The user enters a name, a start date,
''' and either an end date or a day count; the end date and the day count are kept in step with each
''' other, and the completion date follows the end date. Saving checks the input, reads the home's
''' start and end dates from TB_Home to bound the task's dates, then inserts or updates a row in
''' tbl_plan_home_task. Which one it does depends on the Save button's caption. After a successful
''' write it refreshes the task list on frm_plan_home_gantt_chart.
''' </summary>
Public Class frm_plan_task_ad
    Private Sub frm_plan_task_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    ''' <summary>
    ''' Puts the form back into insert mode. The caption set here is the exact text Btn_Save_Click
    ''' compares against, so any other caption sends a save down the update branch. lbl_home_id,
    ''' Txt_Amont_Day and ComboBox_status keep their values.
    ''' </summary>
    Friend Sub clear_textbox()
        lbl_task_id.Text = ""
        Txt_task_name.Text = ""

        DateTimePicker1_Start.Value = Today
        DateTimePicker2_End.Value = Today
        DateTimePicker3_Succes.Value = Today

        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Txt_task_name.Text = "" Then
            Call msg_confirm("กรุณาระบุแผนดำเนินการ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Only checks that the text parses. The count itself is not saved; the dates are, and they
        ' were already moved by Txt_Amont_Day_TextChanged. An empty box fails here.
        If Not IsNumeric(Txt_Amont_Day.Text) Then
            Call msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' ตรวจสอบความสัมพันธ์ระหว่าง DateTimePicker1 และ DateTimePicker2
        ' ถ้าวันที่ใน DateTimePicker1 มากกว่าหรือเท่ากับ DateTimePicker2 จะแสดงเตือน
        ' ตรวจความสัมพันธ์ระหว่างวันที่ทั้งสอง
        Dim _days As Integer = (DateTimePicker2_End.Value - DateTimePicker1_Start.Value).Days
        ' Days counts whole days and drops any remainder, time of day included. The same date
        ' gives 0 and is rejected, so the end must be at least one full day after the start.
        If _days <= 0 Then
            Call msg_confirm("แผนงานควรกำหนดวันสิ้นสุดมากกว่า 1 วัน !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Rows(0) is read without a check, so a TB_Home row must exist for lbl_home_id or the next
        ' line throws.
        Sql = "SELECT H_Date_Start, H_Date_End FROM TB_Home WHERE H_ID='" & lbl_home_id.Text & "'"
        Dim dt As DataTable = cmd_excutedatatable()
        Dim dayStart As Date = Convert.ToDateTime(dt.Rows(0)("H_Date_Start"))
        Dim dayEnd As Date = Convert.ToDateTime(dt.Rows(0)("H_Date_End"))

        ' Both bounds are inclusive. A task starting exactly on the home's start or end date
        ' passes.
        If DateTimePicker1_Start.Value < dayStart OrElse DateTimePicker1_Start.Value > dayEnd Then
            Call msg_confirm("วันที่เริ่มควรอยู่ภายในช่วง " & dayStart.ToString("dd MMM yy") & " ถึง " & dayEnd.ToString("dd MMM yy"), "แจ้งเตือน")
            Exit Sub
        End If

        If DateTimePicker2_End.Value < dayStart OrElse DateTimePicker2_End.Value > dayEnd Then
            Call msg_confirm("วันที่สิ้นสุดควรอยู่ภายในช่วง " & dayStart.ToString("dd MMM yy") & " ถึง " & dayEnd.ToString("dd MMM yy"), "แจ้งเตือน")
            Exit Sub
        End If

        ' The caption alone picks insert or update.
        If Btn_Save.Text = "บันทึกข้อมูล" Then
            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call insert_data()
        Else
            ' The update's WHERE clause matches on this id, so an empty id could never change a
            ' row.
            If lbl_task_id.Text = "" Then
                Call msg_confirm("ยังไม่มี phase id !", "แจ้งเตือน")
                Exit Sub
            End If
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call update_data()
        End If
    End Sub
    Private Sub insert_data()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into tbl_plan_home_task (
                home_id,
                task_name,
                description,
                start_date,
                end_date,
                date_success
            ) values(
                @home_id,
                @task_name,
                @description,
                @start_date,
                @end_date,
                @date_success
            )"
        ' An empty setting writes through Cn. Any other value writes through Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        With cmd
            .Parameters.Clear()
            .Parameters.AddWithValue("@home_id", lbl_home_id.Text)
            .Parameters.AddWithValue("@task_name", Txt_task_name.Text)
            ' Description is always stored empty, and insert sets no status, unlike update_data.
            .Parameters.AddWithValue("@description", "")
            .Parameters.AddWithValue("@start_date", GetdateStart(DateTimePicker1_Start.Value))
            .Parameters.AddWithValue("@end_date", GetdateStart(DateTimePicker2_End.Value))
            .Parameters.AddWithValue("@date_success", GetdateStart(DateTimePicker3_Succes.Value))
            ' Zero rows affected is reported as a failure and the form keeps its input so the user
            ' can retry.
            If .ExecuteNonQuery = 0 Then
                Call msg_confirm("บันทึกข้อมูลแผนดำเนินการไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            Else
                ' After an insert, the chart reloads with no search filter and this form stays
                ' open, cleared, for the next task.
                Call frm_plan_home_gantt_chart.Getdata_home_task(lbl_home_id.Text, Nothing)
                Call msg_ok("บันทึกข้อมูลแผนดำเนินการสำเร็จ", "สำเร็จ")
                Call clear_textbox()
            End If
        End With
    End Sub
    Private Sub update_data()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "update tbl_plan_home_task set 
            task_name=@task_name,
            description=@description,
            start_date=@start_date,
            end_date=@end_date,
            date_success=@date_success,
            status=@status
            where task_id=@task_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        With cmd
            .Parameters.Clear()
            .Parameters.AddWithValue("@task_id", lbl_task_id.Text)
            .Parameters.AddWithValue("@task_name", Txt_task_name.Text)
            .Parameters.AddWithValue("@description", "")
            .Parameters.AddWithValue("@start_date", GetdateStart(DateTimePicker1_Start.Value))
            .Parameters.AddWithValue("@end_date", GetdateStart(DateTimePicker2_End.Value))
            .Parameters.AddWithValue("@date_success", GetdateStart(DateTimePicker3_Succes.Value))
            .Parameters.AddWithValue("@status", ComboBox_status.Text)

            If .ExecuteNonQuery = 0 Then
                Call msg_confirm("แก้ไขข้อมูลดำเนินการไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            Else
                ' After an update, the chart reloads with its current search text, and this form
                ' closes.
                Call frm_plan_home_gantt_chart.Getdata_home_task(lbl_home_id.Text, CleanTextinput(frm_plan_home_gantt_chart.SearchControl2.Text))
                Call msg_ok("แก้ไขข้อมูลดำเนินการสำเร็จ", "สำเร็จ")
                Call clear_textbox()
                Me.Close()
            End If
        End With
    End Sub
    ''' <summary>
    ''' The Focused check limits this to the user's own edits. The programmatic set in
    ''' Txt_Amont_Day_TextChanged does not trigger it, so the two handlers do not feed each other.
    ''' Example: start 1 Mar, end 11 Mar gives "10"; an end before the start gives "0".
    ''' </summary>
    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_End.ValueChanged
        If DateTimePicker2_End.Focused Then
            Dim start_date As DateTime = DateTimePicker1_Start.Value
            Dim end_date As DateTime = DateTimePicker2_End.Value
            If end_date >= start_date Then
                Dim days As Integer = (end_date - start_date).Days

                Txt_Amont_Day.Text = days.ToString()
            Else
                Txt_Amont_Day.Text = "0"
            End If
            DateTimePicker3_Succes.Value = DateTimePicker2_End.Value
        End If
    End Sub

    ''' <summary>
    ''' Also limited to typing, by the Focused check. The parsed count is added to the start date to
    ''' give the end date. For example, start 1 Mar with 10 gives 11 Mar. Negative counts within
    ''' range are accepted, which puts the end before the start; Btn_Save_Click then rejects that.
    ''' </summary>
    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        If Txt_Amont_Day.Focused Then
            ' Validate numeric input and range between -10000 and 10000
            Dim value As Integer
            If Integer.TryParse(Txt_Amont_Day.Text, value) Then
                ' Ensure value is within valid range
                If value < -10000 OrElse value > 10000 Then
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Setting the text raises this handler again while the box is still focused.
                    ' "1" then parses and moves the end date to one day after the start.
                    Txt_Amont_Day.Text = 1
                    Txt_Amont_Day.SelectAll()
                    Return
                End If

                ' Safely update objects only after ensuring valid data
                DateTimePicker2_End.Value = DateTimePicker1_Start.Value.AddDays(value)
                DateTimePicker3_Succes.Value = DateTimePicker2_End.Value
            Else
                ' Handle invalid input (show an error message)
                If Txt_Amont_Day.Text.Trim() <> "" Then ' Allow empty text
                    MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = 1
                    Txt_Amont_Day.SelectAll()
                End If
            End If
        End If
    End Sub
End Class
