' Shows a month calendar of leave records. A fixed grid of day panels is built once, and each time
' the month or a filter changes, the panels are cleared, numbered and filled with one coloured
' label per leave row from TB_Work_Vacation. currentDate selects the month shown. Each click on a
' day panel, day number or leave label stores a date in lbl_Onclick and opens ContextMenuStrip1 at
' the mouse, and that date feeds the menu caption and the leave-entry dialog. The grid must exist
' before DisplayCurrentDate runs, which the load handler ensures through the order of its calls.
Imports System.Drawing.Drawing2D

Public Class frm_Calendar_Vacation
    ''' <summary>
    ''' The month's days fill a contiguous run of this list, starting at the offset computed from
    ''' the weekday of day 1.
    ''' </summary>
    Private listFlDay As New List(Of FlowLayoutPanel)        'list flowlayout days
    Private currentDate As DateTime = DateTime.Today         'set currentDate to today
    ''' <summary>
    ''' Last date chosen by a click. It is read by the menu caption, the leave-entry dialog and
    ''' Calendar_Reset_dt.
    ''' </summary>
    Private lbl_Onclick As DateTime

    Private lbl_Number As Integer
    Private lbl1_Date As DateTime

    ''' <summary>
    ''' Ticks left before the context menu hides itself. It is reset to 4 each time the menu opens.
    ''' </summary>
    Dim CountDow_CloseContextMenuStrip1 As Integer
    ''' <summary>
    ''' One tooltip is shared by all day-number labels and is cleared on each redraw.
    ''' </summary>
    Private dayToolTip As New ToolTip

    ''' <summary>
    ''' Redraws the month in currentDate. It clears and numbers the cells, then adds leave labels,
    ''' and both steps use the same start offset so numbers and entries land in the same cells.
    ''' </summary>
    Friend Sub DisplayCurrentDate()           'show data on running leave
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy") 'display "month, year"
        Dim StartDayAtFlNumber As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDaysinMonth As Integer = GetTotalDaysOfCurrentDate()
        AddLabelDayToFlDay(StartDayAtFlNumber, totalDaysinMonth)
        Work_Plan_Clik(StartDayAtFlNumber)

        Dim date1 As New DateTime(currentDate.Year, currentDate.Month, 1)
        Dim date2 As DateTime = date1.AddMonths(1).AddDays(-1)

    End Sub

    Private Sub frm_Calendar_Work_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Users with chk_30 can filter by any supervisor and employee. Others get the catch-all
        ' supervisor text and their own login name, so Work_Plan_Clik takes its employee-only
        ' branch for them.
        If M_permiss.HasPermission("chk_30") Then
            M_cd.Sql = "Select Distinct  V_supervisor_name from TB_Work_Vacation  Order by V_supervisor_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(Combo_Supervisor_name)
            ' The catch-all text is added after the names from the database. Work_Plan_Clik drops
            ' the matching filter whenever a combo shows it.
            Combo_Supervisor_name.Properties.Items.Add("ทั้งหมด")
            Combo_Supervisor_name.Text = "ทั้งหมด"
            Combo_Supervisor_name.Enabled = True

            M_cd.Sql = "Select Distinct  V_em_name from TB_Work_Vacation  Order by V_em_name ASC"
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

        ' 42 cells give six rows of seven, enough for any month: a 31-day month starting on
        ' Saturday has start 7 and ends at index 30 + 6 = 36.
        GenerateDayPanel(totalDays:=42)
        DisplayCurrentDate()

    End Sub
    Private Sub Combo_Supervisor_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Supervisor_name.SelectedIndexChanged
        ' Redraws only while the user is working the editor, so Text set in code, as in the load
        ' handler, does not trigger an extra query.
        If Combo_Supervisor_name.EditorContainsFocus Then
            DisplayCurrentDate()
        End If
    End Sub
    Private Sub ComboBox_Em_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Em_name.SelectedIndexChanged
        If ComboBox_Em_name.EditorContainsFocus Then
            DisplayCurrentDate()
        End If

    End Sub

    Private Sub PrevMonth()
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub

    Friend Sub Today()
        currentDate = DateTime.Today
        DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(1)
        DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Moves the view to the month of the last clicked date.
    ''' </summary>
    Friend Sub Calendar_Reset_dt()
        currentDate = lbl_Onclick
        DisplayCurrentDate()
    End Sub


    Private Sub Btn_Today_Click(sender As Object, e As EventArgs) Handles Btn_Today.Click
        Today()
    End Sub

    Private Sub Btn_Back_Month_Click(sender As Object, e As EventArgs) Handles Btn_Back_Month.Click
        PrevMonth()
    End Sub

    Private Sub Btn_Next_Month_Click(sender As Object, e As EventArgs) Handles Btn_Next_Month.Click
        NextMonth()
    End Sub

    ''' <summary>
    ''' Returns the 1-based cell for day 1, with Sunday = 1 through Saturday = 7. For example, 1 Jan
    ''' 2018 is a Monday, DayOfWeek 1, so this returns 2 and day 1 goes to index 1.
    ''' </summary>
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim date1 As New DateTime(currentDate.Year, currentDate.Month, 1)      'if curDate = 25/01/2018, date1 = 01/01/2018
        Return CInt(date1.DayOfWeek) + 1
    End Function

    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim date1 As New DateTime(currentDate.Year, currentDate.Month, 1)      'if curDate = 25/01/2018, date1 = 01/01/2018
        Dim date2 As DateTime = date1.AddMonths(1)        'date2 = 01/02/2018 because curDate = 25/01/2018
        date2 = date2.AddDays(-1)               'date2 now = 31/01/2018
        Return date2.Day

    End Function


    ''' <summary>
    ''' Each panel docks to fill its TableLayoutPanel2 cell and scrolls when its labels overflow.
    ''' Click handling lets empty areas of a cell open the menu too.
    ''' </summary>
    Friend Sub GenerateDayPanel(ByVal totalDays As Integer)

        For i = 1 To totalDays     'i is day

            Dim flDay As New FlowLayoutPanel
            flDay.BackColor = Color.White
            flDay.BorderStyle = BorderStyle.FixedSingle
            flDay.Cursor = Cursors.Hand

            flDay.AutoScroll = True
            flDay.Dock = DockStyle.Fill

            AddHandler flDay.Click, AddressOf DayPanel_Clik    'to remember: addhandler is Adding interaction
            TableLayoutPanel2.Controls.Add(flDay)
            listFlDay.Add(flDay)
        Next
        TableLayoutPanel2.Focus()
    End Sub

    ''' <summary>
    ''' Cells outside the month keep Tag 0 and ignore clicks. Otherwise the tag is the day number,
    ''' combined with the displayed month and year.
    ''' </summary>
    Private Sub DayPanel_Clik(sender As Object, e As EventArgs)

        Dim d As Integer = CType(CType(sender, FlowLayoutPanel).Tag, Integer)
        If d <> 0 Then
            lbl_Onclick = (New DateTime(currentDate.Year, currentDate.Month, d))
            Dim loc As Point = New Point(MousePosition.X, MousePosition.Y)
            ContextMenuStrip1.Show(loc)
        End If
    End Sub

    Private Sub AddLabelDayToFlDay(ByVal startDayAtFlNumber As Integer, ByVal totalDaysInMonth As Integer)
        ' The previous month's labels are discarded, so their tooltip registrations are removed as
        ' well.
        dayToolTip.RemoveAll()
        ' Every cell is reset first. Cells the numbering loop never reaches stay white with Tag 0.
        For Each item In listFlDay
            Clear_Panel(item)       'clear prvious month data from flday
            item.Tag = 0               'reset to tag day
            item.BackColor = Color.White
        Next
        Try

            For i = 1 To totalDaysInMonth

                Dim txt As New Label
                ' The shared tooltip gets the same settings on every pass; only the label it is
                ' registered for changes.
                Dim t As ToolTip = dayToolTip

                txt.AutoSize = False
                txt.TextAlign = ContentAlignment.MiddleLeft
                txt.Size = New Size(100, 20)                              'width
                txt.Text = i
                ' Name carries the day number as text, and Get_Date_Number turns it back into a
                ' number.
                txt.Name = i
                txt.Font = New Font("Microsoft Sans Serif", 14)

                t.ToolTipTitle = "สถานะการลา"
                t.ToolTipIcon = ToolTipIcon.Info
                t.UseFading = True
                t.UseAnimation = True
                t.IsBalloon = True
                t.ShowAlways = True
                t.InitialDelay = 500
                t.AutoPopDelay = 5000
                t.ReshowDelay = 500
                t.SetToolTip(txt, vbCrLf & "สีแดง = รออนุมัติ" & vbCrLf & vbCrLf &
                                    "สีเขียว = อนุมัติแล้ว")

                txt.Cursor = Cursors.Hand

                ' Offset example: January 2018 has start 2, so day 15 goes to index 14 + 1 = 15.
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).Tag = i
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).Controls.Add(txt)
                ' Today's cell is tinted only when the displayed month contains today.
                If New DateTime(currentDate.Year, currentDate.Month, i) = Date.Today Then   'mark day current
                    listFlDay(i - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
                End If

                AddHandler txt.Click, AddressOf Get_Date_Number

            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles clicks on a day number. The label's Name, such as "15", is converted by late binding
    ''' into lbl_Number and combined with the displayed month.
    ''' </summary>
    Public Sub Get_Date_Number(sender As Object, e As EventArgs)
        lbl_Number = sender.NAME
        lbl_Onclick = (New DateTime(currentDate.Year, currentDate.Month, lbl_Number))

        Dim loc As Point = New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(loc)

    End Sub

    ''' <summary>
    ''' Loads leave rows for the displayed month and adds one label per row to the cell of its date.
    ''' Labels go after the day number already in that cell.
    ''' </summary>
    Private Sub Work_Plan_Clik(ByVal startDayAtFlNumber As Integer)
        Dim date1 As New DateTime(currentDate.Year, currentDate.Month, 1)      'if curDate = 25/01/2018, date1 = 01/01/2018
        Dim date2 As DateTime = date1.AddMonths(1).AddDays(-1)  'last day of the month


        ' The four branches cover every combination of the two combos showing or not showing the
        ' catch-all text. Each selected name becomes an equality filter, with apostrophes doubled
        ' inside the SQL literal. Both date bounds are formatted by M_gn.GetdateStart.
        If Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" Then
            M_cd.Sql = "Select * from TB_Work_Vacation where V_Vacation_date between '" & M_gn.GetdateStart(date1) & "' AND '" &
                                                 M_gn.GetdateStart(date2) & "'"
        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "Select * from TB_Work_Vacation where V_Vacation_date between '" & M_gn.GetdateStart(date1) & "' AND '" &
                                                    M_gn.GetdateStart(date2) & "' AND V_em_name='" & ComboBox_Em_name.Text.Replace("'", "''") & "'"
        ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "Select * from TB_Work_Vacation where V_Vacation_date between '" & M_gn.GetdateStart(date1) & "' AND '" &
                                                        M_gn.GetdateStart(date2) & "' AND V_em_name='" & ComboBox_Em_name.Text.Replace("'", "''") & "' AND V_supervisor_name='" & Combo_Supervisor_name.Text.Replace("'", "''") & "'"
        ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" Then
            M_cd.Sql = "Select * from TB_Work_Vacation where V_Vacation_date between '" & M_gn.GetdateStart(date1) & "' AND '" &
                                                        M_gn.GetdateStart(date2) & "' AND V_supervisor_name='" & Combo_Supervisor_name.Text.Replace("'", "''") & "'"
        End If

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' With no rows, totalRow is -1, so the loop body never runs.
        Dim totalRow As Integer = dt.Rows.Count - 1
        Dim g As Graphics
        Dim lg As LinearGradientBrush

        For R = 0 To totalRow

            ' The date is turned into text and converted back to Date, so the conversion follows
            ' the current culture.
            Dim D1 As Date = dt.Rows(R).Item("V_Vacation_date").ToString
            Dim txt_lv As New Label




            ' Each of the three status values paints its own vertical gradient into a bitmap used
            ' as the label background; any other status keeps the default background. The bitmap
            ' takes the label's size at this point, before Size is set below.
            If dt.Rows(R).Item("V_Status").ToString = "ขอลาหยุด" Then
                lg = New LinearGradientBrush(txt_lv.DisplayRectangle, Color.LightCyan, Color.OrangeRed, LinearGradientMode.Vertical)
                txt_lv.BackgroundImage = New Bitmap(txt_lv.Width, txt_lv.Height)
                g = Graphics.FromImage(txt_lv.BackgroundImage)
                g.FillRectangle(lg, txt_lv.DisplayRectangle)
                g.Dispose()
                lg.Dispose()

            ElseIf dt.Rows(R).Item("V_Status").ToString = "รออนุมัติ" Then

                lg = New LinearGradientBrush(txt_lv.DisplayRectangle, Color.White, Color.Yellow, LinearGradientMode.Vertical)
                txt_lv.BackgroundImage = New Bitmap(txt_lv.Width, txt_lv.Height)
                g = Graphics.FromImage(txt_lv.BackgroundImage)
                g.FillRectangle(lg, txt_lv.DisplayRectangle)
                g.Dispose()
                lg.Dispose()

            ElseIf dt.Rows(R).Item("V_Status").ToString = "อนุมัติ" Then

                lg = New LinearGradientBrush(txt_lv.DisplayRectangle, Color.LightCyan, Color.LightGreen, LinearGradientMode.Vertical)
                txt_lv.BackgroundImage = New Bitmap(txt_lv.Width, txt_lv.Height)
                g = Graphics.FromImage(txt_lv.BackgroundImage)
                g.FillRectangle(lg, txt_lv.DisplayRectangle)
                g.Dispose()
                lg.Dispose()

            End If

            txt_lv.ForeColor = Color.Black
            ' Stores the date as text so Get_date_label can recover it from the clicked label.
            txt_lv.Name = D1
            txt_lv.Font = New Font("Tahoma", 10)
            txt_lv.Text = ""
            txt_lv.AutoSize = False
            txt_lv.TextAlign = ContentAlignment.MiddleLeft
            txt_lv.Size = New Size(300, 20)

            ' Detail is shown only when present: "name - type (status)" versus "name - type -
            ' detail (status)".
            If dt.Rows(R).Item("V_detail").ToString = "" Then
                txt_lv.Text = dt.Rows(R).Item("V_em_name").ToString & " - " & dt.Rows(R).Item("V_Type").ToString & " (" & dt.Rows(R).Item("V_Status").ToString & ")"
            Else
                txt_lv.Text = dt.Rows(R).Item("V_em_name").ToString & " - " & dt.Rows(R).Item("V_Type").ToString & " - " & dt.Rows(R).Item("V_detail").ToString & " (" & dt.Rows(R).Item("V_Status").ToString & ")"
            End If

            txt_lv.Cursor = Cursors.Hand
            ' Uses the same offset formula as the numbering, so an entry dated the 15th lands in
            ' the cell holding label 15.
            listFlDay(D1.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(txt_lv)

            AddHandler txt_lv.Click, AddressOf Get_date_label
        Next

    End Sub

    Public Sub Get_date_label(sender As Object, e As EventArgs)
        ' Converts the Name text back to a DateTime by late binding, reversing the assignment in
        ' Work_Plan_Clik.
        lbl_Onclick = sender.NAME
        Dim loc As Point = New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(loc)
    End Sub

    Private Sub Btn_Open_Vacation_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_Vacation_ad.Click
        ' Both pickers start on the clicked date, giving a one-day range, and Reset_Text runs
        ' before the modal dialog opens.
        With frm_Vacation_ad
            .DateTimePicker1.Value = lbl_Onclick
            .DateTimePicker2.Value = lbl_Onclick
            .Reset_Text()
            .ShowDialog()
        End With

    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Each opening restarts the countdown. The timer runs only after the mouse leaves the
        ' menu.
        CountDow_CloseContextMenuStrip1 = 4

        Btn_Open_Vacation_ad.Text = "1. บันทึกวันลา (" & lbl_Onclick & " )"


    End Sub

    Private Sub ContextMenuStrip1_MouseMove(sender As Object, e As EventArgs) Handles ContextMenuStrip1.MouseMove
        ' Moving over the menu pauses the countdown without resetting it, so leaving again resumes
        ' from the remaining ticks.
        Timer1.Stop()
    End Sub

    Private Sub ContextMenuStrip1_MouseLeave(sender As Object, e As EventArgs) Handles ContextMenuStrip1.MouseLeave

        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Decrements by one per tick. At zero the menu hides and the timer stops until the next
        ' MouseLeave.
        CountDow_CloseContextMenuStrip1 = Val(CountDow_CloseContextMenuStrip1 - 1)
        If CountDow_CloseContextMenuStrip1 <= 0 Then
            ContextMenuStrip1.Hide()
            Timer1.Stop()
        End If
    End Sub

End Class
