''' <summary>
''' Lists work-plan rows from TB_Work_Plan in a grid. The rows are filtered by a Perform-date range,
''' supervisor, employee, status and a detail search. From the list the user can open a row for a
''' status update, delete it, or print the same selection as a report. Get_dt_Datagridview is the
''' one reload path: Activated, the three combo handlers, the search button, the delayed key-up
''' search and a successful delete all end in it. It writes fixed cell indexes that the rest of the
''' class relies on: cell 11 carries Rows_id for CellClick, and cell 10 carries the band text that
''' CellPainting colours through Columns._Columns.
''' </summary>
Public Class frm_Work_Plan_List
    ''' <summary>
    ''' Guards Activated against repeat loads. It is set before each load started from Activated and
    ''' cleared only at the end of a load that finished without an exception. So after a failed
    ''' load, later activations do not query again, while after a good load every activation
    ''' refreshes the grid.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Work_Plan_List_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' These three status texts are the exact values that the status filter compares with
        ' W_Status, and that the row colouring and band logic test for; "ทั้งหมด" is the no-filter
        ' choice and is selected by default.
        Combo_Status.Properties.Items.Add("รอดำเนินการ")
        Combo_Status.Properties.Items.Add("ดำเนินการแล้ว")
        Combo_Status.Properties.Items.Add("ดำเนินการสำเร็จ")
        Combo_Status.Properties.Items.Add("ทั้งหมด")
        Combo_Status.Text = "ทั้งหมด"


        ' With permission chk_29, both name filters are filled with the distinct names stored in
        ' TB_Work_Plan and left open. Without it they are locked: the supervisor filter to
        ' "ทั้งหมด" and the employee filter to the logged-in full name. Every query from this form
        ' is then narrowed to rows whose W_em_name equals that name.
        If M_permiss.HasPermission("chk_29") Then
            'สิทธิ์ ไม่ให้เข้าถึงเมนูนี้
            M_cd.Sql = "Select Distinct  W_supervisor_name from TB_Work_Plan  Order by W_supervisor_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(Combo_Supervisor_name)
            ' "ทั้งหมด" is added after the distinct names, so it sits at the end of the list;
            ' choosing it drops the supervisor condition from the queries.
            Combo_Supervisor_name.Properties.Items.Add("ทั้งหมด")
            Combo_Supervisor_name.Text = "ทั้งหมด"

            Combo_Supervisor_name.Enabled = True

            M_cd.Sql = "Select Distinct  W_em_name from TB_Work_Plan  Order by W_em_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboBox_Em_name)
            ComboBox_Em_name.Properties.Items.Add("ทั้งหมด")
            ComboBox_Em_name.Text = "ทั้งหมด"

            ComboBox_Em_name.Enabled = True

        Else

            Combo_Supervisor_name.Text = "ทั้งหมด"
            Combo_Supervisor_name.Enabled = False

            ComboBox_Em_name.Text = M_permiss.Login_Fullname
            ComboBox_Em_name.Enabled = False
        End If


        ' The default range is the whole current month; the grid is not queried here but on the
        ' first Activated, which WinForms raises after Load.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
    End Sub

    ''' <summary>
    ''' Stops the delayed search that Txt_Search_KeyUp registers under this form's name, so it
    ''' cannot fire after the form has closed.
    ''' </summary>
    Private Sub frm_Work_Plan_List_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'เวลา กด ค้นหา แบบเร็ว
        M_gn.StopTimer(Me.Name)
    End Sub

    Private Sub frm_Work_Plan_List_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Skips while the flag is still set, that is after a load started here ended in an
        ' exception.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_dt_Datagridview()
    End Sub

    Private Sub Combo_Supervisor_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Supervisor_name.SelectedIndexChanged
        ' EditorContainsFocus limits reloads to changes the user makes in the editor; values set
        ' from code, such as the defaults in Load, do not start a query.
        If Combo_Supervisor_name.EditorContainsFocus Then
            Get_dt_Datagridview()
        End If
    End Sub

    Private Sub ComboBox_Em_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Em_name.SelectedIndexChanged
        ' Same focus rule as the supervisor filter.
        If ComboBox_Em_name.EditorContainsFocus Then
            Get_dt_Datagridview()
        End If
    End Sub

    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        ' Same focus rule as the supervisor filter.
        If Combo_Status.EditorContainsFocus Then
            Get_dt_Datagridview()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        'เรียกค่า ยอดทั้งหมด
        Get_dt_Datagridview()
    End Sub


    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp

        'เพื่อค่อยๆแสดงข้อมูลค้น หาอัตโนมันติ
        If String.IsNullOrWhiteSpace(Txt_Search.Text) Then
            ' Clearing the box cancels a pending delayed search and reloads the full list.
            M_gn.StopTimer(Me.Name)
            Get_dt_Datagridview()
            Exit Sub
        End If
        'redic เวลา กด ค้นหา แบบเร็ว
        M_gn.StartDelayedAction(Me.Name, 2000, Sub()
                                                   ' Runs after the 2000 ms delay and reads Txt_Search
                                                   ' at that moment, not the text as it was when the
                                                   ' key was released.
                                                   Get_dt_Datagridview()
                                               End Sub)
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value stays inside the quoted SQL literal it is pasted
    ''' into: it's becomes it''s. Nothing is returned unchanged. LIKE wildcards such as % and _ are
    ''' not touched, so when typed into the search they still act as wildcards.
    ''' </summary>
    Private Function Sql_Text(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Rebuilds the whole grid from one query, then appends a bold summary row holding the average
    ''' of the over-day column and its band. Filters set to "ทั้งหมด" and an empty search box add no
    ''' condition. Both the per-row bands and the summary band go into cell 10, which CellPainting
    ''' colours.
    ''' </summary>
    Friend Sub Get_dt_Datagridview()
        Cursor.Current = Cursors.WaitCursor

        Try
            'สถานะงาน'TB_Work_Plan
            ' W_Status 
            Dim sql As String
            ' Collects the optional conditions; they are joined with AND after the fixed
            ' date-range condition, so an empty list leaves only the date range.
            Dim where As New List(Of String)
            'แปลงรูปแบบ วันที่ เป็นวันไทย
            sql = "SELECT FORMAT(W_Perform_date,'dd MMM yy','TH') AS W_Perform_dateTH, " &
                    "FORMAT(W_Closing_date,'dd MMM yy','TH') AS W_Closing_dateTH, " &
                    "FORMAT(W_Perform_date,'HH:mm','TH') AS W_Perform_date_Time, " &
                    "FORMAT(W_Closing_date,'HH:mm','TH') AS W_Closing_date_Time, " &
                    "FORMAT(W_success_date,'dd MMM yy','TH') AS W_success_dateTH, " &
                    "DATEDIFF(day,W_Closing_date,W_success_date) AS over_day," &
                    "Rows_id,W_supervisor_name,W_em_name,W_detail,W_Status FROM TB_Work_Plan WHERE FORMAT(W_Perform_date,'yyyy-MM-dd','EN') BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' " &
                    "AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

            ' An empty box adds no condition; any other text, even spaces alone, becomes a
            ' contains match on W_detail.
            If Txt_Search.Text <> "" Then
                where.Add("W_detail LIKE '%" & Sql_Text(Txt_Search.Text) & "%'")
            End If

            If Combo_Supervisor_name.Text <> "ทั้งหมด" Then
                where.Add("W_supervisor_name = '" & Sql_Text(Combo_Supervisor_name.Text) & "'")
            End If


            If ComboBox_Em_name.Text <> "ทั้งหมด" Then
                where.Add("W_em_name = '" & Sql_Text(ComboBox_Em_name.Text) & "'")
            End If


            If Combo_Status.Text <> "ทั้งหมด" Then
                where.Add("W_Status = '" & Sql_Text(Combo_Status.Text) & "'")
            End If

            If where.Count > 0 Then
                sql &= " AND " & String.Join(" AND ", where)
            End If

            ' Rows come out in Perform-date order, and the running number written to cell 1
            ' follows that order.
            sql &= " ORDER BY W_Perform_date ASC"
            M_cd.Sql = sql

            ' The grid is cleared only after the query has returned. A query that throws leaves
            ' the previous rows on screen, and zero rows leave the grid empty with no summary row.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            With DataGridView1
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For Row As Integer = 0 To dt.Rows.Count - 1
                        ' Cell 0 is never written. Cell 11 keeps Rows_id for CellClick and cell 10
                        ' keeps the band that CellPainting reads. These indexes must stay in step
                        ' with the grid's column layout and with Columns._Columns.
                        .Rows.Add(1)
                        .Rows(Row).Height = 25
                        'จำนวน วัน เกินกำหนด 
                        .Rows(Row).Cells(1).Value = Row + 1
                        .Rows(Row).Cells(2).Value = dt.Rows(Row)("W_supervisor_name").ToString
                        .Rows(Row).Cells(3).Value = dt.Rows(Row)("W_em_name").ToString
                        .Rows(Row).Cells(4).Value = dt.Rows(Row)("W_Perform_dateTH").ToString & " " & dt.Rows(Row)("W_Perform_date_Time").ToString
                        .Rows(Row).Cells(5).Value = dt.Rows(Row)("W_Closing_dateTH").ToString & " " & dt.Rows(Row)("W_Closing_date_Time").ToString
                        .Rows(Row).Cells(6).Value = dt.Rows(Row)("W_detail").ToString

                        .Rows(Row).Cells(7).Value = dt.Rows(Row)("W_Status").ToString
                        'สถานะ
                        If dt.Rows(Row)("W_Status").ToString = "รอดำเนินการ" Then
                            .Rows(Row).Cells(7).Style.ForeColor = Color.Red
                        ElseIf dt.Rows(Row)("W_Status").ToString = "ดำเนินการแล้ว" Then
                            .Rows(Row).Cells(7).Style.ForeColor = Color.Blue
                        Else
                            .Rows(Row).Cells(7).Style.ForeColor = Color.Green
                        End If

                        .Rows(Row).Cells(8).Value = dt.Rows(Row)("W_success_dateTH").ToString
                        .Rows(Row).Cells(9).Value = dt.Rows(Row)("over_day").ToString

                        ' Only finished rows get a band; for the others cell 10 stays empty and
                        ' gets only the white paint pass. The tests run in order and the first
                        ' match wins, which settles the shared edge. over_day 5 gives
                        ' "น้อยที่สุด", 3 or 2 give "น้อย" (2 never reaches the next test), 1
                        ' gives "ปานกลาง", 0 gives "มาก" and -1 gives "มากที่สุด".
                        If dt.Rows(Row)("W_Status").ToString = "ดำเนินการสำเร็จ" Then
                            If CDbl(dt.Rows(Row)("over_day")) >= 4 Then ' (+1,+2,+3,+4,+5)  ยาวๆ
                                .Rows(Row).Cells(10).Value = "น้อยที่สุด"
                            ElseIf CDbl(dt.Rows(Row)("over_day")) >= 2 And CDbl(dt.Rows(Row)("over_day")) <= 3 Then '(+1,+2,+3,+4,+5)
                                .Rows(Row).Cells(10).Value = "น้อย"
                            ElseIf CDbl(dt.Rows(Row)("over_day")) >= 1 And CDbl(dt.Rows(Row)("over_day")) <= 2 Then ' (+1,+2,+3,+4,+5)
                                .Rows(Row).Cells(10).Value = "ปานกลาง"
                            ElseIf CDbl(dt.Rows(Row)("over_day")) >= 0 And CDbl(dt.Rows(Row)("over_day")) <= 0 Then ' (+1,+2,+3,+4,+5)
                                .Rows(Row).Cells(10).Value = "มาก"
                            ElseIf CDbl(dt.Rows(Row)("over_day")) < 0 And CDbl(dt.Rows(Row)("over_day")) < 0 Then '(+1,+2,+3,+4,+5)
                                .Rows(Row).Cells(10).Value = "มากที่สุด"
                            End If

                        End If
                        .Rows(Row).Cells(11).Value = dt.Rows(Row)("Rows_id").ToString
                        ' Each pass moves the current cell to the row just added, so after the
                        ' loop the last data row is current.
                        .CurrentCell = .Rows.Item(Row).Cells(2)
                    Next
                    'ผวรวม
                    Dim AVG As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 9) / DataGridView1.Rows.Count
                    '=====สร้างแถวใหม่ ที่จะเพิ่ม ==========
                    Dim R_Pars As Integer = .Rows.Count
                    ' R_Pars was read before this add, so it is the index of the new summary row.
                    .Rows.Add(1)
                    .Rows(R_Pars).Height = 25
                    .Rows(R_Pars).Cells(8).Value = "ยอดรวมเฉลี่ย"
                    '*****ทำให้ TEXT Align ชิดขวา
                    .Rows(R_Pars).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' Shown with two decimals and thousands separators, so 0.6667 appears as 0.67.
                    .Rows(R_Pars).Cells(9).Value = Format(AVG, "#,##0.00")

                    ' The average uses its own bands, tested in order: 4 and up, 2 up to 4, 1 up to 2,
                    ' 0 up to 1, then below 0. The 0.67 from the example reads "มาก".
                    If AVG >= 4 Then ' +++++
                        .Rows(R_Pars).Cells(10).Value = "น้อยที่สุด"
                    ElseIf AVG >= 2 And AVG < 4 Then
                        .Rows(R_Pars).Cells(10).Value = "น้อย"
                    ElseIf AVG >= 1 And AVG <= 2 Then
                        .Rows(R_Pars).Cells(10).Value = "ปานกลาง"
                    ElseIf AVG >= 0 And AVG < 1 Then
                        .Rows(R_Pars).Cells(10).Value = "มาก"
                    ElseIf AVG < 0 And AVG < 0 Then ' -----
                        .Rows(R_Pars).Cells(10).Value = "มากที่สุด"
                    End If

                    ' Starts at column 1 to match the data cells, since cell 0 is never filled.
                    For col As Integer = 1 To .Columns.Count - 1
                        .Rows(R_Pars).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                End If
            End With
            ' Reached only when nothing above threw, which lets Activated load again on the next
            ' activation.
            LoadErrorShown = False

        Catch ex As Exception
            ' A failure in building, running or filling is reported with the exception text and
            ' leaves LoadErrorShown set.
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Takes over drawing for the band column only; header cells and every other column keep
    ''' default painting.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Errors raised while painting are dropped, so one bad cell does not stop the rest of the
        ' grid from drawing.
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Exit Sub
            End If

            If e.ColumnIndex <> Columns._Columns Then Exit Sub


            e.Handled = True ' Para que no se pinte anteriormente

            Dim Width As Double = 100
            Dim Progress As Double = 100
            Dim Color1 As Color = Color.Orange

            Color1 = Color.White

            ' Every band cell first gets a white pass. A cell whose text matches one of the five
            ' bands gets a second pass in its colour: red for "น้อยที่สุด", then orange-red,
            ' yellow and light green, up to green for "มากที่สุด". An empty cell keeps only the
            ' white pass.
            Bar.PintaDegradado2(Color1, e, Progress, Width, Color.White)

            If DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "น้อยที่สุด" Then
                Color1 = Color.Red
                Bar.PintaDegradado2(Color1, e, Progress, Width, Color.Red)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "น้อย" Then
                Color1 = Color.OrangeRed
                Bar.PintaDegradado2(Color1, e, Progress, Width, Color.OrangeRed)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "ปานกลาง" Then
                Color1 = Color.Yellow
                Bar.PintaDegradado2(Color1, e, Progress, Width, Color.Yellow)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "มาก" Then
                Color1 = Color.LightGreen
                Bar.PintaDegradado2(Color1, e, Progress, Width, Color.LightGreen)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "มากที่สุด" Then
                Color1 = Color.Green
                Bar.PintaDegradado2(Color1, e, Progress, Width, Color.Green)

            End If

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Opens the status-update form for the row last chosen through CellClick, looked up again by
    ''' Rows_id so it shows stored values rather than the grid's formatted text. The form is the
    ''' project's default instance, so its status list is cleared before refilling; otherwise each
    ''' opening would add the three items again. A row without W_success_date gets today's date in
    ''' the fourth picker. After the dialog closes, activation of this form reloads the grid if the
    ''' last load succeeded.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Dim fv As frm_Work_Plan_update_status = frm_Work_Plan_update_status
        M_cd.Sql = "select " &
                    " * " &
                    "from TB_Work_Plan Where Rows_id='" & Sql_Text(Rows_id) & "'"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count > 0 Then
            fv.lbl_Rows_id.Text = dt.Rows(0)("Rows_id").ToString
            fv.Combo_Supervisor_name.Text = dt.Rows(0)("W_supervisor_name").ToString
            fv.ComboBox_Em_name.Text = dt.Rows(0)("W_em_name").ToString
            fv.DateTimePicker1.Value = CDate(dt.Rows(0)("W_date").ToString)
            fv.DateTimePicker2.Value = CDate(dt.Rows(0)("W_Perform_date").ToString)
            fv.DateTimePicker3.Value = CDate(dt.Rows(0)("W_Closing_date").ToString)
            If Not IsDBNull(dt.Rows(0)("W_success_date")) Then fv.DateTimePicker4.Value = CDate(dt.Rows(0)("W_success_date").ToString) Else fv.DateTimePicker4.Value = Today
            fv.ComboBox_Detail.Text = dt.Rows(0)("W_detail").ToString
            fv.ComboBox_Status.Items.Clear()
            fv.ComboBox_Status.Items.Add("รอดำเนินการ")
            fv.ComboBox_Status.Items.Add("ดำเนินการแล้ว")
            fv.ComboBox_Status.Items.Add("ดำเนินการสำเร็จ")
            fv.ComboBox_Status.Text = dt.Rows(0)("W_Status").ToString
            fv.ShowDialog()
        Else
            ' Shown when no row in TB_Work_Plan has the stored Rows_id.
            M_cd.msg_confirm("ไม่พบข้อมูลในระบบ !", "แจ้งเตือน")
        End If

    End Sub
    ''' <summary>
    ''' Rows_id and Detail are set by CellClick from cells 11 and 6 of the last clicked data row.
    ''' The open and delete actions read them, so they act on that row even if the grid was reloaded
    ''' since.
    ''' </summary>
    Dim Rows_id As String
    Dim Detail As String
    Dim W_Perform_date As Date
    Dim W_supervisor_name As String
    Dim W_em_name As String
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks come with row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1
            ' The id and detail are stored on a click in any column, not only in the "..." column.
            Rows_id = .Rows(e.RowIndex).Cells(11).Value
            Detail = .Rows(e.RowIndex).Cells(6).Value
            ' The menu opens only from the column headed "...", and only when the clicked row has
            ' an id. The summary row has no cell 11 value, and VB compares Nothing as equal to "",
            ' so it never opens the menu there.
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                If Rows_id <> "" Then
                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ' MousePosition is in screen coordinates, which is what Show(Point) expects.
                    ContextMenuStrip1.Show(p)
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Both actions are reset to disabled, with their restricted labels, each time the menu opens,
    ''' then enabled one by one by permission. A state from an earlier opening therefore never
    ''' carries over.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open.Enabled = False

        Btn_Delete_List.Enabled = False

        Btn_Open.Text = "1. อัพเดทสถานะแผนงาน(จำกัดสิทธิ์)"

        Btn_Delete_List.Text = "2. ลบรายการ(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_31") Then
            'สิทธิ์การเข้าถึงเมนุนี้ 
            Btn_Open.Enabled = True
            Btn_Open.Text = "1. อัพเดทสถานะแผนงาน"
        End If

        If M_permiss.HasPermission("chk_65") Then
            'สิทธิ์เข้าถึงลบรายการ
            Btn_Delete_List.Enabled = True
            Btn_Delete_List.Text = "2. ลบรายการ"
        End If


    End Sub

    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click
        ' Asks first, naming the row by its detail text. A result of 0 from the non-query is taken
        ' as nothing deleted. On success the grid is reloaded before the success message, so the
        ' row is already gone when the message shows.
        If M_cd.confirm("คุณต้องการลบรายการ ( " & Detail & " )  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        M_cd.Sql = "delete from TB_Work_Plan Where Rows_id='" & Sql_Text(Rows_id) & "'"
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_confirm("ลบรายการข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_dt_Datagridview()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub


    ''' <summary>
    ''' Builds the report query for the same filters as the grid. Each of the eight combinations of
    ''' the three "ทั้งหมด" tests has its own branch, which adds only the conditions for filters not
    ''' set to "ทั้งหมด". Unlike the grid query, the search condition is always present: an empty
    ''' box gives LIKE '%%', which matches every W_detail that is not NULL. Every branch selects all
    ''' columns plus the formatted dates, over_day and a constant 1 as Rowcount_cal.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Dim fv As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        If Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' " &
                      "ORDER BY W_Perform_date ASC"

        ElseIf Not Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' ORDER BY W_Perform_date ASC"

        ElseIf Not Combo_Supervisor_name.Text = "ทั้งหมด" And Not ComboBox_Em_name.Text = "ทั้งหมด" And Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' AND W_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' ORDER BY W_Perform_date ASC"

        ElseIf Not Combo_Supervisor_name.Text = "ทั้งหมด" And Not ComboBox_Em_name.Text = "ทั้งหมด" And Not Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' AND W_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND W_Status='" & Sql_Text(Combo_Status.Text) & "' ORDER BY W_Perform_date ASC"

        ElseIf Not Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And Not Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'  AND W_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND W_Status='" & Sql_Text(Combo_Status.Text) & "' ORDER BY W_Perform_date ASC"

        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And Not ComboBox_Em_name.Text = "ทั้งหมด" And Not Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND W_Status='" & Sql_Text(Combo_Status.Text) & "' ORDER BY W_Perform_date ASC"

        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And Not ComboBox_Em_name.Text = "ทั้งหมด" And Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' " & " ORDER BY W_Perform_date ASC"

        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And Not Combo_Status.Text = "ทั้งหมด" Then
            M_cd.Sql = "select " &
                      "FORMAT(W_Perform_date,'dd MMM yy','TH')as W_Perform_dateTH, " &
                      "FORMAT(W_Closing_date,'dd MMM yy','TH')as W_Closing_dateTH," &
                      "FORMAT(W_Perform_date,'HH:mm','TH')as W_Perform_date_Time, " &
                      "FORMAT(W_Closing_date,'HH:mm','TH')as W_Closing_date_Time , " &
                      "FORMAT(W_success_date,'dd MMM yy','TH')as W_success_dateTH, " &
                      "DATEDIFF(day,W_Closing_date,W_success_date)as over_day," &
                      "* , 1 AS Rowcount_cal " &
                      "from TB_Work_Plan Where FORMAT(W_Perform_date,'yyyy-MM-dd','EN') " &
                      "Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                      "AND W_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND W_Status='" & Sql_Text(Combo_Status.Text) & "' ORDER BY W_Perform_date ASC"
        End If

        ' The query runs here only to compute the average; the report runs it again through its
        ' own data source.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        Dim Sum_Column_DataGridView As Double = 0
        Dim AVG As Double

        'คำนวนหาค่าเฉลี่ย และ ยอดรวม
        If dt.Rows.Count > 0 Then
            ' Rows without a success date add nothing to the total but still count in the divisor:
            ' over_day 3, NULL and 0 give 3 / 3 = 1.00. With no rows, AVG keeps its default of 0.
            For Row As Integer = 0 To dt.Rows.Count - 1
                If Not IsDBNull(dt.Rows(Row)("over_day")) Then Sum_Column_DataGridView += CDbl(dt.Rows(Row)("over_day"))
            Next
            AVG = Sum_Column_DataGridView / dt.Rows.Count
        End If

        Dim Report As New Report_work_pan_lis
        Dim SqlDataSource As New Telerik.Reporting.SqlDataSource
        ' An empty setting selects Cn_Report and any other value Cn_Report2; the select command is
        ' the same either way.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            SqlDataSource.ConnectionString = M_cnreport.Cn_Report
            SqlDataSource.SelectCommand = M_cd.Sql
        Else
            SqlDataSource.ConnectionString = M_cnreport.Cn_Report2
            SqlDataSource.SelectCommand = M_cd.Sql
        End If

        Report.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMMM yyyy").ToString & "  ถึงวันที่  " & Format(DateTimePicker2.Value, "dd MMMM yyyy").ToString
        Report.txt_AVG_overday.Value = AVG.ToString("#,##0.00")

        ' This overwrites M_cd.Sql, which is why the report's select command was copied before
        ' this point; moving the shop lookup earlier would hand the shop query to the report.
        M_cd.Sql = String.Format("select * from tb_Shop")
        Dim dt_s As DataTable = M_cd.cmd_excuteTeDataTable
        ' Only the first tb_Shop row is read, so the table must hold at least one row.
        Report.txt_shop_name.Value = dt_s.Rows(0)("Shop_Name").ToString
        Report.txt_shop_add.Value = dt_s.Rows(0)("Shop_Address").ToString & " " & dt_s.Rows(0)("Shop_Address2").ToString & " " & dt_s.Rows(0)("Shop_Phone").ToString
        'รูป
        Try
            ' A missing or unreadable picture is caught by the empty handler, and the report
            ' prints without it.
            Dim b() As Byte
            b = dt_s.Rows(0)("Pic")
            Report.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(b))
        Catch ex As Exception
        End Try

        ' Telerik Reporting runs the data source's select command itself when the viewer
        ' refreshes.
        Report.DataSource = SqlDataSource

        fv.ReportViewer_PrintPreview.ReportSource = Report
        fv.ReportViewer_PrintPreview.RefreshReport()
        fv.ShowDialog()

    End Sub


    ''' <summary>
    ''' _Columns is the grid index of the band column. Get_dt_Datagridview writes bands to cell 10
    ''' by number and CellPainting finds them through this value, so both must change together.
    ''' </summary>
    Private Enum Columns
        _Columns = 10
    End Enum
End Class
