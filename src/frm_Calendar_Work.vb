' A month calendar form that lays out a fixed grid of day panels, numbers the days of the shown
' month and fills each day with work-plan entries read from TB_Work_Plan, filtered by supervisor
' and employee. Load fills or locks the two filters, builds the panels once, then calls
' DisplayCurrentDate, which every month move and filter change calls again to redraw. Clicking a
' panel, day number or entry stores that date in lbl_Onclick and pops up ContextMenuStrip1, whose
' Btn_Open_Work_Plan item opens frm_Work_Plan on that date. Timer1 hides the menu a few ticks
' after the pointer leaves it.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frm_Calendar_Work
    Private listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Only the year and month of this value shape the grid, and navigation moves it by whole
    ''' months.
    ''' </summary>
    Private currentDate As Date = Date.Today
    ''' <summary>
    ''' Date picked last in the grid, read by the menu caption and by the pickers of frm_Work_Plan;
    ''' it keeps the default Date value until a click sets it.
    ''' </summary>
    Dim lbl_Onclick As Date
    Dim lbl_Number As Integer
    Dim lbl1_Date As Date
    ''' <summary>
    ''' The steps run in this order because AddLabelDayToFlDay clears every panel first and
    ''' Work_Plan_Clik then adds entries; swapping them would wipe the entries.
    ''' </summary>
    Friend Sub DisplayCurrentDate()
        Cursor.Current = Cursors.WaitCursor
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")

        Dim firstDayOfWeekOfCurrentDate As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDaysOfCurrentDate As Integer = GetTotalDaysOfCurrentDate()

        AddLabelDayToFlDay(firstDayOfWeekOfCurrentDate, totalDaysOfCurrentDate)

        Work_Plan_Clik(firstDayOfWeekOfCurrentDate)

        ' คำนวณวันที่เริ่มต้นและสิ้นสุดของเดือน
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim lastDayOfMonth As Date = firstDayOfMonth.AddMonths(1).AddDays(-1)
    End Sub

    Private Sub frm_Calendar_Work_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without permission chk_29 both filters are locked: every supervisor, and only entries
        ' under the logged-in user's full name.
        If M_permiss.HasPermission("chk_29") = True Then

            M_cd.Sql = "Select Distinct  W_supervisor_name from TB_Work_Plan  Order by W_supervisor_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(Combo_Supervisor_name)
            ' "ทั้งหมด" is added after the distinct names and acts as the "all" value that
            ' Work_Plan_Clik checks before adding a filter.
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

        ' 42 cells are six weeks of seven days, enough for a 31-day month whose 1st falls in the
        ' last column. Calling this again would append a second set of panels to listFlDay.
        Me.GenerateDayPanel(42)
        Me.DisplayCurrentDate()
    End Sub

    Private Sub PrevMonth()
        currentDate = currentDate.AddMonths(-1)
        Me.DisplayCurrentDate()
    End Sub

    Friend Sub Today()
        currentDate = Date.Today
        Me.DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(1)
        Me.DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Jumps the display to the month of the last clicked date.
    ''' </summary>
    Friend Sub Calendar_Reset_dt()
        currentDate = lbl_Onclick
        Me.DisplayCurrentDate()
    End Sub

    Private Sub Btn_Today_Click(sender As Object, e As EventArgs) Handles Btn_Today.Click
        Me.Today()
    End Sub

    Private Sub Btn_Back_Month_Click(sender As Object, e As EventArgs) Handles Btn_Back_Month.Click
        Me.PrevMonth()
    End Sub

    Private Sub Btn_Next_Month_Click(sender As Object, e As EventArgs) Handles Btn_Next_Month.Click
        Me.NextMonth()
    End Sub

    ''' <summary>
    ''' DayOfWeek counts Sunday as 0, so the 1st's column comes out 1-based: Sunday gives 1,
    ''' Saturday gives 7.
    ''' </summary>
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim firstDayOfWeek As Integer = firstDayOfMonth.DayOfWeek
        Return CInt(firstDayOfWeek) + 1
    End Function

    ''' <summary>
    ''' Steps to the 1st of the next month and back one day, e.g. February 2024 gives 29.
    ''' </summary>
    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim nextMonth As Date = firstDayOfMonth.AddMonths(1)
        Dim lastDayOfCurrentMonth As Date = nextMonth.AddDays(-1)
        Return lastDayOfCurrentMonth.Day
    End Function

    ''' <summary>
    ''' The panels go into TableLayoutPanel2 in the same order they enter listFlDay, so list index i
    ''' is grid cell i.
    ''' </summary>
    Friend Sub GenerateDayPanel(totalDays As Integer)
        For i As Integer = 1 To totalDays
            Dim flDay As New FlowLayoutPanel()
            flDay.BackColor = Color.White
            flDay.BorderStyle = BorderStyle.FixedSingle
            flDay.Cursor = Cursors.Hand
            flDay.AutoScroll = True
            flDay.Dock = DockStyle.Fill

            AddHandler flDay.Click, AddressOf DayPanel_Clik

            TableLayoutPanel2.Controls.Add(flDay)
            listFlDay.Add(flDay)
        Next

        TableLayoutPanel2.Focus()
    End Sub

    Private Sub DayPanel_Clik(sender As Object, e As EventArgs)
        ' Tag holds the day number, or 0 on padding cells, so clicks on blank cells do nothing.
        Dim selectedDay As Integer = DirectCast(sender, FlowLayoutPanel).Tag
        If selectedDay <> 0 Then
            lbl_Onclick = New Date(currentDate.Year, currentDate.Month, selectedDay)

            Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
            ContextMenuStrip1.Show(menuPosition)
        End If
    End Sub

    Private Sub AddLabelDayToFlDay(startDayAtFlNumber As Integer, totalDaysInMonth As Integer)
        For i As Integer = 0 To listFlDay.Count - 1
            Dim flDay As FlowLayoutPanel = listFlDay(i)

            Clear_Panel(flDay)
            flDay.Tag = 0
            flDay.BackColor = Color.White
            ' If the 1st is a Wednesday, start is 4: index 3 gives 3 - 3 + 1 = 1, indices 0 to 2
            ' give 0 or less, and cells past the month's last day stay blank.
            Dim day As Integer = i - (startDayAtFlNumber - 1) + 1
            If day > 0 AndAlso day <= totalDaysInMonth Then
                Dim lblDay As New Label()

                lblDay.AutoSize = True
                lblDay.TextAlign = ContentAlignment.MiddleRight
                lblDay.Size = New Size(170, 20)
                lblDay.Text = day.ToString()
                ' The day number is kept in Name so Get_Date_Number can read it back.
                lblDay.Name = day.ToString()
                lblDay.Font = New Font("Microsoft Sans Serif", 14)
                lblDay.Cursor = Cursors.Hand
                flDay.Tag = day
                flDay.Controls.Add(lblDay)

                ' The aqua mark appears only when the shown month contains today.
                If New Date(currentDate.Year, currentDate.Month, day) = Date.Today Then
                    flDay.BackColor = Color.Aqua
                End If
                AddHandler lblDay.Click, AddressOf Get_Date_Number
            End If
        Next
    End Sub

    Public Sub Get_Date_Number(sender As Object, e As EventArgs)
        ' Name is read late-bound and its text converted to the day number.
        lbl_Number = sender.NAME
        lbl_Onclick = New Date(currentDate.Year, currentDate.Month, lbl_Number)

        Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(menuPosition)
    End Sub

    ''' <summary>
    ''' Loads one month of entries and adds each as a coloured label to its day panel;
    ''' startDayAtFlNumber must be the same offset used to number the panels.
    ''' </summary>
    Private Sub Work_Plan_Clik(startDayAtFlNumber As Integer)
        Cursor.Current = Cursors.WaitCursor
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim lastDayOfMonth As Date = firstDayOfMonth.AddMonths(1).AddDays(-1)

        Dim sql As String
        Dim conditions As New List(Of String)

        ' The month filter compares W_Perform_date as yyyy-MM-dd text, and the CASE ranks statuses
        ' 1, 2, 3 for sorting.
        sql = "SELECT W_date, FORMAT(W_Perform_date, 'HH:mm', 'TH') AS W_Perform_date_Time, FORMAT(W_Closing_date, 'HH:mm', 'TH') AS W_Closing_date_Time, (CASE WHEN W_Status = 'รอดำเนินการ' THEN 1 WHEN W_Status = 'ดำเนินการแล้ว' THEN 2 ELSE 3 END) AS W_Status_Level, W_detail,W_em_name,W_Status FROM TB_Work_Plan WHERE FORMAT(W_Perform_date, 'yyyy-MM-dd', 'EN') BETWEEN '" & M_gn.GetdateStart(firstDayOfMonth) & "' AND '" & M_gn.GetdateStart(lastDayOfMonth) & "'"

        If Me.Combo_Supervisor_name.Text <> "ทั้งหมด" Then
            ' Quotes are doubled so a name with an apostrophe stays inside the SQL string literal.
            conditions.Add("W_supervisor_name = '" & Me.Combo_Supervisor_name.Text.Replace("'", "''") & "'")
        End If

        If Me.ComboBox_Em_name.Text <> "ทั้งหมด" Then
            conditions.Add("W_em_name = '" & Me.ComboBox_Em_name.Text.Replace("'", "''") & "'")
        End If

        If conditions.Count > 0 Then
            sql &= " AND " & String.Join(" AND ", conditions)
        End If

        ' Labels are appended in row order, so within a day pending entries come first, then done
        ' ones, then the rest.
        sql &= " ORDER BY W_date, W_Status_Level ASC"

        M_cd.Sql = sql
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' The entry is placed by W_date. With start 4, day 10 lands at index 10 - 1 + 3 = 12.
            Dim lbl1Date As Date = dt.Rows(i)("W_date").ToString()
            Dim lbl1 As New Label()
            lbl1.Text = ""
            lbl1.AutoSize = False
            ' The date text is kept in Name so Get_date_label can turn it back into a Date.
            lbl1.Name = lbl1Date
            lbl1.TextAlign = ContentAlignment.MiddleLeft
            lbl1.Size = New Size(400, 20)
            lbl1.Font = New Font("Tahoma", 10)

            If dt.Rows(i)("W_Status").ToString() = "รอดำเนินการ" Then
                lbl1.ForeColor = Color.Red
            ElseIf dt.Rows(i)("W_Status").ToString() = "ดำเนินการแล้ว" Then
                lbl1.ForeColor = Color.Blue
            Else
                lbl1.ForeColor = Color.Green
            End If

            lbl1.Text = dt.Rows(i)("W_Perform_date_Time").ToString() & " " & dt.Rows(i)("W_detail").ToString() & " (" & dt.Rows(i)("W_em_name").ToString() & ")"
            lbl1.Cursor = Cursors.Hand
            listFlDay(lbl1Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl1)
            AddHandler lbl1.Click, AddressOf Get_date_label
        Next
    End Sub

    Public Sub Get_date_label(sender As Object, e As EventArgs)
        ' The label's Name text is converted back to a Date using the current culture.
        lbl_Onclick = sender.NAME

        Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(menuPosition)
    End Sub

    ''' <summary>
    ''' All three pickers get the clicked date before the form is reset and shown modally.
    ''' </summary>
    Private Sub Btn_Open_Work_Plan_Click(sender As Object, e As EventArgs) Handles Btn_Open_Work_Plan.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Work_Plan
            .DateTimePicker1.Value = lbl_Onclick
            .DateTimePicker2.Value = lbl_Onclick
            .DateTimePicker3.Value = lbl_Onclick
            .Btn_Save.Text = "บันทึกข้อมูล"
            .Reset_Text()

            .CheckBox1_em_ad.Checked = True

            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Countdown in Timer1 ticks, set back to 4 each time the menu opens.
    ''' </summary>
    Dim CountDow_CloseContextMenuStrip1 As Integer
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        CountDow_CloseContextMenuStrip1 = 4
        Btn_Open_Work_Plan.Text = "1. จัดการแผนงานประจำวัน" & " (" & lbl_Onclick & " )"
    End Sub

    Private Sub ContextMenuStrip1_MouseMove(sender As Object, e As EventArgs) Handles ContextMenuStrip1.MouseMove
        ' Stopping the timer here does not reset the count, so leaving again continues from where
        ' it stopped.
        Timer1.Stop()
    End Sub

    Private Sub Combo_Supervisor_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Supervisor_name.SelectedIndexChanged
        ' Focus() is called here and its result gates the redraw: the grid is rebuilt only when
        ' the combo accepts focus.
        If Combo_Supervisor_name.Focus Then
            DisplayCurrentDate()
        End If
    End Sub
    Private Sub ComboBox_Em_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Em_name.SelectedIndexChanged
        If ComboBox_Em_name.Focus Then
            DisplayCurrentDate()
        End If
    End Sub
    Private Sub ContextMenuStrip1_MouseLeave(sender As Object, e As EventArgs) Handles ContextMenuStrip1.MouseLeave
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Takes one off the count per tick; with the count at 4, the menu hides on the fourth tick
        ' and the timer stops.
        CountDow_CloseContextMenuStrip1 = Val(CountDow_CloseContextMenuStrip1 - 1)
        If CountDow_CloseContextMenuStrip1 > 0 Then
        Else
            ContextMenuStrip1.Hide()
            Timer1.Stop()
        End If
    End Sub

End Class
