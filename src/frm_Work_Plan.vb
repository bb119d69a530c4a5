' Records, edits and deletes work-plan entries in TB_Work_Plan. Each entry holds a supervisor, an
' employee, a detail text, a status, and perform and closing times. Reset_Text rebuilds the inputs
' for the user's chk_29 permission, then Get_dt_Datagridview lists the perform day's entries in
' DataGridView1. Clicking a row loads that entry by Rows_id and switches Btn_Save to its edit
' caption. Btn_Save_Click then picks Update_TB_Work_Plan or insert_TB_Work_Plan by whether Rows_id
' matches a stored row. After a successful insert, rows ticked in DataGridView2 receive copies of
' the entry, and Fuc_Line_Post_Messege offers to notify each saved employee.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frm_Work_Plan
    Private Foman_id As String
    Private Em_id As String
    Private Supervisor_id As String
    ''' <summary>
    ''' Key of the entry last clicked in DataGridView1, read from its cell 8. Reset_Text sets it to
    ''' an empty string. Btn_Save_Click, Update_TB_Work_Plan and Btn_Delete_List_Click all locate
    ''' their row by this value.
    ''' </summary>
    Private Rows_id As String
    ''' <summary>
    ''' Detail text of the clicked row, read from cell 6; it is only shown in the delete
    ''' confirmation prompt.
    ''' </summary>
    Private Detail As String

    Private Sub frm_Work_Plan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon()
        ' Pickers 2 and 3 hold the perform and closing times, so they show minutes in 24-hour
        ' form; DateTimePicker1 keeps its own format and mirrors picker 2.
        DateTimePicker2.CustomFormat = "d MMMM yyyy HH:mm"
        DateTimePicker2.Format = DateTimePickerFormat.Custom
        DateTimePicker3.CustomFormat = "d MMMM yyyy HH:mm"
        DateTimePicker3.Format = DateTimePickerFormat.Custom


        ' Reset_Text fills the dropdowns and the grid before the grid styling below is applied;
        ' the styling does not depend on their contents.
        Reset_Text()

        '--------------------------------DataGridView_1----------------------
        'Set the DataGridView Font Size
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            'Set the DataGridView Header Font Size
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Fill shares the grid width among the columns, and wrapping lets long detail texts
            ' break across lines inside a cell.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
        '--------------------------------DataGridView_1----------------------

        '--------------------------------DataGridView_2----------------------
        'Set the DataGridView Font Size
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            'Set the DataGridView Header Font Size
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
        '--------------------------------DataGridView_2----------------------
    End Sub

    ''' <summary>
    ''' Keeps picker 1, which is saved as W_date, equal to the perform time. This holds whether
    ''' picker 2 is changed by the user or set from code, such as when a row is loaded.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        DateTimePicker1.Value = DateTimePicker2.Value
    End Sub

    ''' <summary>
    ''' Colours the status box by its text: black for the pending status, blue-violet for the done
    ''' status, and green for any other typed text.
    ''' </summary>
    Private Sub ComboBox_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Status.SelectedIndexChanged
        If ComboBox_Status.Text = "รอดำเนินการ" Then
            ComboBox_Status.ForeColor = Color.Black
        ElseIf ComboBox_Status.Text = "ดำเนินการแล้ว" Then
            ComboBox_Status.ForeColor = Color.BlueViolet
        Else
            ComboBox_Status.ForeColor = Color.Green
        End If
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Reset_Text()
    End Sub


    ''' <summary>
    ''' Returns the form to insert mode and reloads its lists. It clears Rows_id, sets the perform
    ''' and closing pickers to picker 1, and restores the insert caption. It then rebuilds the
    ''' supervisor list and sets the name boxes according to chk_29, refills the status and detail
    ''' dropdowns, and finally reloads DataGridView1.
    ''' </summary>
    Friend Sub Reset_Text()
        Rows_id = ""

        ' When this assignment changes picker 2, its ValueChanged handler writes the same value
        ' back to picker 1, so all three pickers end equal. The closing time therefore starts at
        ' the perform time.
        DateTimePicker2.Value = DateTimePicker1.Value
        DateTimePicker3.Value = DateTimePicker1.Value
        Combo_Supervisor_name.Text = ""
        ComboBox_Em_name.Text = ""
        ComboBox_Detail.Text = ""
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue

        'ค้นหาชื่อหัวหน้า ผู้จัดการ ที่มีสิทธิ์สั่งงานเท่านั้น
        ComboBox_Status.Items.Clear()
        ' Lists only accounts that hold permission code 29. Grouping by user id keeps each person
        ' once even if they have several matching permission rows.
        M_cd.Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName,us.user_id,permiss_code
            from tb_User_Permission_access acc
            inner join tb_User_Account us ON acc.user_id=us.user_id
            where permiss_code='29'
            group by us.user_id,permiss_code,CONCAT_WS(' ', FirstName, LastName) Order by FullName"
        M_cd.cmd_excuteComboBoxAndListBox_Dev(Combo_Supervisor_name)
        Combo_Supervisor_name.Enabled = True

        ' With chk_29, the user may choose any employee and tick extra employees. Without it, both
        ' name boxes are locked to the logged-in user's own supervisor name and full name.
        If M_permiss.HasPermission("chk_29") Then
            'ชื่อหัวหน้า เลือกชื่อตัวเอง
            Combo_Supervisor_name.Text = M_permiss.Supervisor_name

            'ค้นหาชื่อพนักงานทั้งหมด
            M_cd.Sql = "Select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboBox_Em_name)
            ' The employee box defaults to the logged-in user; the extra-employee grid is then
            ' built without this name.
            ComboBox_Em_name.Text = M_permiss.Login_Fullname 'เลือกชื่อตัวเอง
            ComboBox_Em_name.Enabled = True

            ' Only this branch enables the extra-employee tick box; the other branch unticks and
            ' hides it.
            CheckBox1_em_ad.Enabled = True
            'เลือกชื่อพนักงาน เพื่อเพิ่มเพื่อมอบหมายงานให้คนอื่น เพิ่มเติม
            Get_dt_em_Datagridview2()
        Else
            'ชื่อหัวหน้า เลือกชื่อตัวเอง
            Combo_Supervisor_name.Text = M_permiss.Supervisor_name
            Combo_Supervisor_name.Enabled = False

            ComboBox_Em_name.Text = M_permiss.Login_Fullname 'เลือกชื่อตัวเอง
            ComboBox_Em_name.Enabled = False

            ' Btn_Save.Text was set to the insert caption above, so this branch enables the detail
            ' box and the perform date.
            If Btn_Save.Text = "บันทึกข้อมูล" Then
                ComboBox_Detail.Enabled = True
                DateTimePicker2.Enabled = True
            Else
                ComboBox_Detail.Enabled = False
            End If

            ' If the box was ticked, unticking it runs CheckBox1_em_ad_CheckedChanged, which hides
            ' the extra-employee group.
            CheckBox1_em_ad.Checked = False
            CheckBox1_em_ad.Visible = False
        End If

        '----------------------------- dropdow สถานะงาน
        ComboBox_Status.Items.Add("รอดำเนินการ")
        ' The Clear above lets these two fixed values be re-added on every reset without
        ' duplicates. The text chosen here is saved as W_Status unless the user changes it.
        ComboBox_Status.Items.Add("ดำเนินการแล้ว")
        ComboBox_Status.Text = "รอดำเนินการ"


        ' Offers up to 100 distinct earlier detail texts in ascending order as suggestions. Saving
        ' reads the box's Text, so a new detail can still be typed.
        M_cd.Sql = "select Distinct TOP (100) W_detail from TB_Work_Plan Order by W_detail ASC"
        M_cd.cmd_excuteComboBoxAndListBox(ComboBox_Detail)
        ' Runs last because its filter reads picker 2 and the employee name set above.
        Get_dt_Datagridview()
    End Sub
    ''' <summary>
    ''' Checks the supervisor, employee, detail and status boxes in that order and stops at the
    ''' first empty one with a warning. Otherwise it looks Rows_id up in TB_Work_Plan. A found row
    ''' means a clicked entry is being edited, so it confirms and updates. No row means a new entry,
    ''' so it confirms and inserts.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Combo_Supervisor_name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อ หัวหน้างาน !", "แจ้งเตือน")
        ElseIf ComboBox_Em_name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อ ผู้ดำเนินงาน !", "แจ้งเตือน")
        ElseIf ComboBox_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ รายละเอียด !", "แจ้งเตือน")
        ElseIf ComboBox_Status.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ สถานะงาน !", "แจ้งเตือน")
        Else
            ' Doubling single quotes keeps a quote inside Rows_id from ending the SQL string
            ' literal.
            M_cd.Sql = "select * from TB_Work_Plan Where Rows_id='" & Replace(Rows_id, "'", "''") & "'"
            Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
            If DT.Rows.Count > 0 Then
                If M_cd.msg_confirm_YesNo("แก้ไขรายระเอียดเป็น ( " & ComboBox_Detail.Text & " ) ! " & vbCrLf & vbCrLf & " คุณต้องการเปลี่ยนใหม่ ใช่หรือไม่ ?", "แจ้งเตือน") = MsgBoxResult.No Then Exit Sub
                Cursor.Current = Cursors.WaitCursor
                Update_TB_Work_Plan()
            Else
                If M_cd.confirm("คุณต้องการบันทึก ( " & ComboBox_Detail.Text & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Cursor.Current = Cursors.WaitCursor
                insert_TB_Work_Plan()
            End If
        End If
    End Sub
    'ค้นหาชื่อพนักงานเพิ่มเติม
    Private Sub Combo_Supervisor_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Supervisor_name.SelectedIndexChanged
        ' Refreshes only while the box's editor has focus. This skips the change events fired when
        ' Reset_Text or DataGridView1_CellClick set the Text from code.
        If Combo_Supervisor_name.EditorContainsFocus Then
            Get_dt_em_Datagridview2()
        End If
    End Sub
    Private Sub ComboBox_Em_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Em_name.SelectedIndexChanged
        If ComboBox_Em_name.EditorContainsFocus Then
            Get_dt_em_Datagridview2()
        End If
    End Sub
    Private Sub CheckBox1_em_ad_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_em_ad.CheckedChanged
        GroupBox2_em_name_show()
    End Sub
    ''' <summary>
    ''' Shows the extra-employee group only while the box is ticked and Btn_Save has the insert
    ''' caption, and reloads its list then. Unticking always hides it.
    ''' </summary>
    Private Sub GroupBox2_em_name_show()
        If CheckBox1_em_ad.Checked Then
            If Btn_Save.Text = "บันทึกข้อมูล" Then
                GroupBox2_em_name.Visible = True
                SplitterControl1.Visible = True
                Get_dt_em_Datagridview2()
            End If
        Else
            GroupBox2_em_name.Visible = False
            SplitterControl1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills DataGridView2 with every account except the current employee, sorted by division and
    ''' then by name. Cell 0 holds a 1-based number, cell 1 the division and cell 2 the full name.
    ''' Cell 3 is the tick read by insert_TB_Work_Plan.
    ''' </summary>
    Friend Sub Get_dt_em_Datagridview2()
        Cursor.Current = Cursors.WaitCursor
        ' Excluding the name in ComboBox_Em_name keeps that person from being ticked for a second
        ' copy, since the main insert already writes their entry.
        M_cd.Sql = "Select Division,CONCAT_WS(' ', FirstName, LastName) AS FullName , Supervisor_name from tb_User_Account Where CONCAT_WS(' ', FirstName, LastName) <>'" & Replace(ComboBox_Em_name.Text, "'", "''") & "' order by Division,CONCAT_WS(' ', FirstName, LastName)"
        Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
        With DataGridView2
            ' Clearing drops every earlier tick, so changing the employee or supervisor means
            ' extra employees must be ticked again.
            .Rows.Clear()
            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    ' Each pass adds one row; because the grid was cleared first, the new row's
                    ' index equals i.
                    .Rows.Add(1)
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = DT.Rows(i)("Division").ToString
                    .Rows(i).Cells(2).Value = DT.Rows(i)("FullName").ToString
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' Inserts one entry for the employee in ComboBox_Em_name from the current inputs. On success
    ''' it refreshes the other open forms, reports success and offers a notification. It then writes
    ''' a copy for each ticked DataGridView2 row and finally resets the form.
    ''' </summary>
    Private Sub insert_TB_Work_Plan()
        M_cd.connect()
        M_cd.Sql = "insert into TB_Work_Plan (W_date,W_supervisor_name,W_em_name,W_Perform_date,W_Closing_date,W_detail,W_Status,W_success_date) values(@W_date,@W_supervisor_name,@W_em_name,@W_Perform_date,@W_Closing_date,@W_detail,@W_Status,@W_success_date)"
        ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn; any other value
        ' selects M_cd.Cn2. Update_TB_Work_Plan and the copy loop below use the same switch.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("W_date", SqlDbType.Date).Value = DateTimePicker1.Value
        M_cd.cmd.Parameters.AddWithValue("W_supervisor_name", Combo_Supervisor_name.Text)
        M_cd.cmd.Parameters.AddWithValue("W_em_name", ComboBox_Em_name.Text)
        M_cd.cmd.Parameters.AddWithValue("W_Perform_date", SqlDbType.DateTime).Value = DateTimePicker2.Value
        M_cd.cmd.Parameters.AddWithValue("W_Closing_date", SqlDbType.DateTime).Value = DateTimePicker3.Value
        M_cd.cmd.Parameters.AddWithValue("W_detail", ComboBox_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("W_Status", ComboBox_Status.Text)

        ' W_success_date receives the same closing time as W_Closing_date. Update_TB_Work_Plan
        ' does not include this column, so an edit leaves it unchanged.
        M_cd.cmd.Parameters.AddWithValue("W_success_date", SqlDbType.DateTime).Value = DateTimePicker3.Value

        ' ExecuteNonQuery returns the number of affected rows, so 0 means nothing was inserted and
        ' the follow-up steps are skipped.
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' The form is reset only after the extra inserts below, which read its inputs and ticks.
            ' These are default form instances, and they are refreshed only while visible.
            If frm_Calendar_Work.Visible = True Then
                frm_Calendar_Work.Calendar_Reset_dt()
            End If
            If frm_Work_Plan_List.Visible = True Then
                frm_Work_Plan_List.Get_dt_Datagridview()
            End If
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The main employee is offered a notification before any copies are written.
            Fuc_Line_Post_Messege(ComboBox_Em_name.Text)

            'ถ้าเลือกพนักงานเพิ่มเพื่อมอบหมายงานให้
            If CheckBox1_em_ad.Checked Then
                With DataGridView2
                    If .Rows.Count > 0 Then
                        Dim checks As Integer = 0
                        For j As Integer = 0 To .Rows.Count - 1
                            ' Cells in the tick column that were never touched hold Nothing, which
                            ' does not compare equal to True, so only ticked rows are counted.
                            If .Rows(j).Cells(3).Value = True Then
                                checks += 1
                            End If
                        Next
                        If checks > 0 Then

                            ' Shows how many rows are ticked; for example, three ticks show 3 and
                            ' lead to three more inserts. Declining resets the form and exits, and
                            ' the main entry already saved stays in place.
                            If M_cd.confirm("มีรายชื่อที่ถูกเลือกเพิ่ม ( " & checks & " ) คุณต้องการบันทึกรายการที่เลือใว้ด้วย  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                                Reset_Text()
                                Exit Sub
                            End If

                            For i As Integer = 0 To .Rows.Count - 1
                                If .Rows(i).Cells(3).Value = True Then
                                    Dim fullname As String = .Rows(i).Cells(2).Value

                                    ' Each copy reconnects and builds a fresh command with the
                                    ' same supervisor, times, detail and status as the main entry;
                                    ' only W_em_name changes to the row's name.
                                    M_cd.connect()
                                    M_cd.Sql = "insert into TB_Work_Plan (W_date,W_supervisor_name,W_em_name,W_Perform_date,W_Closing_date,W_detail,W_Status,W_success_date) values(@W_date,@W_supervisor_name,@W_em_name,@W_Perform_date,@W_Closing_date,@W_detail,@W_Status,@W_success_date)"
                                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                                    Else
                                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                                    End If
                                    M_cd.cmd.Parameters.Clear()
                                    M_cd.cmd.Parameters.AddWithValue("W_date", SqlDbType.Date).Value = DateTimePicker1.Value
                                    M_cd.cmd.Parameters.AddWithValue("W_supervisor_name", Combo_Supervisor_name.Text)
                                    M_cd.cmd.Parameters.AddWithValue("W_em_name", fullname)
                                    M_cd.cmd.Parameters.AddWithValue("W_Perform_date", SqlDbType.DateTime).Value = DateTimePicker2.Value
                                    M_cd.cmd.Parameters.AddWithValue("W_Closing_date", SqlDbType.DateTime).Value = DateTimePicker3.Value
                                    M_cd.cmd.Parameters.AddWithValue("W_detail", ComboBox_Detail.Text)
                                    M_cd.cmd.Parameters.AddWithValue("W_Status", ComboBox_Status.Text)

                                    M_cd.cmd.Parameters.AddWithValue("W_success_date", SqlDbType.DateTime).Value = DateTimePicker3.Value

                                    ' A failed extra insert is passed over silently. Each success
                                    ' notifies that employee.
                                    If M_cd.cmd.ExecuteNonQuery() = 0 Then
                                    Else
                                        Fuc_Line_Post_Messege(fullname)

                                        ' Moving the current cell to the saved row scrolls it into
                                        ' view as the loop advances.
                                        .CurrentCell = .Rows(i).Cells(2)

                                    End If
                                End If
                            Next
                            ' Unticking runs the checkbox handler, which hides the extra-employee
                            ' group before Reset_Text rebuilds the form.
                            CheckBox1_em_ad.Checked = False
                        End If
                    End If
                End With
            End If
            Reset_Text()

        End If
    End Sub

    ''' <summary>
    ''' Recomputes the delete item each time the menu opens. It starts disabled with the restricted
    ''' caption, and only chk_29 holders get it enabled with the plain caption.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Delete_List.Enabled = False
        Btn_Delete_List.Text = "1. ลบรายการ(จำกัดสิทธิ์ผู้สั่งงานแผนงานคนอื่นได้)"
        If M_permiss.HasPermission("chk_29") Then
            Btn_Delete_List.Enabled = True
            Btn_Delete_List.Text = "1. ลบรายการ"
        Else
        End If
    End Sub

    ''' <summary>
    ''' Rewrites every edited column of the row whose Rows_id was loaded by DataGridView1_CellClick.
    ''' On success it reloads this grid and any visible calendar or list form, and resets the form
    ''' before showing success.
    ''' </summary>
    Private Sub Update_TB_Work_Plan()
        M_cd.connect()
        M_cd.Sql = "Update TB_Work_Plan Set W_date=@W_date,W_supervisor_name=@W_supervisor_name,W_em_name=@W_em_name,W_Perform_date=@W_Perform_date,W_Closing_date=@W_Closing_date,W_detail=@W_detail,W_Status=@W_Status Where Rows_id=@Rows_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("W_date", SqlDbType.Date).Value = DateTimePicker1.Value
        M_cd.cmd.Parameters.AddWithValue("W_supervisor_name", Combo_Supervisor_name.Text)
        M_cd.cmd.Parameters.AddWithValue("W_em_name", ComboBox_Em_name.Text)
        M_cd.cmd.Parameters.AddWithValue("W_Perform_date", SqlDbType.DateTime).Value = DateTimePicker2.Value
        M_cd.cmd.Parameters.AddWithValue("W_Closing_date", SqlDbType.DateTime).Value = DateTimePicker3.Value
        M_cd.cmd.Parameters.AddWithValue("W_detail", ComboBox_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("W_Status", ComboBox_Status.Text)
        ' Rows_id is passed as a parameter here, so no quote doubling is needed, unlike the
        ' concatenated lookups elsewhere.
        M_cd.cmd.Parameters.AddWithValue("Rows_id", Rows_id)

        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_dt_Datagridview()
            If frm_Calendar_Work.Visible = True Then
                frm_Calendar_Work.Calendar_Reset_dt()
            End If
            If frm_Work_Plan_List.Visible = True Then
                frm_Work_Plan_List.Get_dt_Datagridview()
            End If
            Reset_Text()
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub
    'Get รายการที่ต้องดำเนินการ วัน เวลา และชื่อพนักงาน
    Friend Sub Get_dt_Datagridview()
        ' Lists the entries whose perform date, formatted as yyyy-MM-dd, equals
        ' M_gn.GetdateStart(DateTimePicker2.Value). Users without chk_29 see only rows whose
        ' W_em_name equals the employee box.
        Cursor.Current = Cursors.WaitCursor
        'Check Permiss
        If M_permiss.HasPermission("chk_29") Then
            ' The filter formats the date with the EN culture, while the four display columns use
            ' TH, so only the shown date texts follow the Thai culture.
            M_cd.Sql = "select FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH,FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time ,* from TB_Work_Plan Where " & "FORMAT(W_Perform_date,'yyyy-MM-dd','EN')='" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        Else
            M_cd.Sql = "select FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH,FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time ,* from TB_Work_Plan Where " & "FORMAT(W_Perform_date,'yyyy-MM-dd','EN')='" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND W_em_name='" & Replace(ComboBox_Em_name.Text, "'", "''") & "'"
        End If
        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            If Dt.Rows.Count > 0 Then
                ' The pickers take the first row's values. Setting picker 2 copies its value into
                ' picker 1 through the ValueChanged handler, so picker 1 ends with W_Perform_date
                ' even where W_date differs.
                DateTimePicker1.Value = Dt.Rows(0)("W_date").ToString
                DateTimePicker2.Value = Dt.Rows(0)("W_Perform_date").ToString
                DateTimePicker3.Value = Dt.Rows(0)("W_Closing_date").ToString

                For i As Integer = 0 To Dt.Rows.Count - 1
                    .Rows.Add(1)
                    .Rows(i).Height = 25
                    ' Cell 0 is left empty. Cells 1 to 8 get the row number, names, the
                    ' date-and-time texts, detail, status and Rows_id; DataGridView1_CellClick
                    ' reads cells 6 and 8.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = Dt.Rows(i)("W_supervisor_name").ToString
                    .Rows(i).Cells(3).Value = Dt.Rows(i)("W_em_name").ToString
                    .Rows(i).Cells(4).Value = Dt.Rows(i)("W_Perform_dateTH").ToString & " " & Dt.Rows(i)("W_Perform_date_Time").ToString

                    .Rows(i).Cells(5).Value = Dt.Rows(i)("W_Closing_dateTH").ToString & " " & Dt.Rows(i)("W_Closing_date_Time").ToString

                    .Rows(i).Cells(6).Value = Dt.Rows(i)("W_detail").ToString
                    .Rows(i).Cells(7).Value = Dt.Rows(i)("W_Status").ToString
                    .Rows(i).Cells(8).Value = Dt.Rows(i)("Rows_id").ToString

                    ' The grid colours status differently from the status box: red for pending,
                    ' blue for done, and green for anything else.
                    If Dt.Rows(i)("W_Status").ToString = "รอดำเนินการ" Then
                        .Rows(i).Cells(7).Style.ForeColor = Color.Red
                    ElseIf Dt.Rows(i)("W_Status").ToString = "ดำเนินการแล้ว" Then
                        .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                    Else
                        .Rows(i).Cells(7).Style.ForeColor = Color.Green
                    End If

                    ' Leaves the current cell on the last row listed.
                    .CurrentCell = .Rows(i).Cells(2)
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Ignores clicks on the header row. It stores the clicked Rows_id and Detail, and pops the
    ''' context menu at the mouse when the column header is "...". It then reloads the full row from
    ''' TB_Work_Plan into the inputs and switches Btn_Save to the edit caption.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim DT As DataTable
        With DataGridView1
            Rows_id = .Rows(e.RowIndex).Cells(8).Value
            Detail = .Rows(e.RowIndex).Cells(6).Value

            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim cp As Point = New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(cp)
            End If
        End With

        M_cd.Sql = "select * from TB_Work_Plan Where Rows_id='" & Replace(Rows_id, "'", "''") & "'"
        DT = M_cd.cmd_excuteTeDataTable()
        If DT.Rows.Count > 0 Then
            ' As in Get_dt_Datagridview, setting picker 2 overwrites picker 1 through its handler.
            DateTimePicker1.Value = DT.Rows(0)("W_date").ToString
            DateTimePicker2.Value = DT.Rows(0)("W_Perform_date").ToString
            DateTimePicker3.Value = DT.Rows(0)("W_Closing_date").ToString
            Combo_Supervisor_name.Text = DT.Rows(0)("W_supervisor_name").ToString
            ComboBox_Em_name.Text = DT.Rows(0)("W_em_name").ToString
            ComboBox_Detail.Text = DT.Rows(0)("W_detail").ToString
            ComboBox_Status.Text = DT.Rows(0)("W_Status").ToString

            Btn_Save.Text = "แก้ไขข้อมูล"
            Btn_Save.ForeColor = Color.Red
        End If

        'Check Permiss
        If M_permiss.HasPermission("chk_29") Then
            ' Only chk_29 holders may change the detail and the dates. The closing-time picker and
            ' the status box stay editable in both cases.
            ComboBox_Detail.Enabled = True
            DateTimePicker1.Enabled = True
            DateTimePicker2.Enabled = True
        Else
            ComboBox_Detail.Enabled = False
            DateTimePicker1.Enabled = False
            DateTimePicker2.Enabled = False
        End If

        ' Copies to extra employees are only made for new entries, so the tick box is cleared and
        ' disabled. GroupBox2_em_name_show then hides the group.
        CheckBox1_em_ad.Checked = False
        CheckBox1_em_ad.Enabled = False
        GroupBox2_em_name_show()
    End Sub

    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click

        ' Confirms using the detail text stored by the last row click, then deletes by the stored
        ' Rows_id and reloads this grid on success.
        If M_cd.confirm("คุณต้องการลบรายการ ( " & Detail & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        M_cd.Sql = "delete from TB_Work_Plan Where Rows_id='" & Replace(Rows_id, "'", "''") & "'"
        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_confirm("ลบรายการข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_dt_Datagridview()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless M_gn.InternetConnecttion() is true and the employee's account has
    ''' Line_Post_ON_OFF set to "1". It builds a message from the first entry for that employee on
    ''' picker 2's day and shows it for confirmation. On Yes it sends with the account's stored user
    ''' id and token. It returns Em_name unchanged.
    ''' </summary>
    Public Function Fuc_Line_Post_Messege(Em_name As String) As String
        If M_gn.InternetConnecttion() Then
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select * from tb_User_Account Where CONCAT_WS(' ', FirstName, LastName)='" & Replace(Em_name, "'", "''") & "'"
            Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable()
            If Dt.Rows(0)("Line_Post_ON_OFF").ToString = "1" Then

                Dim Line_Token As String = Dt.Rows(0)("Line_Token").ToString
                Dim Line_Userid As String = Dt.Rows(0)("Line_Userid").ToString

                Try
                    M_cd.Sql = "select FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH,FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time ,* from TB_Work_Plan Where " & "FORMAT(W_Perform_date,'yyyy-MM-dd','EN')='" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND W_em_name='" & Replace(Em_name, "'", "''") & "'"
                    Dim Dt2 As DataTable = M_cd.cmd_excuteTeDataTable()
                    ' Heading, perform day, time range and status go on separate lines. The detail
                    ' follows the closing time with no separator, so a 09:00 start and a 10:30
                    ' close give "09:00-10:30" directly followed by the detail.
                    Dim Line_messages As String = String.Format("{0}", Environment.NewLine & "(มีแผนปฎิบัติงาน)" & Environment.NewLine & "วันที่ดำเนินการ : " & Dt2.Rows(0)("W_Perform_dateTH").ToString & Environment.NewLine & "รายละเอียด : เวลา " & Dt2.Rows(0)("W_Perform_date_Time").ToString & "-" & Dt2.Rows(0)("W_Closing_date_Time").ToString & Dt2.Rows(0)("W_detail").ToString & Environment.NewLine & "สถานะ : " & Dt2.Rows(0)("W_Status").ToString)

                    ' MsgBox returns a MsgBoxResult; stored as an Integer, it is compared with Yes
                    ' below.
                    Dim line_Msg As Integer = MsgBox("ส่งข้อความทางไลน์แจ้งไปยัง(" & Em_name & ")" & vbCrLf & vbCrLf & Line_messages & vbCrLf & vbCrLf & "คุณต้องการดำเนินการ ใช่หรือไม่ ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                    If line_Msg = MsgBoxResult.Yes Then
                        Dim returns As String = M_gn.line_messaging_api(Line_Userid, Line_messages, Line_Token)
                    End If
                Catch ex As Exception
                    ' Any exception raised while building or sending the message is caught here.
                    ' The cursor is restored before the error is shown, so the wait cursor does
                    ' not remain.
                    Cursor.Current = Cursors.Default
                    M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                End Try
            End If
        End If
        Return Em_name
    End Function
End Class
