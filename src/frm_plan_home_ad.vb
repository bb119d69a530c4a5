' Form for editing an existing house's build-plan dates and plan status. The start/end pickers and
' the day-count box keep each other in step while the user types, and end changes are copied into
' the completion picker. Btn_Save_Click validates the inputs, asks for confirmation, then calls
' update_data. update_data writes one TB_Home row keyed by lbl_home_id, refreshes the Gantt grid
' on frm_plan_home_gantt_chart and closes the form.
Imports System.Data.SqlClient

Public Class frm_plan_home_ad
    Dim isAdmin As Boolean = (M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้จัดการ" OrElse M_permiss.Division = "Admin")
    Dim User_Permiss As String = Frm_main.Lbl_Username.Text

    Private Sub frm_plan_home_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
    End Sub
    ''' <summary>
    ''' Resets every input to its empty state: no home id, today's dates and a zero day count.
    ''' </summary>
    Friend Sub clear_textbox()
        lbl_home_id.Text = ""
        Txt_project_name.Text = ""
        Txt_home_name.Text = ""

        DateTimePicker1_Start.Value = Today
        DateTimePicker2_End.Value = Today
        DateTimePicker3_Succes.Value = Today
        Txt_Amont_Day.Text = "0"

        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue

    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Txt_project_name.Text = "" Then
            M_cd.msg_confirm("ไม่พบชื่อโครงการ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_home_name.Text = "" Then
            M_cd.msg_confirm("ไม่พบชื่อบ้าน !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not IsNumeric(Txt_Amont_Day.Text) Then
            M_cd.msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The span comes from the pickers, not from Txt_Amont_Day, so the typed count only matters
        ' through the end date it set. An end equal to the start gives 0 days and is rejected.
        Dim days As Integer = (DateTimePicker2_End.Value - DateTimePicker1_Start.Value).Days
        If days <= 0 Then
            M_cd.msg_confirm("แผนงานควรกำหนดวันสิ้นสุดมากกว่า 1 วัน !", "แจ้งเตือน")
            Exit Sub
        End If

        '-------------------------------------------------------------------------
        If lbl_home_id.Text = "" Then
            M_cd.msg_confirm("ยังไม่มี home id !", "แจ้งเตือน")
            Exit Sub
        End If
        '-------------------------------------------------------------------
        If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        '--------------------------------------------------------------------
        update_data()
        '--------


    End Sub
    '-----------------------
    Private Sub update_data()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        ' The form never writes the project or house names; only the three dates and the plan
        ' status are saved.
        M_cd.Sql = "update TB_Home set 
            H_Date_Start=@H_Date_Start,
            H_Date_End=@H_Date_End,
            H_Date_Success=@H_Date_Success,
            H_Status_plan=@H_Status_plan
            WHERE H_ID=@H_ID"

        ' An empty switch setting selects the Cn connection, and any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@H_ID", lbl_home_id.Text)

        M_cd.cmd.Parameters.AddWithValue("@H_Date_Start", M_gn.GetdateStart(DateTimePicker1_Start.Value))
        M_cd.cmd.Parameters.AddWithValue("@H_Date_End", M_gn.GetdateStart(DateTimePicker2_End.Value))
        M_cd.cmd.Parameters.AddWithValue("@H_Date_Success", M_gn.GetdateStart(DateTimePicker3_Succes.Value))
        M_cd.cmd.Parameters.AddWithValue("@H_Status_plan", ComboBox_status.Text)

        ' Zero affected rows means no TB_Home row had this H_ID, so the form stays open with its
        ' values kept.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูลโครงการไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        ' The Gantt grid is reloaded before the form clears and closes, so the chart shows the
        ' saved dates.
        frm_plan_home_gantt_chart.getdata_GridControl1()
        'When saving data is complete, clear the values in the textboxes.
        M_cd.msg_ok("แก้ไขข้อมูลแผนสร้างบ้านสำเร็จ", "สำเร็จ")
        Call clear_textbox()
        Me.Close()

    End Sub
    '--------------------------------
    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_End.ValueChanged
        ' The Focused check limits the update to user edits. When Txt_Amont_Day_TextChanged sets
        ' this picker, the box has focus, so this handler does not overwrite the typed count.
        If Me.DateTimePicker2_End.Focused Then
            Dim startDate As Date = Me.DateTimePicker1_Start.Value
            Dim endDate As Date = Me.DateTimePicker2_End.Value

            ' Example: start on day 1 and end on day 3 gives "2". An end before the start shows
            ' "0" instead of a negative count.
            If endDate >= startDate Then
                Txt_Amont_Day.Text = (endDate - startDate).Days.ToString()
            Else

                Txt_Amont_Day.Text = "0"
            End If
            DateTimePicker3_Succes.Value = DateTimePicker2_End.Value
        End If
    End Sub
    ' เพิ่มจำนวนวัน
    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        ' Only typing reacts here. Clearing the box from code, including the lines below,
        ' re-enters this handler without focus, or with empty text that shows no message.
        If Txt_Amont_Day.Focused Then
            Dim value As Integer

            If Integer.TryParse(Txt_Amont_Day.Text, value) Then
                If value < -10000 OrElse value > 10000 Then
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = ""
                    Return
                Else
                    ' Example: a start of day 1 and a typed 10 move both the end and completion
                    ' pickers to day 11. A negative value moves them before the start, which
                    ' saving later rejects.
                    DateTimePicker2_End.Value = DateTimePicker1_Start.Value.AddDays(value)
                    DateTimePicker3_Succes.Value = DateTimePicker2_End.Value
                End If
            Else
                If Txt_Amont_Day.Text.Trim <> "" Then
                    MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = ""
                End If
            End If
        End If
    End Sub
End Class
