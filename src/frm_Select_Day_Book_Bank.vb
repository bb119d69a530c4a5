' Shows a month calendar of bank-book activity, with one panel per day holding that day's
' received, paid and remaining sums plus any holiday notes, and three labels with the month
' totals. On load, a fixed list of 42 day panels is built once. DisplayCurrentDate then redraws
' those panels for the month in currentDate in a set order: reset and number the cells, add
' holiday labels, add per-day sums from tb_Book_Bank, then fill the totals. The book combo selects
' either every book or the books whose name contains the selected text. Month buttons and combo
' changes update currentDate or the filter and redraw, while clicking a day cell opens the money
' entry form for that date and redraws once it closes.
Imports DevExpress.XtraEditors.Repository

Public Class frm_Select_Day_Book_Bank
    ''' <summary>
    ''' Day cells in grid order, where index 0 is the first cell of the first week row.
    ''' GenerateDayPanel fills it once and every month reuses it, so all day-to-cell lookups index
    ''' into this list.
    ''' </summary>
    Private listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Only the year and month are read when drawing, so AddMonths moving the day, for example from
    ''' the 31st to the 30th, has no effect on what is shown.
    ''' </summary>
    Private currentDate As DateTime = DateTime.Today

#Region "Load"
    Private Sub frm_Select_Date_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 42 cells cover six weeks of seven days. The largest index ever used is 6 + 31 - 1 = 36,
        ' for a 31-day month that starts on a Saturday.
        GenerateDayPanel(42)
        DisplayCurrentDate()
    End Sub
#End Region
#Region "Sub_fn"
    ''' <summary>
    ''' Adds the per-day money labels for currentDate's month. startDayAtFlNumber is the 1-based
    ''' cell of day 1, so day d goes to listFlDay(d - 1 + startDayAtFlNumber - 1). For example, with
    ''' day 1 on a Wednesday (start 4), day 10 lands at index 12. This must run after
    ''' AddLabelDayToFlDay so these labels follow the day number and holiday labels in each cell.
    ''' </summary>
    Private Sub AddAppointmentToFlDay(ByVal startDayAtFlNumber As Integer)

        ' The all-books entry sums across every book for each date, and any other text filters by
        ' book name in the Else branch.
        If Combo_BK_Name.Text = "สมุดบัญชีทั้งหมด" Then   'เลือก สมุดบัญชีทั้งหมด
            Dim dtp_Date_St As New DateTime(currentDate.Year, currentDate.Month, 1)
            ' The first of next month minus one day gives the last day, so the inclusive BETWEEN
            ' covers the whole month.
            Dim dtp_Date_END As Date = dtp_Date_St.AddMonths(1).AddDays(-1)
            ' Grouping by FT_Date gives at most one row per date, summing received, paid and
            ' carried-forward amounts over every book.
            Dim sSQL As String = "select FT_Date,sum(T_M_RCV)as TotalRCV,sum(T_M_Pay)as TotalPay,sum(M_Total_Next)as Money_Total from tb_Book_Bank where FT_Date between '" &
                                         M_gn.GetdateStart(dtp_Date_St) & "' AND '" & M_gn.GetdateStart(dtp_Date_END) & "' Group By FT_Date"
            Dim dt As DataTable = QueryAsDataTable(sSQL)
            For Each row As DataRow In dt.Rows
                Dim dtp_Date As Date = Date.Parse(row("FT_Date"))
                Dim Lb_WorkDay_RCV As New Label
                Dim Lbl_System As New Label
                Dim Lbl_WorkDay_Pay As New Label
                Dim Lbl_WorkDay_Money As New Label
                Lb_WorkDay_RCV.AutoSize = False
                Lb_WorkDay_RCV.TextAlign = ContentAlignment.BottomRight
                ' This label has no text and a height of one pixel, and it is added to the cell of
                ' every returned row ahead of the receive label.
                Lb_WorkDay_RCV.Size = New Size(120, 1)
                Lb_WorkDay_RCV.SendToBack()
                Lb_WorkDay_RCV.Cursor = Cursors.Default
                listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lb_WorkDay_RCV)
                Dim Total_RCV As Double = CDbl(row("TotalRCV"))
                ' The receive and pay labels appear only for positive sums, while the
                ' remaining-balance label further down is always added, even when it is zero.
                If Total_RCV > 0 Then
                    Lbl_System.AutoSize = False
                    Lbl_System.TextAlign = ContentAlignment.BottomRight
                    Lbl_System.Size = New Size(120, 20)
                    ' The #,##0 format groups thousands and rounds off decimals, so 1234.6 shows
                    ' as 1,235.
                    Lbl_System.Text = "รับ  " & Total_RCV.ToString("#,##0")
                    Lbl_System.Font = New Font("Microsoft Sans Serif", 10)
                    Lbl_System.ForeColor = Color.Green
                    Lbl_System.SendToBack()
                    Lbl_System.Cursor = Cursors.Default
                    listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_System)
                End If
                Dim Total_Pay As Double = CDbl(row("TotalPay"))
                If Total_Pay > 0 Then
                    Lbl_WorkDay_Pay.AutoSize = False
                    Lbl_WorkDay_Pay.TextAlign = ContentAlignment.BottomRight
                    Lbl_WorkDay_Pay.Size = New Size(120, 20)
                    Lbl_WorkDay_Pay.Text = "จ่าย  " & Total_Pay.ToString("#,##0")
                    Lbl_WorkDay_Pay.Font = New Font("Microsoft Sans Serif", 10)
                    Lbl_WorkDay_Pay.ForeColor = Color.Red
                    Lbl_WorkDay_Pay.SendToBack()
                    Lbl_WorkDay_Pay.Cursor = Cursors.Default
                    listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_WorkDay_Pay)
                End If

                Dim Total_Money As Double = CDbl(row("Money_Total"))
                Lbl_WorkDay_Money.AutoSize = False
                Lbl_WorkDay_Money.TextAlign = ContentAlignment.BottomRight
                Lbl_WorkDay_Money.Size = New Size(120, 20)
                Lbl_WorkDay_Money.Text = "เหลือ  " & Total_Money.ToString("#,##0")
                Lbl_WorkDay_Money.Font = New Font("Microsoft Sans Serif", 10)
                Lbl_WorkDay_Money.ForeColor = Color.Blue
                Lbl_WorkDay_Money.SendToBack()
                Lbl_WorkDay_Money.Cursor = Cursors.Default
                listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_WorkDay_Money)

            Next

        Else    'เลือกระบุ สมุดบัญชี
            Dim dtp_Date_St As New DateTime(currentDate.Year, currentDate.Month, 1)
            Dim dtp_Date_END As Date = dtp_Date_St.AddMonths(1).AddDays(-1)

            ' LIKE '%text%' matches every book whose name contains the selected text. Grouping by
            ' both date and book gives one row per book per date, so a date with two matching
            ' books gets two stacked label sets in the same cell. Single quotes are doubled so the
            ' text stays inside the SQL literal.
            Dim sSQL As String = "select FT_Date,Book_Name,sum(T_M_RCV)as TotalRCV,sum(T_M_Pay)as TotalPay,sum(M_Total_Next)as Money_Total from tb_Book_Bank where FT_Date between '" &
                                        M_gn.GetdateStart(dtp_Date_St) & "' AND '" & M_gn.GetdateStart(dtp_Date_END) & "' AND Book_Name like '%" & Combo_BK_Name.Text.Replace("'", "''") & "%' Group By FT_Date,Book_Name"
            Dim dt As DataTable = QueryAsDataTable(sSQL)
            For Each row As DataRow In dt.Rows
                Dim dtp_Date As Date = Date.Parse(row("FT_Date"))
                Dim Lb_WorkDay_RCV As New Label
                Dim Lbl_System As New Label
                Dim Lbl_WorkDay_Pay As New Label
                Dim Lbl_WorkDay_Money As New Label
                Lb_WorkDay_RCV.AutoSize = False
                Lb_WorkDay_RCV.TextAlign = ContentAlignment.BottomRight
                Lb_WorkDay_RCV.Size = New Size(120, 1)
                Lb_WorkDay_RCV.SendToBack()
                Lb_WorkDay_RCV.Cursor = Cursors.Default
                listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lb_WorkDay_RCV)
                Dim Total_RCV As Double = CDbl(row("TotalRCV"))
                If Total_RCV > 0 Then
                    Lbl_System.AutoSize = False
                    Lbl_System.TextAlign = ContentAlignment.BottomRight
                    Lbl_System.Size = New Size(120, 20)
                    Lbl_System.Text = "รับ  " & Total_RCV.ToString("#,##0")
                    Lbl_System.Font = New Font("Microsoft Sans Serif", 10)
                    Lbl_System.ForeColor = Color.Green
                    Lbl_System.SendToBack()
                    Lbl_System.Cursor = Cursors.Default
                    listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_System)
                End If
                Dim Total_Pay As Double = CDbl(row("TotalPay"))
                If Total_Pay > 0 Then
                    Lbl_WorkDay_Pay.AutoSize = False
                    Lbl_WorkDay_Pay.TextAlign = ContentAlignment.BottomRight
                    Lbl_WorkDay_Pay.Size = New Size(120, 20)
                    Lbl_WorkDay_Pay.Text = "จ่าย  " & Total_Pay.ToString("#,##0")
                    Lbl_WorkDay_Pay.Font = New Font("Microsoft Sans Serif", 10)
                    Lbl_WorkDay_Pay.ForeColor = Color.Red
                    Lbl_WorkDay_Pay.SendToBack()
                    Lbl_WorkDay_Pay.Cursor = Cursors.Default
                    listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_WorkDay_Pay)
                End If
                Dim Total_Money As Double = CDbl(row("Money_Total"))
                Lbl_WorkDay_Money.AutoSize = False
                Lbl_WorkDay_Money.TextAlign = ContentAlignment.BottomRight
                Lbl_WorkDay_Money.Size = New Size(120, 20)
                Lbl_WorkDay_Money.Text = "เหลือ  " & Total_Money.ToString("#,##0")
                Lbl_WorkDay_Money.Font = New Font("Microsoft Sans Serif", 10)
                Lbl_WorkDay_Money.ForeColor = Color.Blue
                Lbl_WorkDay_Money.SendToBack()
                Lbl_WorkDay_Money.Cursor = Cursors.Default
                listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_WorkDay_Money)

            Next

        End If


    End Sub

    ''' <summary>
    ''' Click handler wired to every day cell. A cell's Tag holds its day number, or 0 for cells
    ''' outside the month, so clicks on blank cells do nothing.
    ''' </summary>
    Private Sub AddNewAppointment(ByVal sender As Object, ByVal e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        Dim selectedDay As Int32 = DirectCast(sender, FlowLayoutPanel).Tag
        If Not selectedDay = 0 Then
            With frm_insert_Mouney
                ' All three date pickers on the entry form start at the clicked day of the
                ' displayed month.
                .DateTimePicker1.Value = New Date(currentDate.Year, currentDate.Month, selectedDay)
                .DateTimePicker2.Value = New Date(currentDate.Year, currentDate.Month, selectedDay)
                .DateTimePicker3.Value = New Date(currentDate.Year, currentDate.Month, selectedDay)
                ' Sql is a shared variable read by cmd_excuteScalar, so it must be assigned just
                ' before each call. The logged-in user's Chk_10 value picks which branch fills the
                ' book fields.
                Sql = "select Chk_10 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
                Dim Check_Data As Double = cmd_excuteScalar()
                ' A value of 1 loads every distinct book name into both combos and adds the
                ' all-books entry to the search combo. Any other value fills the fields from the
                ' current shop's bank record instead.
                If Check_Data = 1 Then
                    Sql = "select Book_Name from tb_Book_Bank Group By Book_Name Order by Book_Name ASC"
                    cmd_excuteComboBoxAndListBox(.Combo_BK_Name)
                    Sql = "select Book_Name from tb_Book_Bank Group By Book_Name Order by Book_Name ASC"
                    cmd_excuteComboBoxAndListBox(.Combo_Book_Name_Search)
                    .Combo_Book_Name_Search.Items.Add("สมุดบัญชีทั้งหมด")
                    .Combo_Book_Name_Search.Text = "สมุดบัญชีทั้งหมด"
                Else
                    Sql = "select BK_Name,BK_Number from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
                    Dim Dt As DataTable = cmd_excuteTeDataTable()
                    ' Only the first row of the shop query is read, so an empty result would throw
                    ' at this point.
                    .Combo_BK_Name.Text = Dt.Rows(0)("BK_Name").ToString
                    .Txt_Book_Name_s.Text = Dt.Rows(0)("BK_Name").ToString
                    .Txt_Book_ID.Text = Dt.Rows(0)("BK_Number").ToString
                    .Combo_Book_Name_Search.Text = Dt.Rows(0)("BK_Name").ToString
                End If
                ' Search_Data runs after the fields are set and before the modal ShowDialog.
                ' Because ShowDialog blocks until the form closes, the DisplayCurrentDate call
                ' below redraws with whatever was saved in the meantime.
                .Search_Data()
                .ShowDialog()
            End With
            DisplayCurrentDate()
        End If
    End Sub

    ''' <summary>
    ''' Returns the 1-based cell of day 1 in a Sunday-first week. DayOfWeek counts Sunday as 0, so a
    ''' month starting on Sunday gives 1 and one starting on Saturday gives 7.
    ''' </summary>
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim firstDayOfMonth As New DateTime(currentDate.Year, currentDate.Month, 1)
        Return firstDayOfMonth.DayOfWeek + 1
    End Function

    ''' <summary>
    ''' For a 30-day month, the first of next month minus one day is the 30th, so this returns 30.
    ''' </summary>
    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim firstDayOfMonth As New DateTime(currentDate.Year, currentDate.Month, 1)
        Dim lastDayOfMonth As DateTime = firstDayOfMonth.AddMonths(1)
        lastDayOfMonth = lastDayOfMonth.AddDays(-1)
        Return lastDayOfMonth.Day
    End Function

    ''' <summary>
    ''' Redraws the whole calendar for currentDate's month. Order matters: AddLabelDayToFlDay resets
    ''' every cell and sets the Tags that AddNewAppointment reads, AddAppointmentToFlDay then
    ''' appends the money labels, and the totals are queried last.
    ''' </summary>
    Private Sub DisplayCurrentDate()
        ' The MMMM pattern uses the current culture's month names.
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")

        Dim startDayAtFlNumber As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDaysInMonth As Integer = GetTotalDaysOfCurrentDate()

        AddLabelDayToFlDay(startDayAtFlNumber, totalDaysInMonth)
        AddAppointmentToFlDay(startDayAtFlNumber)

        If Combo_BK_Name.Text = "สมุดบัญชีทั้งหมด" Then   'เลือก สมุดบัญชีทั้งหมด

            Dim dtp_Date_St As New DateTime(currentDate.Year, currentDate.Month, 1)
            Dim dtp_Date_END As Date = dtp_Date_St.AddMonths(1).AddDays(-1)
            ' Without GROUP BY this returns exactly one row. When no rows fall in the month the
            ' sums are NULL, CDbl fails on DBNull, and the Catch shows 0 for all three totals.
            Dim sSQL As String = "select sum(T_M_RCV)as TotalRCV,sum(T_M_Pay)as TotalPay,sum(M_Total_Next)as Money_Total from tb_Book_Bank where FT_Date between '" & M_gn.GetdateStart(dtp_Date_St) &
                                        "' AND '" & M_gn.GetdateStart(dtp_Date_END) & "'"
            Dim dt As DataTable = QueryAsDataTable(sSQL)

            Try
                Dim Total_RCV As Double = CDbl(dt(0)("TotalRCV"))
                Lbl_Total_RCV.Text = Total_RCV.ToString("#,##0") & " ฿"
                Dim Total_Pay As Double = CDbl(dt(0)("TotalPay"))
                Lbl_Total_pay.Text = Total_Pay.ToString("#,##0") & " ฿"
                Dim Total_Md As Double = CDbl(dt(0)("Money_Total"))
                Lbl_Total_Money.Text = Total_Md.ToString("#,##0") & " ฿"
            Catch ex As Exception
                Lbl_Total_RCV.Text = "0 ฿"
                Lbl_Total_pay.Text = "0 ฿"
                Lbl_Total_Money.Text = "0 ฿"
            End Try
        Else    'เลือก ระบบระบุ สมุดบัญชี
            Dim dtp_Date_St As New DateTime(currentDate.Year, currentDate.Month, 1)
            Dim dtp_Date_END As Date = dtp_Date_St.AddMonths(1).AddDays(-1)
            ' The same totals, limited to books whose name contains the selected text, matching
            ' the per-day filter in AddAppointmentToFlDay.
            Dim sSQL As String = "select sum(T_M_RCV)as TotalRCV,sum(T_M_Pay)as TotalPay,sum(M_Total_Next)as Money_Total from tb_Book_Bank where FT_Date between '" & M_gn.GetdateStart(dtp_Date_St) &
                                        "' AND '" & M_gn.GetdateStart(dtp_Date_END) & "' AND Book_Name like '%" & Combo_BK_Name.Text.Replace("'", "''") & "%'"
            Dim dt As DataTable = QueryAsDataTable(sSQL)

            Try
                Dim Total_RCV As Double = CDbl(dt(0)("TotalRCV"))
                Lbl_Total_RCV.Text = Total_RCV.ToString("#,##0") & " ฿"
                Dim Total_Pay As Double = CDbl(dt(0)("TotalPay"))
                Lbl_Total_pay.Text = Total_Pay.ToString("#,##0") & " ฿"
                Dim Total_Md As Double = CDbl(dt(0)("Money_Total"))
                Lbl_Total_Money.Text = Total_Md.ToString("#,##0") & " ฿"
            Catch ex As Exception
                Lbl_Total_RCV.Text = "0 ฿"
                Lbl_Total_pay.Text = "0 ฿"
                Lbl_Total_Money.Text = "0 ฿"
            End Try
        End If


    End Sub

    Private Sub PrevMonth()
        ' AddMonths carries the year along, so stepping back from January lands in December of the
        ' previous year.
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(1)
        DisplayCurrentDate()
    End Sub

    Private Sub Today()
        currentDate = DateTime.Today
        DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Clears flDays and listFlDay, then adds totalDays white panels to both in the same order, so
    ''' a cell's list index matches its on-screen position. Each panel is wired to
    ''' AddNewAppointment.
    ''' </summary>
    Private Sub GenerateDayPanel(ByVal totalDays As Integer)
        flDays.Controls.Clear()
        listFlDay.Clear()

        For index = 1 To totalDays
            Dim flDay As New FlowLayoutPanel
            flDay.Size = New Size(180, 100)
            flDay.BackColor = Color.White
            flDay.BorderStyle = BorderStyle.FixedSingle
            flDay.Cursor = Cursors.Hand
            ' AutoScroll lets a cell holding many labels scroll instead of clipping them.
            flDay.AutoScroll = True
            AddHandler flDay.Click, AddressOf AddNewAppointment
            flDays.Controls.Add(flDay)

            listFlDay.Add(flDay)
        Next

        flDays.Focus()
    End Sub

    ''' <summary>
    ''' Prepares the cells for a month in three passes: reset every cell, number the days of the
    ''' month, then add holiday notes from tb_Holiday.
    ''' </summary>
    Private Sub AddLabelDayToFlDay(ByVal startDayAtFlNumber As Integer, ByVal totalDaysInMonth As Integer)
        For Each fl In listFlDay
            Clear_Panel(fl)
            ' Tag 0 marks a cell as outside the month, and cells before day 1 or after the last
            ' day keep that value.
            fl.Tag = 0
            fl.BackColor = Color.White
        Next

        For index = 1 To totalDaysInMonth
            Dim Ln_Day As New Label
            Ln_Day.AutoSize = True
            Ln_Day.TextAlign = ContentAlignment.TopLeft
            Ln_Day.Size = New Size(170, 20)
            Ln_Day.Text = index
            Ln_Day.Font = New Font("Microsoft Sans Serif", 14)
            Ln_Day.Cursor = Cursors.Default
            ' Uses the same offset as AddAppointmentToFlDay, so a month starting on a Friday
            ' (start 6) puts day 1 in cell 5.
            listFlDay(index - 1 + (startDayAtFlNumber - 1)).Tag = index
            listFlDay(index - 1 + (startDayAtFlNumber - 1)).Controls.Add(Ln_Day)

            ' Today's cell is coloured only when the displayed month contains today.
            If New Date(currentDate.Year, currentDate.Month, index) = DateTime.Today Then
                listFlDay(index - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
            End If
        Next

        ' Any failure in the holiday query or while reading its rows is swallowed, so the grid
        ' still shows day numbers, for example when tb_Holiday does not exist yet.
        Try
            Dim dtp_Date_St As New DateTime(currentDate.Year, currentDate.Month, 1)
            Dim dtp_Date_END As Date = dtp_Date_St.AddMonths(1).AddDays(-1)
            Dim sSQL As String = "select * from tb_Holiday where FT_Date between '" & M_gn.GetdateStart(dtp_Date_St) & "' AND '" & M_gn.GetdateStart(dtp_Date_END) & "'"
            Dim dt As DataTable = QueryAsDataTable(sSQL)

            For Each row As DataRow In dt.Rows
                Dim dtp_Date As Date = Date.Parse(row("FT_Date"))
                Dim Lbl_Day_detail As New Label
                Dim Data_Day_detail As String = row("Day_Detail")
                Dim Data_Color As String = row("Color")

                Lbl_Day_detail.AutoSize = True
                Lbl_Day_detail.TextAlign = ContentAlignment.BottomRight
                Lbl_Day_detail.Size = New Size(120, 20)
                Lbl_Day_detail.Text = Data_Day_detail.ToString & ""
                Lbl_Day_detail.Font = New Font("Microsoft Sans Serif", 10)
                ' The three recognised Color values map to black, red and green, and any other
                ' value falls back to black.
                If Data_Color = "ดำ" Then
                    Lbl_Day_detail.ForeColor = Color.Black
                ElseIf Data_Color = "แดง" Then
                    Lbl_Day_detail.ForeColor = Color.Red
                ElseIf Data_Color = "เขียว" Then
                    Lbl_Day_detail.ForeColor = Color.Green
                Else
                    Lbl_Day_detail.ForeColor = Color.Black
                End If
                Lbl_Day_detail.SendToBack()

                Lbl_Day_detail.Cursor = Cursors.Default

                listFlDay(dtp_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(Lbl_Day_detail)

            Next

        Catch ex As Exception
        End Try

    End Sub


#End Region
#Region "Clilck"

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
    ''' Shows the context menu directly below the Today button by offsetting it by the button's
    ''' height.
    ''' </summary>
    Private Sub Btn_Today_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Today.ArrowButtonClick

        ContextMenuStrip1.Show(Btn_Today, 0, Btn_Today.Height)
    End Sub

    ''' <summary>
    ''' Opens the entry form after Reset_Restviwe_Data instead of pre-filling a clicked date.
    ''' </summary>
    Private Sub Save_Monney_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Save_Monney_ToolStripMenuItem.Click
        Cursor.Current = Cursors.WaitCursor
        frm_insert_Mouney.Reset_Restviwe_Data()
        frm_insert_Mouney.ShowDialog()
    End Sub

    ''' <summary>
    ''' Any selection change redraws the month using the new book filter.
    ''' </summary>
    Private Sub Combo_Book_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BK_Name.SelectedIndexChanged
        DisplayCurrentDate()
    End Sub
    Private Sub Combo_BK_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_BK_Name.KeyPress
        ' Marking every key as handled blocks typing, so the text can change only by picking one
        ' of the combo's items.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' A trial select on tb_Holiday checks that the table can be queried. If that fails, the user
    ''' is shown a message, CREATE_TBLE_tb_Holiday is called and the handler exits. The holiday form
    ''' therefore opens only on a later click, once the query succeeds.
    ''' </summary>
    Private Sub BtnHolidayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BtnHolidayToolStripMenuItem.Click
        Try
            Sql = "select * from tb_Holiday"
            Dim Dt As DataTable = cmd_excuteTeDataTable()
        Catch ex As Exception
            msg_confirm("ฟังชั่นนี้ยังไม่มีตารางฐานข้อมูล  ระบบจะสร้างตารางฐานข้อมูลรองรับ เสร็จแล้ว   กรุณากลิ๊ก เปิดใช้งานอีกครั้ง !", "แจ้งเตือน")
            frm_Holiday.CREATE_TBLE_tb_Holiday()
            Exit Sub
        End Try
        frm_Holiday.ShowDialog()
    End Sub

#End Region

End Class
