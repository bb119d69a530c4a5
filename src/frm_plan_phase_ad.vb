' Adds or edits one phase of a project plan. The mode comes from the save button's caption: the
' save caption inserts a new row, and any other caption updates the row named in lbl_phase_id.
' Before writing, the click handler checks the name, the day count, the end date against the start
' date, and both dates against the project's own start and end dates. The day-count box and the
' end-date picker keep each other in step. Each guards on its own focus, so a value one of them
' sets does not feed back into the other. After a successful write, the phase list on
' frm_plan_project_gantt_chart is reloaded.
Imports System.Data.SqlClient
Public Class frm_plan_phase_ad
    Private Sub frm_plan_phase_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

    End Sub

    ''' <summary>
    ''' Puts the form back into insert mode by restoring the save caption and colour. It leaves
    ''' Txt_Amont_Day, ComboBox_status and lbl_project_id as they are, so the next phase keeps the
    ''' same project.
    ''' </summary>
    Friend Sub clear_textbox()

        lbl_phase_id.Text = ""
        Txt_phase_name.Text = ""
        DateTimePicker1_Start.Value = Today
        DateTimePicker2_End.Value = Today
        DateTimePicker3_Succes.Value = Today

        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue

    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        If Txt_phase_name.Text = "" Then

            msg_confirm("กรุณาระบุแผนดำเนินการ !", "แจ้งเตือน")
            Exit Sub

        End If

        If Not IsNumeric(Txt_Amont_Day.Text) Then

            msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub

        End If


        ' The end date must fall on a later day than the start date. For example, a start of 1 Mar
        ' and an end of 1 Mar gives Days = 0 and is rejected, while an end of 2 Mar gives 1 and
        ' passes. Days counts whole 24-hour spans, so the pickers' time of day also counts.
        If (DateTimePicker2_End.Value - DateTimePicker1_Start.Value).Days <= 0 Then
            msg_confirm("แผนงานควรกำหนดวันสิ้นสุดมากกว่า 1 วัน !", "แจ้งเตือน")
            Exit Sub
        End If

        ' เช็ควันที่เริ่ม-สิ้นสุด ต้องสัมพัน
        Sql = "SELECT PJ_Date_Start, PJ_Date_End FROM TB_Project WHERE PJ_ID='" & lbl_project_id.Text.Replace("'", "''") & "'"
        ' cmd_excutedatatable takes no arguments and is called right after the shared Sql is set,
        ' so that order must be kept.
        Dim dt As DataTable = cmd_excutedatatable()
        Dim projectStartDate As Date = Convert.ToDateTime(dt.Rows(0)("PJ_Date_Start"))
        Dim projectEndDate As Date = Convert.ToDateTime(dt.Rows(0)("PJ_Date_End"))

        ' Both phase dates must lie inside the project's range, inclusive at each end.
        If DateTimePicker1_Start.Value < projectStartDate OrElse DateTimePicker1_Start.Value > projectEndDate Then
            msg_confirm("วันที่เริ่มควรอยู่ภายในช่วง " & projectStartDate.ToString("dd MMM yy") & " ถึง " & projectEndDate.ToString("dd MMM yy"), "แจ้งเตือน")
            Exit Sub
        End If

        If DateTimePicker2_End.Value < projectStartDate OrElse DateTimePicker2_End.Value > projectEndDate Then
            msg_confirm("วันที่สิ้นสุดควรอยู่ภายในช่วง " & projectStartDate.ToString("dd MMM yy") & " ถึง " & projectEndDate.ToString("dd MMM yy"), "แจ้งเตือน")
            Exit Sub
        End If


        ' The caption decides the mode, so whatever switches the form to edit mode must also
        ' change Btn_Save.Text.
        If Btn_Save.Text = "บันทึกข้อมูล" Then

            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            insert_data()

        Else

            ' แก้ไขข้อมูล
            ' ตรวจสอบ
            If lbl_phase_id.Text = "" Then msg_confirm("ยังไม่มี phase id !", "แจ้งเตือน") : Exit Sub

            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            update_data()

        End If

    End Sub

    Private Sub insert_data()

        Cursor.Current = Cursors.WaitCursor

        connect()

        Sql = "insert into tbl_plan_project_phase (
                project_id,
                phase_name,
                description,
                start_date,
                end_date,
                date_success
            ) values(
                @project_id,
                @phase_name,
                @description,
                @start_date,
                @end_date,
                @date_success
            )"

        ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
        ' Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@project_id", lbl_project_id.Text)
        cmd.Parameters.AddWithValue("@phase_name", Txt_phase_name.Text)
        cmd.Parameters.AddWithValue("@description", "")
        cmd.Parameters.AddWithValue("@start_date", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@end_date", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@date_success", GetdateStart(DateTimePicker3_Succes.Value))

        ' ExecuteNonQuery returns the number of rows affected, so a nonzero result counts as a
        ' successful insert.
        If cmd.ExecuteNonQuery <> 0 Then
            With frm_plan_project_gantt_chart
                ' An insert passes Nothing as the second argument, while an update passes the
                ' chart's search text. The form stays open after an insert and is cleared so the
                ' next phase can be entered.
                .Getdata_project_phase(lbl_project_id.Text, Nothing)
            End With
            msg_ok("บันทึกข้อมูลแผนดำเนินการสำเร็จ", "สำเร็จ")
            clear_textbox()
        Else
            msg_confirm("บันทึกข้อมูลแผนดำเนินการไม่สำเร็จ", "แจ้งเตือน")
        End If

    End Sub

    Private Sub update_data()

        Cursor.Current = Cursors.WaitCursor

        connect()

        Sql = "update tbl_plan_project_phase set 
            phase_name=@phase_name,
            description=@description,
            start_date=@start_date,
            end_date=@end_date,
            date_success=@date_success,
            status=@status
            where phase_id=@phase_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@phase_id", lbl_phase_id.Text)
        cmd.Parameters.AddWithValue("@phase_name", Txt_phase_name.Text)
        cmd.Parameters.AddWithValue("@description", "")
        cmd.Parameters.AddWithValue("@start_date", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@end_date", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@date_success", GetdateStart(DateTimePicker3_Succes.Value))
        ' Only the update writes status; the insert leaves that column out.
        cmd.Parameters.AddWithValue("@status", ComboBox_status.Text)

        If cmd.ExecuteNonQuery <> 0 Then
            With frm_plan_project_gantt_chart
                .Getdata_project_phase(lbl_project_id.Text, CleanTextinput(.SearchControl2.Text))
            End With
            msg_ok("แก้ไขข้อมูลดำเนินการสำเร็จ", "สำเร็จ")
            clear_textbox()
            ' After an update the form closes, unlike after an insert.
            Me.Close()
        Else
            msg_confirm("แก้ไขข้อมูลดำเนินการไม่สำเร็จ", "แจ้งเตือน")
        End If

    End Sub

    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_End.ValueChanged
        If DateTimePicker2_End.Focused Then
            ' คำนวณจำนวนวันระหว่างสองวันที่
            Dim startDate As DateTime = DateTimePicker1_Start.Value
            Dim endDate As DateTime = DateTimePicker2_End.Value
            ' อัพเดทข้อความใน Txt_Amont_Day

            If endDate >= startDate Then
                ' คำนวณเฉพาะเมื่อวันที่สิ้นสุดอยู่หลังหรือเท่ากับวันที่เริ่ม
                Dim differenceInDays As Integer = (endDate - startDate).Days
                Txt_Amont_Day.Text = differenceInDays.ToString()
            Else
                ' กำหนดค่าเป็นศูนย์หรือข้อความที่เหมาะสม หากวันที่ไม่ถูกต้อง
                Txt_Amont_Day.Text = "0"
            End If

            ' By default the success date follows the end date.
            DateTimePicker3_Succes.Value = DateTimePicker2_End.Value

        End If
    End Sub
    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        ' ตรวจสอบว่าถ้า focus อยู่ใน TextBox นี้เท่านั้น
        If Txt_Amont_Day.Focused Then
            ' ตรวจสอบให้แน่ใจว่า input เป็นตัวเลข
            Dim number As Integer
            If Integer.TryParse(Txt_Amont_Day.Text, number) Then
                ' ตรวจสอบให้แน่ใจว่าค่าไม่เกินขอบเขตของชนิดข้อมูล Integer
                If number < -10000 OrElse number > 10000 Then ' กำหนดขอบเขตเอง
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Assigning 1 raises TextChanged again while this box still has focus. That
                    ' second pass parses 1 and sets the end date to start plus one day.
                    Txt_Amont_Day.Text = 1 ' ตั้งค่าใหม่ให้เป็นค่าที่ถูกต้อง
                    Txt_Amont_Day.SelectAll()
                Else
                    ' For example, a start of 1 Mar with 7 typed in gives an end date of 8 Mar.
                    DateTimePicker2_End.Value = DateTimePicker1_Start.Value.AddDays(number)
                    DateTimePicker3_Succes.Value = DateTimePicker2_End.Value
                End If
            ElseIf Txt_Amont_Day.Text.Trim() <> "" Then ' ตรวจสอบว่า input ไม่ใช่ค่าว่าง
                MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Txt_Amont_Day.Text = 1 ' ตั้งค่าใหม่ให้เป็นค่าที่ถูกต้อง
                Txt_Amont_Day.SelectAll()
            End If
        End If
    End Sub

End Class
