' Edits an existing project record in TB_Project from a form whose fields are filled elsewhere,
' since clear_textbox empties them and nothing here loads them. Btn_Save_Click validates the
' inputs, checks the name against other projects, asks for confirmation and then calls
' update_data. update_data runs a parameterised UPDATE, refreshes the Gantt chart form and closes
' this form. The end date picker and the day-count textbox keep each other in step, and each
' handler acts only while its own control has focus, so the values they set in each other do not
' bounce back.
Imports System.Data.SqlClient

Public Class frm_plan_project_ad
    Private Sub frm_Test1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    ''' <summary>
    ''' Resets every input, including the project id; with an empty id, saving is refused until
    ''' another id is set.
    ''' </summary>
    Friend Sub clear_textbox()
        lbl_project_id.Text = ""
        Combo_category.Text = ""
        Txt_project_name.Text = ""
        DateTimePicker1_Start.Value = Today
        DateTimePicker2_End.Value = Today
        DateTimePicker3_Succes.Value = Today
        Txt_Amont_Day.Text = "0"
    End Sub
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        'ถ้าข้อมูลยังไม่พร้อม ห้ามบันทึก----------------
        If Combo_category.Text = "" Then
            msg_confirm("กรุณาระบุเขตพื้นที่โครงการ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_project_name.Text = "" Then
            msg_confirm("กรุณาระบุชื่อโครงการ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not IsNumeric(Txt_Amont_Day.Text) Then
            msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' ตรวจสอบส่วนต่างระหว่างวันที่ (วัน)
        Dim diffInDays As Integer = (DateTimePicker2_End.Value - DateTimePicker1_Start.Value).Days
        If diffInDays <= 30 Then
            msg_confirm("แผนงานควรกำหนดวันสิ้นสุดมากกว่า 1 เดือน !", "แจ้งเตือน")
            Exit Sub
        End If
        ' An empty id means there is no record to update, so only editing is possible here.
        If lbl_project_id.Text = "" Then
            msg_confirm("ยังไม่มี project id !", "แจ้งเตือน")
            Exit Sub
        Else
            ' The query text is set in Sql before calling the helpers, which take no arguments.
            Sql = "SELECT PJ_Name FROM TB_Project WHERE pj_Id='" & lbl_project_id.Text.Replace("'", "''") & "'"
            Dim dt_pname As DataTable = cmd_excutedatatable()
            Dim pname As String = dt_pname.Rows(0)("PJ_Name").ToString

            ' The name is checked for duplicates only when it has changed, and rows with the same
            ' id are excluded so the project never conflicts with itself.
            If pname <> Txt_project_name.Text Then
                Sql = "SELECT COUNT(*) FROM TB_Project WHERE PJ_Name='" & Txt_project_name.Text.Replace("'", "''") & "' AND pj_Id<>'" & lbl_project_id.Text.Replace("'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("ชื่อแผนโครงการนี้มีแล้วในระบบ ไม่ควรตั้งชื่อที่ซ้ำกัน !", "แจ้งเตือน")
                    Txt_project_name.Focus()
                    Exit Sub
                End If
            End If
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            update_data()
        End If
    End Sub
    Private Sub update_data()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "update TB_Project set 
            PJ_Category=@PJ_Category,
            PJ_Name=@PJ_Name,
            PJ_Date_Start=@PJ_Date_Start,
            PJ_Date_End=@PJ_Date_End,
            PJ_Date_Success=@PJ_Date_Success,
            PJ_Status=@PJ_Status
            WHERE pj_Id=@pj_Id"
        ' An empty setting selects Cn; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@pj_Id", lbl_project_id.Text)
        cmd.Parameters.AddWithValue("@PJ_Category", Combo_category.Text)
        cmd.Parameters.AddWithValue("@PJ_Name", Txt_project_name.Text)
        ' All three dates pass through the same GetdateStart call before they are stored.
        cmd.Parameters.AddWithValue("@PJ_Date_Start", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@PJ_Date_End", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@PJ_Date_Success", GetdateStart(DateTimePicker3_Succes.Value))
        cmd.Parameters.AddWithValue("@PJ_Status", ComboBox_status.Text)
        ' Zero affected rows means no row had this pj_Id.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูลโครงการไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            ' The chart form's grid and category list are reloaded so it shows the edited values
            ' before this form closes.
            With frm_plan_project_gantt_chart
                .getdata_GridControl1()
                .GetComboCategory_project()
            End With
            msg_ok("แก้ไขข้อมูลโครงการสำเร็จ", "สำเร็จ")
            clear_textbox()
            Me.Close()
        End If
    End Sub

    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) _
        Handles DateTimePicker2_End.ValueChanged
        ' The focus check skips changes made in code, such as those from Txt_Amont_Day_TextChanged
        ' or clear_textbox.
        If DateTimePicker2_End.Focused Then
            Dim dateStart As Date = DateTimePicker1_Start.Value
            Dim dateEnd As Date = DateTimePicker2_End.Value
            If dateEnd >= dateStart Then
                ' For example, a start of Mar 1 and an end of Mar 15 give 14.
                Dim diffDays As Integer = (dateEnd - dateStart).Days
                Txt_Amont_Day.Text = diffDays.ToString()
            Else
                Txt_Amont_Day.Text = "0"
            End If

            ' อัปเดตวันสำเร็จ
            DateTimePicker3_Succes.Value = DateTimePicker2_End.Value
        End If
    End Sub

    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        If Txt_Amont_Day.Focused Then
            Dim days As Integer

            ' ✅ ตรวจสอบว่าเป็นเลขจำนวนเต็ม และอยู่ในช่วงที่กำหนด
            If Integer.TryParse(Txt_Amont_Day.Text, days) Then
                ' Negative values are allowed and move the end date before the start date.
                If days < -10000 OrElse days > 10000 Then
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Clearing the text raises this handler again, but empty text fails TryParse
                    ' and then passes the blank check, so no second message appears.
                    Txt_Amont_Day.Text = "" ' เคลียร์ค่าผิด
                    Exit Sub
                End If

                ' ✅ ถ้าถูกต้อง คำนวณวันที่ใหม่
                DateTimePicker2_End.Value = DateTimePicker1_Start.Value.AddDays(days)
                DateTimePicker3_Succes.Value = DateTimePicker2_End.Value

            Else
                ' ❌ ถ้าไม่ใช่ตัวเลข (และไม่ว่าง)
                If Txt_Amont_Day.Text.Trim() <> "" Then
                    MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Txt_Amont_Day.Text = "" ' เคลียร์ค่าผิด
                End If
            End If
        End If
    End Sub


End Class
