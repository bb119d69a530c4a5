' Shows a month as a 42-cell grid of day panels, numbers the days of the month and adds a label
' for each follow-up record dated in that month. Load builds the panels once, and every later
' redraw reuses them. DisplayCurrentDate clears the panels and fills them again from currentDate,
' which the navigation methods change first. Clicking a day, a day number or a record label stores
' that date in lbl_Onclick and then pops up ContextMenuStrip1. The menu opens another form for the
' stored date, and a timer closes it after the mouse has left it for a while.
Imports System.ComponentModel
Imports DevExpress.XtraEditors


Public Class frm_Calendar_Follo

    ''' <summary>
    ''' The panels are kept in grid order, left to right and top to bottom, so a day's panel is
    ''' found by its index.
    ''' </summary>
    Dim listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Any date inside the month being shown; only its year and month are used to build the grid.
    ''' </summary>
    Dim currentDate As Date = Date.Today
    ''' <summary>
    ''' Date chosen by the last click; the menu caption, the follow-up form and Calendar_Reset_dt
    ''' all read it.
    ''' </summary>
    Dim lbl_Onclick As Date
    Dim lbl_Number As Integer
    Dim lbl1_Date As Date
    ''' <summary>
    ''' Number of timer ticks left before the context menu hides itself.
    ''' </summary>
    Dim CountDow_CloseContextMenuStrip1 As Integer

    Sub DisplayCurrentDate()
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")
        ' A 1-based grid column for day 1, so Sunday gives 1.
        Dim startDayAtFlNumber As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDaysInMonth As Integer = GetTotalDaysOfCurrentDate()
        AddLabelDayToFlDay(startDayAtFlNumber, totalDaysInMonth)
        ' Record labels are added after the day labels, so each one follows the day number in its
        ' panel's flow.
        Work_Plan_Clik(startDayAtFlNumber)
        Dim dt_Start As New Date(currentDate.Year, currentDate.Month, 1)
        Dim dt_end As Date = dt_Start.AddMonths(1).AddDays(-1)

    End Sub
    Private Sub frm_Calendar_Follo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Six rows of seven cells always fit a month. A 31-day month starting on Saturday ends at
        ' index 6+30=36.
        GenerateDayPanel(42)
        DisplayCurrentDate()

    End Sub
    ''' <summary>
    ''' The grid is rebuilt from the new currentDate, and each view change goes through
    ''' DisplayCurrentDate this way.
    ''' </summary>
    Private Sub PrevMonth()
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub

    Sub Today()
        currentDate = Date.Today
        DisplayCurrentDate()
    End Sub
    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(1)
        DisplayCurrentDate()
    End Sub
    Sub Calendar_Reset_dt()
        ' Jumps the view to the month of the last clicked date.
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
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim fistDayOfCurrentDate As New Date(currentDate.Year, currentDate.Month, 1)
        ' DayOfWeek counts from Sunday=0. A month starting on Wednesday (3) gives 4, so day 1 goes
        ' into listFlDay(3).
        Return fistDayOfCurrentDate.DayOfWeek + 1
    End Function
    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim fistDayOfCurrentDate As New Date(currentDate.Year, currentDate.Month, 1)
        ' The first of the next month minus one day gives the last day. For February in a leap
        ' year that is the 29th, so the result is 29.
        Dim LastDayOfCurrentDate = fistDayOfCurrentDate.AddMonths(1)
        LastDayOfCurrentDate = LastDayOfCurrentDate.AddDays(-1)
        Return LastDayOfCurrentDate.Day
    End Function
    Sub GenerateDayPanel(totalDays As Integer)
        For i = 1 To totalDays
            Dim flDay As New FlowLayoutPanel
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
        ' Tag holds the day number, or 0 for a blank cell before or after the month.
        Dim DAY_NO As Integer = CType(sender, FlowLayoutPanel).Tag
        ' Clicks on blank cells open no menu.
        If DAY_NO <> 0 Then
            lbl_Onclick = New Date(currentDate.Year, currentDate.Month, DAY_NO)
            Dim p As Point = New Point(MousePosition.X, MousePosition.Y)
            ContextMenuStrip1.Show(p)
        End If
    End Sub
    Private Sub AddLabelDayToFlDay(startDayAtFlNumber As Integer, totalDaysInMonth As Integer)
        'reset
        For Each flDay As FlowLayoutPanel In listFlDay
            Clear_Panel(flDay)
            ' Tag 0 marks the panel as blank until a day number is placed in it.
            flDay.Tag = 0
            flDay.BackColor = Color.White
        Next

        'add
        Try
            For i = 1 To totalDaysInMonth
                Dim lblDay As New Label
                lblDay.AutoSize = False
                lblDay.TextAlign = ContentAlignment.MiddleLeft
                lblDay.Size = New Size(100, 20)
                lblDay.Text = i
                ' The day number is also stored as the Name, which Get_Date_Number reads back.
                lblDay.Name = i
                lblDay.Font = New Font("Microsoft Sans Serif", 14)
                lblDay.Cursor = Cursors.Hand
                ' Day i goes to index i-1 plus the start offset. Day 10 of a month starting in
                ' column 4 gives 9+3=12.
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).Tag = i
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).Controls.Add(lblDay)
                Dim NowDate As New Date(currentDate.Year, currentDate.Month, i)
                If NowDate = Date.Today Then
                    listFlDay(i - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
                End If
                AddHandler lblDay.Click, AddressOf Get_Date_Number
            Next
        Catch ex As Exception

        End Try
    End Sub

    Sub Get_Date_Number(sender As Object, e As EventArgs)

        ' The late-bound Name string converts to the Integer day number.
        lbl_Number = sender.NAME
        lbl_Onclick = New Date(currentDate.Year, currentDate.Month, lbl_Number)
        Dim p As Point = New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(p)
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''Work_Plan_Clik
    Private Sub Work_Plan_Clik(startDayAtFlNumber As Integer)
        Dim dt_Start As New Date(currentDate.Year, currentDate.Month, 1)
        Dim dt_end As Date = dt_Start.AddMonths(1).AddDays(-1)
        Try
            ' Selects the rows whose Follo_Date lies between the first and last day of the month
            ' being shown.
            M_cd.Sql = ("select T1.IR_ID,T1.Follo_Date,T1.Follo_Detail,T1.Follo_Summary, (T3.FirstName+''+T3.LastName)as EM_Name ,  (T2.IR_Name_Lastname+''+T2.IR_Nic_Name+''+T2.IR_Contact)as IR_Contact from TB_Home_Interested_Detail T1 inner join TB_Home_Interested T2 ON T1.IR_ID=T2.Rows_ID inner join tb_User_Account T3 ON T2.IR_Username=T3.Username Where T1.Follo_Date between '" & M_gn.GetdateStart(dt_Start) & "' AND '" & M_gn.GetdateStart(dt_end) & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            For I = 0 To dt.Rows.Count - 1

                ' The field is converted through its string form into a Date. Only the day part
                ' picks the panel.
                Dim Follo_Date As Date = dt.Rows(I)("Follo_Date").ToString
                Dim DAY_NO As Integer = Follo_Date.Day
                Dim panel As New Label
                Dim lb As Drawing.Drawing2D.LinearGradientBrush
                ' The gradient fill is painted once into a bitmap used as the label's background.
                ' The Graphics and the brush are released right after.
                lb = New Drawing2D.LinearGradientBrush(panel.DisplayRectangle, Color.LightCyan, Color.White, Drawing2D.LinearGradientMode.Vertical)
                panel.BackgroundImage = New Bitmap(panel.Width, panel.Height)
                Dim graphic As Drawing.Graphics = Graphics.FromImage(panel.BackgroundImage)
                graphic.FillRectangle(lb, panel.DisplayRectangle)
                graphic.Dispose()
                lb.Dispose()
                panel.ForeColor = Color.Black

                ' The record's date is kept as the Name, so Get_date_label can turn it back into a
                ' Date.
                panel.Name = Follo_Date
                panel.Font = New Font("Tahoma", 10)
                panel.Text = ""
                panel.AutoSize = False
                panel.TextAlign = ContentAlignment.MiddleLeft
                panel.Size = New Size(300, 20)
                panel.Text = dt.Rows(I)("IR_Contact").ToString + " - " + dt.Rows(I)("Follo_Summary").ToString
                panel.Cursor = Cursors.Hand
                listFlDay(DAY_NO - 1 + (startDayAtFlNumber - 1)).Controls.Add(panel)
                AddHandler panel.Click, AddressOf Get_date_label


            Next
        Catch ex As Exception
            ' An error stops the loop, so later rows get no label, and the message is shown.
            MsgBox(ex.Message)

        End Try

    End Sub
    Sub Get_date_label(sender As Object, e As EventArgs)

        ' The Name string set in Work_Plan_Clik converts back into a Date.
        lbl_Onclick = sender.NAME
        Dim p As Point = New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(p)
    End Sub
    Private Sub Btn_Open_Vacation_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_Vacation_ad.Click
        With frm_interested_Follo
            ' The clicked date is assigned before Get_Data_To_GridView1 runs. The form is then
            ' shown modally.
            .DateTimePicker1.Value = lbl_Onclick
            .Get_Data_To_GridView1()

            .ShowDialog()
        End With

    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Each opening restarts the countdown, and the caption shows the stored date.
        CountDow_CloseContextMenuStrip1 = 4
        Btn_Open_Vacation_ad.Text = "1. บันทึกแผนการติดตาม (" & lbl_Onclick & " )"
    End Sub
    Private Sub ContextMenuStrip1_MouseMove(sender As Object, e As EventArgs) Handles ContextMenuStrip1.MouseMove
        ' Pausing the timer does not refill the count, so ticks used before the mouse came back
        ' are not restored.
        Timer1.Stop()
    End Sub
    Private Sub ContextMenuStrip1_MouseLeave(sender As Object, e As EventArgs) Handles ContextMenuStrip1.MouseLeave
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Counts down one step on each tick while the mouse is away from the menu. The menu hides,
        ' and the timer stops, when the count reaches zero.
        CountDow_CloseContextMenuStrip1 = CInt(Val(CountDow_CloseContextMenuStrip1 - 1))
        If CountDow_CloseContextMenuStrip1 <= 0 Then
            ContextMenuStrip1.Hide()
            Timer1.Stop()
        End If
    End Sub
End Class
