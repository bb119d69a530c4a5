''' <summary>
''' Lists home inspections filtered by project, inspector, an inspection date range and how many
''' days remain until the appointment, and sends a LINE message about each row the user ticks. Load
''' fills the two filter combo boxes, styles the grid and calls Get_datagridview, which builds a
''' WHERE clause, fills one grid row per inspection and appends a final "select all" row. Clicking
''' the tick column on that final row flips every tick, and the CheckBox_all field remembers which
''' way the last flip went. Btn_Line_Post_Click sends a message for each ticked row, increments that
''' inspection's line_post counter and then rebuilds the grid through Get_datagridview.
''' </summary>
Public Class frm_inspection_LinePost
    ''' <summary>
    ''' Select-all toggle state: 0 means the next select-all click ticks every row, and 1 means it
    ''' clears them. Get_datagridview does not reset it, so after a refresh the next click may clear
    ''' ticks instead of setting them.
    ''' </summary>
    Dim CheckBox_all As Integer

    Private Sub frm_inspection_LinePost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor ' ให้เมาส์ขึ้นเป็นสัญลักษณ์กำลังโหลด
        ' โหลดข้อมูล โครงการ ลงคอมบ๊อก
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' The query reaches the helper through the shared Sql variable, so Sql must be assigned
        ' immediately before each call.
        cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        ' The "ทั้งหมด" (all) entry is added after the distinct names, and Get_datagridview treats
        ' this exact text as "no project filter".
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"
        ' โหลดข้อมูล ชื่อผู้ตรวจสอบ ลงคอมบ๊อก
        Sql = "SELECT Distinct inspector_name as EM_Name FROM TB_Home_inspection ORDER BY inspector_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_EM_Name)
        Combo_EM_Name.Items.Add("ทั้งหมด")
        ' As with the project box, "ทั้งหมด" here means no inspector filter in Get_datagridview.
        Combo_EM_Name.Text = "ทั้งหมด"
        ' กำหนดรูปแบบ datagridview
        With DataGridView1
            .Font = New Font("Tahoma", 10.0, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10.0, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.ForeColor = Color.Black
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            ' ตั้งค่าความกว้างของแต่ละคอลัมน์เพื่อให้สามารถแสดงได้เต็มความกว้าง
            .Columns(0).Width = 50

        End With

        ' Initial load with the default filters: all projects, all inspectors and the current
        ' picker and day values.
        Call Get_datagridview()
    End Sub

    ''' <summary>
    ''' A project change reloads the grid at once, but an inspector change only takes effect when
    ''' Btn_Search is clicked.
    ''' </summary>
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        Call Get_datagridview()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_datagridview()
    End Sub

    ' กำหนดรูปแบบ datagridview ----------------------------------------------------------------------------------------------------
    Friend Sub Get_datagridview()
        Cursor.Current = Cursors.WaitCursor ' ให้เมาส์ขึ้นเป็นสัญลักษณ์กำลังโหลด
        Try
            ' เงื่อนไขวันที่
            Dim Day As Integer = CInt(NumericUpDown_day.Text)
            ' Keeps inspections whose appointment is at most Day days away, which includes past
            ' appointments with negative values, and whose inspection_date lies between the two
            ' pickers. For example, Day = 7 keeps an appointment 3 days ahead or 2 days past, but
            ' drops one 10 days ahead.
            Dim DateStart As String = "DATEDIFF(DAY, GETDATE(), Ti.appointment_date) <= '" & CStr(Day) & "' AND Ti.inspection_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

            ' เงื่อนไข  โครงการ
            Dim Qh_Name As String = ""  'ถ้าเลือกทุกโครงการ
            If Not Combo_Project_Name.Text = "ทั้งหมด" Then
                ' Single quotes are doubled so that a name containing an apostrophe stays a valid
                ' SQL literal.
                Qh_Name = " AND Tpj.PJ_Name='" & Combo_Project_Name.Text.Replace("'", "''") & "'" 'ถ้าเลือกโครงการเฉพาะ
            End If

            ' เงื่อนไข  พนักงาน
            Dim Qem_Name As String = ""  'ถ้าเลือกทุกคน
            If Not Combo_EM_Name.Text = "ทั้งหมด" Then
                Qem_Name = " AND Ti.inspector_name='" & Combo_EM_Name.Text.Replace("'", "''") & "'" 'ถ้าเลือกเฉพาะคน
            End If

            ' The date clause is always present, so both optional filters can start with " AND ".
            Dim QW As String = DateStart & Qh_Name & Qem_Name

            ' The OUTER APPLY takes at most one image per inspection, so each inspection fills
            ' one grid row.
            Sql = String.Format("SELECT Ti.inspection_id, Ti.H_ID, Ti.owner_name, 
                Ti.location, Ti.inspector_name, Ti.inspection_date,Ti.appointment_date,
                Ti.remarks, Ti.checklist_name,Ti.line_post, 
                Ti.checklist_description, Ti.checklist_status, Ti.created_at,
                Timg.image_id, Timg.image_path, Timg.uploaded_at,
                Th.H_Name,Th.H_Detail,Tpj.PJ_Name,
				DATEDIFF(DAY, GETDATE(), Ti.appointment_date) AS DaysUntilAppointment
                FROM dbo.TB_Home_inspection AS Ti 
                OUTER APPLY (SELECT TOP 1 Tim.image_id, Tim.image_path, Tim.uploaded_at
                    FROM dbo.TB_Home_inspection_images AS Tim
                    WHERE Tim.inspection_id = Ti.inspection_id
                    ORDER BY Tim.image_id) AS Timg
                INNER JOIN TB_Home Th ON Ti.H_ID=Th.H_ID
                INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID
                WHERE {0}", QW)

            ' cmd_excuteTeDataTable runs the query held in Sql. The grid is then cleared and
            ' rebuilt, which also drops any ticks from the previous load.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With DataGridView1
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' เลือกแถว
                    .Rows.Add()
                    ' ความสูงของแต่ละแถว
                    .Rows(i).Height = 40
                    ' Column 0 holds a 1-based running number. The appended select-all row leaves
                    ' it empty, and DataGridView1_CellClick uses that to recognise the row.
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = FormatDateTH(CDate(dt.Rows(i)("inspection_date"))).ToString
                    ' Column 2 carries inspection_id, which Btn_Line_Post_Click reads to re-query
                    ' each ticked inspection.
                    .Rows(i).Cells(2).Value = dt.Rows(i)("inspection_id").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("PJ_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("H_Name").ToString & " " & dt.Rows(i)("H_Detail").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("owner_name").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("checklist_name").ToString

                    .Rows(i).Cells(7).Value = dt.Rows(i)("checklist_description").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("checklist_status").ToString

                    .Rows(i).Cells(9).Value = FormatDateTH(CDate(dt.Rows(i)("appointment_date"))).ToString
                    .Rows(i).Cells(10).Value = dt.Rows(i)("line_post").ToString

                    ' เช็คมีการใส่ค่า appointment_date ที่เป็นค่าวันปัจจุบันมั๊ย
                    If Not IsDBNull(dt.Rows(i)("DaysUntilAppointment")) Then
                        ' DaysUntilAppointment is appointment_date minus today in whole days, so a
                        ' negative value means the appointment has passed.
                        Dim daysRemaining As Integer = Convert.ToInt32(dt.Rows(i)("DaysUntilAppointment"))

                        ' Create a new DataGridViewTextBoxCell for the appointment date
                        Dim newCell As New DataGridViewTextBoxCell()
                        ' Cell 9 is replaced by a fresh text cell holding the same formatted date,
                        ' and its fore colour is then set according to the remaining days.
                        newCell.Value = FormatDateTH(CDate(dt.Rows(i)("appointment_date"))).ToString

                        ' Set color based on days remaining
                        If daysRemaining < 0 Then
                            ' A past appointment, for example -3 days, is shown in gray. After the
                            ' replacement, if the row holds more cells than the grid has columns,
                            ' the cell at index 10 is removed.
                            .Rows(i).Cells(9) = newCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(10)
                            .Rows(i).Cells(9).Style.ForeColor = Color.Gray
                        ElseIf daysRemaining < 2 Then
                            ' An appointment today or tomorrow (0 or 1 days) is shown in red.
                            .Rows(i).Cells(9) = newCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(10)
                            .Rows(i).Cells(9).Style.ForeColor = Color.Red
                        Else
                            ' An appointment 2 or more days ahead is shown in black.
                            .Rows(i).Cells(9) = newCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(10)
                            .Rows(i).Cells(9).Style.ForeColor = Color.Black
                        End If

                    End If
                    ' ถ้าส่งไลน์ให้เปลี่ยนสี
                    If CDbl(dt.Rows(i)("line_post")) > 0 Then
                        ' A green background marks inspections that have been sent at least once,
                        ' since line_post counts the sends.
                        .Rows(i).Cells(10).Style.BackColor = Color.LightGreen
                    End If

                Next

                Dim row_tot As Integer
                row_tot = .Rows.Count
                ' A summary row is appended after the data rows. Its index equals the number of
                ' data rows, so row_tot points to it.
                .Rows.Add(1)
                .Rows(row_tot).Height = 25

                .Rows(row_tot).Cells(10).Value = "เลือกทั้งหมด"
                ' Making a cell of the last row current scrolls the grid to the bottom.
                .CurrentCell = .Rows(row_tot).Cells(10) ''เป็นการเลื่อน scle ไปที่แถวสุดท้าย
                For i As Integer = 0 To .Columns.Count - 1
                    .Rows(row_tot).Cells(i).Style.BackColor = Color.LightGray
                Next
            End With

        Catch ex As Exception
            ' Any failure in building or reading the query ends here, and rows filled before the
            ' error stay in the grid.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ' ติ๊กเลือกทุกเซลที่สนใจใน datagridveiw
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        With DataGridView1
            ' Only clicks in the column whose header text is "เลือก" (select) are handled.
            If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                ' Checks whether column 0 of the clicked row is Nothing, DBNull or empty. That is
                ' true for the appended select-all row, so only a click there toggles all ticks.
                If Not (.Rows(e.RowIndex).Cells(0).Value IsNot Nothing AndAlso Not IsDBNull(.Rows(e.RowIndex).Cells(0).Value)) OrElse .Rows(e.RowIndex).Cells(0).Value.ToString = "" Then ' เลือกบรรทัด
                    If CheckBox_all = 0 Then
                        ' ลูปและตั้งค่าให้ติ๊กได้ทั้งหมดใน datagridview
                        For i As Integer = 0 To .RowCount - 1
                            ' Column 11 is the tick column. The loop covers every row, including
                            ' the select-all row itself.
                            .Rows(i).Cells(11).Value = True ' คอลัมน์ที่ 11 เท่ากับติ๊กถูก true
                        Next
                        CheckBox_all = 1
                    Else
                        ' ลูปและไม่ให้ติ๊กทั้งหมดใน datagridview 
                        For i As Integer = 0 To .RowCount - 1
                            .Rows(i).Cells(11).Value = False 'ไม่คลิกถูก
                        Next
                        CheckBox_all = 0
                    End If
                End If
            End If
        End With

    End Sub

    ' กดปุ่มส่งข้อความไลน์ ---------------------------------------------------------------------------------------------------------
    Private Sub Btn_Line_Post_Click(sender As Object, e As EventArgs) Handles Btn_Line_Post.Click
        Dim row_select As Integer = 0
        Dim CheckBox As Integer = 11
        With DataGridView1
            If .Rows.Count > 0 Then
                ' Stops at Count - 2 so the appended select-all row is never counted or sent.
                For i As Integer = 0 To .Rows.Count - 2 ' - 2  เพื่อไม่ให้เลขจำนวนแถว นับรวมแถวเลือกทั้งหมดตัวสุดท้าย
                    ' ถ้าติ๊กเลือกช่อง  เพิ่มเลขตัวนับ
                    If .Rows(i).Cells(CheckBox).Value = True Then
                        row_select = row_select + 1
                    End If
                Next
                If row_select < 1 Then
                    msg_confirm("กรุณาเช็คเลือกรายการที่ต้องการส่ง !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Connectivity is checked once against the configured LINE messaging URL, before
                ' anything is sent.
                If Not InternetConnecttion(My.Settings.Line_Messaging_Url) Then
                    msg_confirm("กรุณาเชื่อต่ออินเทอร์เน็ต !", "แจ้งเตือน")
                    Exit Sub
                End If
            Else
                msg_confirm("ไม่มีรายการ !", "แจ้งเตือน")
                Exit Sub
            End If
        End With

        ' ถามยืนยัน
        If confirm("มีจำนวนรายการ (" & row_select & ")" & vbCrLf & " คุณต้องการส่งการแจ้งเตือนทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor ' ให้เมาส์ขึ้นเป็นสัญลักษณ์กำลังโหลด
        With DataGridView1
            ' วนลูปดูเซลทั้งหมดที่ติ๊กเลือก
            For i As Integer = 0 To .Rows.Count - 2 'จำนวนแถว - 2
                ' Each ticked row is processed independently: it is re-queried, checked against
                ' the inspector's LINE settings, messaged and counted.
                If .Rows(i).Cells(CheckBox).Value = True Then ' 11 เลขคอลัมน์

                    ' ค้นหาไลน์ไทเคนในทะเบียนพนักงาน
                    Try
                        '  ดึงข้อมูลการตรวจ
                        Dim inspection_id As String = .Rows(i).Cells(2).Value ' อ้างอิง IN ใบตรวจ

                        ' The inspector's account is matched by comparing trimmed inspector_name
                        ' with the trimmed first name plus last name. The images join is not
                        ' limited to one row, so only the first returned row is used.
                        Sql = String.Format("SELECT Ti.inspection_id, Ti.H_ID, Ti.owner_name, 
                            Ti.location, Ti.inspector_name, Ti.inspection_date, 
                            Ti.remarks, Ti.checklist_name,Ti.line_post, 
                            Ti.checklist_description, Ti.checklist_status, Ti.created_at,
                            Timg.image_id, Timg.image_path, Timg.uploaded_at,
                            Th.H_Name,Th.H_Detail,Tpj.PJ_Name,Ti.appointment_date,
			                DATEDIFF(DAY, GETDATE(), Ti.appointment_date) AS DaysUntilAppointment,
			                CONCAT_WS(' ', Tus.FirstName, Tus.LastName) AS FullName,
			                tus.Line_Post_ON_OFF,Tus.Line_Token,Tus.Line_Userid
                            FROM dbo.TB_Home_inspection AS Ti 
                            LEFT OUTER JOIN dbo.TB_Home_inspection_images AS Timg ON Ti.inspection_id = Timg.inspection_id
                            INNER JOIN TB_Home Th ON Ti.H_ID=Th.H_ID
                            INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID
			                LEFT JOIN tb_User_Account tus 
			                ON RTRIM(LTRIM(Ti.inspector_name)) = RTRIM(LTRIM(tus.FirstName + ' ' + tus.LastName))
                        WHERE Ti.inspection_id='" & inspection_id.Replace("'", "''") & "'")

                        Dim dt As DataTable = cmd_excuteTeDataTable()
                        If dt.Rows.Count > 0 Then
                            Dim row As DataRow = dt.Rows(0)

                            ' อ่านไลน์ไทเคน ตรวจสอบพนักงาน
                            Dim firstName As String = row("FullName").ToString
                            Dim Line_Post_ON_OFF As String = row("Line_Post_ON_OFF").ToString

                            ' Sending happens only when the matched account has Line_Post_ON_OFF
                            ' equal to "1". Otherwise a warning is shown and the loop continues
                            ' with the next ticked row.
                            If Line_Post_ON_OFF = "1" Then

                                ' อ่านไลน์ไทเคน
                                Dim Line_Token As String = row("Line_Token").ToString

                                ' อ่านไลน์ไอดี
                                Dim Line_Userid As String = row("Line_Userid").ToString

                                ' ถ้าไลน์ไอดีพร้อมใช้งาน แสดงว่าใช้งานปกติ
                                If Not String.IsNullOrEmpty(row("Line_Userid").ToString) AndAlso row("Line_Userid").ToString.Length > 20 Then

                                    Dim messagePost As String = String.Format("{0}", "(มีการนัดหมายสรวจสอบบ้าน)" & Environment.NewLine & "โครงการ : " & row("PJ_Name").ToString & Environment.NewLine &
                                    "ชื่อบ้าน : " & row("H_Name").ToString & Environment.NewLine &
                                     "วันที่นัด : " & FormatDateTH(CDate(row("appointment_date"))).ToString & Environment.NewLine &
                                    "จุดตรวจสอบ : " & row("checklist_name").ToString & Environment.NewLine &
                                    "เจ้าของบ้าน : " & row("owner_name").ToString)

                                    ' ส่งข้อความทางไลน์
                                    Dim PostLine = line_messaging_api(Line_Userid, messagePost, Line_Token)

                                    ' อัพเดท line_post = "+1"
                                    Dim linePost As Integer = CInt(row("line_post").ToString)
                                    connect()
                                    ' บันทึกข้อมูล
                                    Sql = "Update TB_Home_inspection Set line_post=@line_post Where inspection_id=@inspection_id"
                                    ' An empty connection-switch setting selects Cn, and any other
                                    ' value selects Cn2. connect() is called just before, so the
                                    ' chosen connection is ready.
                                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                                    Else
                                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                                    End If
                                    cmd.Parameters.Clear()
                                    cmd.Parameters.AddWithValue("inspection_id", inspection_id)
                                    cmd.Parameters.AddWithValue("line_post", linePost + 1)
                                    If cmd.ExecuteNonQuery() > 0 Then
                                        ' A success message is shown for each row whose counter
                                        ' update affected at least one row.
                                        msg_ok("ส่งข้อความสำเร็จ " & vbCrLf & messagePost, "สำเร็จ")
                                    End If
                                Else
                                    msg_confirm("พนง. (" & firstName & ") ไม่พบ Line_Userid", "แจ้งเตือน")
                                End If
                            Else
                                msg_confirm("พนง. (" & firstName & ") ไม่ได้ถูกเปิดให้ส่ง", "แจ้งเตือน")
                            End If
                        Else
                            msg_confirm("ไม่มีข้อมูลสำหรับ inspection_id: " & inspection_id, "แจ้งเตือน")
                        End If
                    Catch ex As Exception
                        Cursor.Current = Cursors.Default ' ให้เมาส์ขึ้นเป็นปกติ
                        msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์! " & ex.Message, "ผิดพลาด")
                        ' Any exception ends the whole send loop. Rows already sent keep their
                        ' incremented counters, and the grid is not refreshed because Exit Sub
                        ' skips Get_datagridview.
                        Exit Sub
                    End Try

                End If
            Next
            ' รีเฟรส
            Call Get_datagridview()
        End With

    End Sub

End Class
