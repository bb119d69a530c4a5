''' <summary>
''' Draws a month calendar of clickable day panels, with holiday, appointment-count and remark
''' labels read from the database for the month held in currentDate. On load, GenerateDayPanel fills
''' listFlDay with 42 panels once, and then DisplayCurrentDate draws the month; every later redraw
''' reuses those panels, so they must exist before any drawing runs. The previous, next and today
''' buttons only change currentDate and call DisplayCurrentDate again. Each panel's Tag holds its
''' day number, which AddNewAppointment reads to open the appointment form on that date.
''' </summary>
Public Class frm_Make_an_appointment_Day
    ''' <summary>
    ''' Panels in the order they were added to the grid; a day lands at index day - 1 + (first slot
    ''' - 1).
    ''' </summary>
    Private listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Only its year and month decide which month is drawn and queried.
    ''' </summary>
    Private currentDate As Date = Date.Today

    Private Sub frm_Make_an_appointment_Day_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call GenerateDayPanel(42)
        Call DisplayCurrentDate()
    End Sub
    ''' <summary>
    ''' Runs after AddLabelDayToFlDay, so these labels follow the day number and holiday labels in
    ''' each panel. The first query gives one row per date with its appointment count, shown as a
    ''' 1-pixel-high spacer label and a red count label. The second query gives one row per distinct
    ''' date and remark pair, so a date gets one blue label per distinct remark.
    ''' </summary>
    Private Sub AddAppointmentToFlDay(startDayAtFlNumber As Integer)
        Dim dateStart As Date = New Date(currentDate.Year, currentDate.Month, 1)
        Dim dateEnd As Date = dateStart.AddMonths(1).AddDays(-1)
        Dim SqlExport As String = "select FT_Date,Count(SA_ID)as SA_Bill_ID from tb_Make_an_appointment where FT_Date between '" & M_gn.GetdateStart(dateStart) & "' AND '" & M_gn.GetdateStart(dateEnd) & "' Group By FT_Date "
        Dim Dt_Mix As DataTable = M_cn.QueryAsDataTable(SqlExport)
        For Each dr As DataRow In Dt_Mix.Rows
            Dim DT_Date__Sale As Date = Date.Parse(dr("FT_Date"))
            Dim ChQTYORD As New Label
            Dim ChQTYORD2 As New Label
            Dim DQ As Double = CDbl(dr("SA_Bill_ID"))
            ChQTYORD.AutoSize = False
            ChQTYORD.TextAlign = ContentAlignment.BottomRight
            ChQTYORD.Size = New Size(120, 1)
            ChQTYORD.SendToBack()
            ChQTYORD.Cursor = Cursors.Default
            ' Same slot formula as the day labels. For example, if the month starts on a
            ' Wednesday, startDayAtFlNumber is 4, so the 10th goes to index 9 + 3 = 12.
            listFlDay(DT_Date__Sale.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(ChQTYORD)
            ChQTYORD2.AutoSize = False
            ChQTYORD2.TextAlign = ContentAlignment.BottomRight
            ChQTYORD2.Size = New Size(130, 18)
            ChQTYORD2.Text = "นัดหมาย: " & DQ.ToString("#,##0") & " คัน"
            ChQTYORD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
            ChQTYORD2.ForeColor = Drawing.Color.Red
            ChQTYORD2.SendToBack()
            ChQTYORD2.Cursor = Cursors.Default
            listFlDay(DT_Date__Sale.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(ChQTYORD2)
        Next

        SqlExport = "select FT_Date,Remark from tb_Make_an_appointment where FT_Date between '" & M_gn.GetdateStart(dateStart) & "' AND '" & M_gn.GetdateStart(dateEnd) & "' Group By FT_Date,Remark "
        Dim DT_Remark_Make As DataTable = M_cn.QueryAsDataTable(SqlExport)
        For Each dr As DataRow In DT_Remark_Make.Rows
            Dim DT_Date__Sale As Date = Date.Parse(dr("FT_Date"))
            Dim ChQTYORD3 As New Label
            Dim Remark_Detail As String = dr("Remark")
            ChQTYORD3.AutoSize = False
            ChQTYORD3.TextAlign = ContentAlignment.BottomRight
            ChQTYORD3.Size = New Size(130, 16)
            ChQTYORD3.Text = "> " & Remark_Detail
            ChQTYORD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
            ChQTYORD3.ForeColor = Drawing.Color.Blue
            ChQTYORD3.SendToBack()
            ChQTYORD3.Cursor = Cursors.Default
            listFlDay(DT_Date__Sale.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(ChQTYORD3)
        Next
    End Sub
    Private Sub AddNewAppointment(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' Blank cells have Tag 0, so the check below ignores clicks on them. Only the panel's own
        ' Click is wired, so a click that lands on a label inside the panel does not reach this
        ' handler.
        Dim day As Integer = CType(CType(sender, FlowLayoutPanel).Tag, Integer)
        If (day <> Nothing) Then
            With frm_Make_an_appointment
                .DateTimePicker1.Value = New Date(currentDate.Year, currentDate.Month, day)
                .DateTimePicker2.Value = New Date(currentDate.Year, currentDate.Month, day)
                .DateTimePic_Make_EN_date.Value = New Date(currentDate.Year, currentDate.Month, day)

                .Search_Data()
                ' Shown through Frm_main.showform, unlike the menu item below, which opens the
                ' same form with ShowDialog.
                Frm_main.showform(frm_Make_an_appointment)
            End With
        End If
    End Sub

    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim firstDayThisMonth As Date = New Date(currentDate.Year, currentDate.Month, 1)
        ' DayOfWeek counts Sunday as 0, so the result runs from 1 for Sunday to 7 for Saturday. It
        ' is a 1-based slot in a week that starts on Sunday.
        Return firstDayThisMonth.DayOfWeek + 1
    End Function

    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim firstDayThisMonth As Date = New Date(currentDate.Year, currentDate.Month, 1)
        ' Going to the first of the next month and then back one day gives the month's last date.
        ' For example, February 2024 gives 1 March minus one day, so the result is 29.
        Dim lastDayThisMonth As Date = firstDayThisMonth.AddMonths(1)
        lastDayThisMonth = lastDayThisMonth.AddDays(-1)
        Return lastDayThisMonth.Day
    End Function

    ''' <summary>
    ''' Order matters: the panels are reset and numbered first, then the appointment labels are
    ''' added on top, then the month total is set.
    ''' </summary>
    Private Sub DisplayCurrentDate()
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")
        Dim startDayAtFl As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDayInMonth As Integer = GetTotalDaysOfCurrentDate()
        Call AddLabelDayToFlDay(startDayAtFl, totalDayInMonth)
        ' จัดการเพิ่มนัดหมายในปฎิทิน
        Call AddAppointmentToFlDay(startDayAtFl)
        'Add Label QTY
        Dim dateStart As Date = New Date(currentDate.Year, currentDate.Month, 1)
        Dim dateEnd As Date = dateStart.AddMonths(1).AddDays(-1)
        Try
            Dim SqlExport As String = "select Count(SA_ID)as SA_Bill_ID from tb_Make_an_appointment where FT_Date between '" & M_gn.GetdateStart(dateStart) & "' AND '" & M_gn.GetdateStart(dateEnd) & "'"
            Dim DT_Date As DataTable = M_cn.QueryAsDataTable(SqlExport)
            ' Any failure, such as a failed query or no returned row, falls to the catch block and
            ' shows 0.
            Dim QQ As Double = DT_Date.Rows(0)("SA_Bill_ID")
            Lbl_Total_QTY.Text = QQ.ToString("#,##0")
        Catch ex As Exception
            Lbl_Total_QTY.Text = "0"
        End Try
    End Sub
    Private Sub PrevMonth()
        ' AddMonths clamps the day, so 31 March becomes 29 February 2024. Only the year and month
        ' are read afterwards, so the clamping does no harm.
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(1)
        DisplayCurrentDate()
    End Sub

    Private Sub Today()
        currentDate = Date.Today
        DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Called once with 42, which is enough for any month. The highest index needed is 36, when a
    ''' 31-day month starts on a Saturday (30 + 6).
    ''' </summary>
    Private Sub GenerateDayPanel(totalDays As Integer)
        For i As Integer = 1 To totalDays
            Dim fl As New FlowLayoutPanel
            fl.BackColor = Color.White
            fl.BorderStyle = BorderStyle.FixedSingle
            fl.Cursor = Cursors.Hand
            fl.AutoScroll = False
            fl.Dock = DockStyle.Fill
            AddHandler fl.Click, AddressOf AddNewAppointment
            ' Each panel is added to the grid and to listFlDay in the same order, so the list
            ' position matches the order the panels were added to the grid.
            Me.TableLayoutPanel4.Controls.Add(fl)
            listFlDay.Add(fl)
        Next
        Me.TableLayoutPanel4.Focus()
    End Sub

    Private Sub AddLabelDayToFlDay(startDayAtFlNumber As Integer,
                                   totalDaysInMonth As Integer)
        For Each fl As FlowLayoutPanel In listFlDay
            Clear_Panel(fl)
            ' Tag 0 marks a cell with no day, and AddNewAppointment skips such cells.
            fl.Tag = 0
            fl.BackColor = Color.White
        Next

        For i As Integer = 1 To totalDaysInMonth
            Dim Label As New Label
            Label.AutoSize = True
            Label.TextAlign = ContentAlignment.TopLeft
            Label.Size = New Size(160, 20)
            Label.Text = i
            Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
            Label.Cursor = Cursors.Default
            ' The Tag carries the day number so that a click can rebuild the full date from
            ' currentDate.
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Tag = i

            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Controls.Add(Label)
            ' Only today's cell is painted aqua, and only while today's month is the one on
            ' screen.
            If New Date(currentDate.Year, currentDate.Month, i) = Date.Today Then
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
            End If
        Next
        ' Errors are swallowed, so if tb_Holiday is missing or a row fails to read, the calendar
        ' is drawn without holiday labels.
        Try

            Dim dateStart As Date = New Date(currentDate.Year, currentDate.Month, 1)
            Dim dateEnd As Date = dateStart.AddMonths(1).AddDays(-1)
            Dim Sql As String = "select * from tb_Holiday where FT_Date between '" & M_gn.GetdateStart(dateStart) & "' AND '" & M_gn.GetdateStart(dateEnd) & "'"
            Dim Dt_This As DataTable = M_cn.QueryAsDataTable(Sql)
            For Each dr As DataRow In Dt_This.Rows
                Dim DT_Date__Sale As Date = Date.Parse(dr("FT_Date"))
                Dim lbl_Namehol As New Label
                Dim Name_hol As String = dr("Day_Detail")
                Dim Day_Color As String = dr("Color")
                lbl_Namehol.AutoSize = True
                lbl_Namehol.TextAlign = ContentAlignment.BottomRight
                lbl_Namehol.Size = New Size(120, 20)
                lbl_Namehol.Text = Name_hol.ToString & ""
                lbl_Namehol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
                ' The color column is stored as Thai text. Any value other than the three matched
                ' names falls back to black.
                If Day_Color = "ดำ" Then
                    lbl_Namehol.ForeColor = Drawing.Color.Black
                ElseIf Day_Color = "แดง" Then
                    lbl_Namehol.ForeColor = Drawing.Color.Red
                ElseIf Day_Color = "เขียว" Then
                    lbl_Namehol.ForeColor = Drawing.Color.Green
                Else
                    lbl_Namehol.ForeColor = Drawing.Color.Black
                End If
                lbl_Namehol.SendToBack()
                lbl_Namehol.Cursor = Cursors.Default
                listFlDay(DT_Date__Sale.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl_Namehol)
            Next

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Btn_Back_Month_Click(sender As Object, e As EventArgs) Handles Btn_Back_Month.Click
        Cursor.Current = Cursors.WaitCursor
        PrevMonth()
    End Sub

    Private Sub Btn_Next_Month_Click(sender As Object, e As EventArgs) Handles Btn_Next_Month.Click
        Cursor.Current = Cursors.WaitCursor
        NextMonth()
    End Sub

    Private Sub Btn_Today_Click(sender As Object, e As EventArgs) Handles Btn_Today.Click
        Cursor.Current = Cursors.WaitCursor
        Today()
    End Sub

    Private Sub Btn_Today_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Today.ArrowButtonClick
        ' Drops the context menu just below the button's split arrow.
        ContextMenuStrip1.Show(Btn_Today, 0, Btn_Today.Height)
    End Sub

    Private Sub ToolStrip_Open_Mark_AP_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Mark_AP.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Make_an_appointment
            ' All three pickers start at the current moment, not at a clicked day.
            .DateTimePicker1.Value = Now()
            .DateTimePicker2.Value = Now()
            .DateTimePic_Make_EN_date.Value = Now()
            .Search_Data()
            .ShowDialog()
        End With

    End Sub

    Private Sub BtnHolidayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BtnHolidayToolStripMenuItem.Click
        Try
            ' A probe query: any exception here is taken to mean that the holiday table does not
            ' exist yet.
            M_cn.Sql = "select * from tb_Holiday"
            Dim Dt_Check As DataTable = M_cn.cmd_excuteTeDataTable
        Catch ex As Exception
            M_cn.msg_confirm("ฟังชั่นนี้ยังไม่มีตารางฐานข้อมูล  ระบบจะสร้างตารางฐานข้อมูลรองรับ เสร็จแล้ว   กรุณากลิ๊ก เปิดใช้งานอีกครั้ง !", "แจ้งเตือน")
            '--สร้างตารางฐานข้อมูล
            frm_Holiday.CREATE_TBLE_tb_Holiday()
            ' After the table is created, the handler stops; the message asks the user to open the
            ' item again before the holiday form is shown.
            Exit Sub
        End Try
        frm_Holiday.ShowDialog()
    End Sub

    Private Sub Btn_New_Service_Click(sender As Object, e As EventArgs) Handles Btn_New_Service.Click

    End Sub
End Class
