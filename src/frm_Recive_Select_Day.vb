''' <summary>
''' Shows a month calendar of received-goods records for the shop whose ID is in Frm_main's status
''' label. On load, 42 day panels are built once and kept in listFlDay. Every month change runs
''' DisplayCurrentDate, which clears and numbers the panels, adds holiday notes, adds per-day
''' figures from tb_Recive and fills the month totals. Each painter places a day at index day - 1 +
''' (first-weekday column - 1). Clicking a numbered panel sends that date to frm_Recive_Prd and
''' redraws; currentDate is the only navigation state, and only its year and month are read.
''' </summary>
Public Class frm_Recive_Select_Day


    ''' <summary>
    ''' Holds the panels in the same order as flDays.Controls, so index 0 is the top-left cell.
    ''' Every index lookup depends on GenerateDayPanel having filled it with 42 panels.
    ''' </summary>
    Private listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Only Year and Month are read, so when AddMonths clamps the day (a 31st moved into a 30-day
    ''' month becomes the 30th), nothing changes.
    ''' </summary>
    Private currentDate As Date = Date.Today

    Private Sub frm_Recive_Select_Day_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' 42 cells are six rows of seven. The highest index ever used is for a 31-day month
        ' starting on Saturday: 31 - 1 + (7 - 1) = 36.
        GenerateDayPanel(42)
        ' Must run after GenerateDayPanel, because every painter indexes listFlDay directly.
        DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Adds the figure labels to each day that has received records. startDayAtFlNumber is the
    ''' 1-based column of the 1st. It runs after AddLabelDayToFlDay, so the figures follow the day
    ''' number and holiday notes in each cell.
    ''' </summary>
    Private Sub AddAppointmentToFlDay(startDayAtFlNumber As Integer)
        Dim Sta_date As New Date(currentDate.Year, currentDate.Month, 1)
        ' First of next month minus one day gives the month's last day, so the BETWEEN range
        ' covers the whole month.
        Dim endDate As Date = Sta_date.AddMonths(1).AddDays(-1)
        Try
            ' Returns one row per FT_Date that has RECIVE records for this shop. Each row holds
            ' the bill count and the sums of quantity, cost and discount. Quotes in the shop ID
            ' are doubled before concatenation.
            Dim sql As String = "select FT_Date,Count(Rcv_ID)as Rcv_Bill_ID,Sum(Rcv_Qty)as Rcv_Qty,sum(Rcv_Total_Cos)as Rcv_Total_Cos,sum(Discount)as Discount from tb_Recive where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND FT_Date between '" & GetdateStart(Sta_date) & "' AND '" & GetdateStart(endDate) & "' AND Rcv_Status='" & "RECIVE" & "' Group By FT_Date"
            Dim dtDay As DataTable = QueryAsDataTable(sql)

            For Each Obj As DataRow In dtDay.Rows
                ' Only .Day is used, which is enough because the query already restricts rows to
                ' the current month.
                Dim eventDateAndTime As Date = Date.Parse((Obj("FT_Date")))
                Dim noHeadMenuStrip As New Label
                Dim LBl_Bill_Rec As New Label
                ' The field is converted implicitly to Double; a value that cannot convert throws
                ' and ends up in the Catch below.
                Dim Bill_Rec_Value As Double = (Obj("Rcv_Bill_ID"))

                noHeadMenuStrip.AutoSize = False
                noHeadMenuStrip.TextAlign = ContentAlignment.BottomRight
                ' A text-less label one pixel high sits before the figures in the cell.
                noHeadMenuStrip.Size = New Size(120, 1)
                noHeadMenuStrip.SendToBack()
                noHeadMenuStrip.Cursor = Cursors.Default


                ' Example: a month starting on Wednesday gives column 4, so a record on the 10th
                ' lands at index 10 - 1 + 3 = 12.
                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(noHeadMenuStrip)

                LBl_Bill_Rec.AutoSize = False
                LBl_Bill_Rec.TextAlign = ContentAlignment.BottomRight
                LBl_Bill_Rec.Size = New Size(130, 16)
                LBl_Bill_Rec.Text = "จำนวนบิล  " & Bill_Rec_Value.ToString("#,##0")
                LBl_Bill_Rec.Font = New Font("Microsoft Sans Serif", 10)
                LBl_Bill_Rec.ForeColor = Color.Blue
                LBl_Bill_Rec.SendToBack()
                LBl_Bill_Rec.Cursor = Cursors.Default


                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(LBl_Bill_Rec)

            Next

            ' Each pass adds one metric to every day before the next pass starts. So each cell
            ' shows its labels in pass order: bill count, quantity, cost, discount, net cost.
            For Each Obj As DataRow In dtDay.Rows
                Dim eventDateAndTime As Date = Date.Parse((Obj("FT_Date")))
                Dim LBl_qty_Rec As New Label
                Dim qty_Rec_Value As Double = (Obj("Rcv_Qty"))

                LBl_qty_Rec.AutoSize = False
                LBl_qty_Rec.TextAlign = ContentAlignment.BottomRight
                LBl_qty_Rec.Size = New Size(130, 16)
                LBl_qty_Rec.Text = "จำนวนรับ  " & qty_Rec_Value.ToString("#,##0")
                LBl_qty_Rec.Font = New Font("Microsoft Sans Serif", 10)
                LBl_qty_Rec.ForeColor = Color.Blue
                LBl_qty_Rec.SendToBack()
                LBl_qty_Rec.Cursor = Cursors.Default


                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(LBl_qty_Rec)

            Next
            For Each Obj As DataRow In dtDay.Rows
                Dim eventDateAndTime As Date = Date.Parse((Obj("FT_Date")))
                Dim LBl_TotalCos_Rec As New Label
                Dim TotalCos_Rec_Value As Double = (Obj("Rcv_Total_Cos"))

                LBl_TotalCos_Rec.AutoSize = False
                LBl_TotalCos_Rec.TextAlign = ContentAlignment.BottomRight
                LBl_TotalCos_Rec.Size = New Size(130, 16)
                LBl_TotalCos_Rec.Text = "ต้นทุน  " & TotalCos_Rec_Value.ToString("#,##0")
                LBl_TotalCos_Rec.Font = New Font("Microsoft Sans Serif", 10)
                LBl_TotalCos_Rec.ForeColor = Color.Red
                LBl_TotalCos_Rec.SendToBack()
                LBl_TotalCos_Rec.Cursor = Cursors.Default


                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(LBl_TotalCos_Rec)

            Next
            For Each Obj As DataRow In dtDay.Rows
                Dim eventDateAndTime As Date = Date.Parse((Obj("FT_Date")))
                Dim LBl_Discount_Rec As New Label
                Dim Discount_Rec_Value As Double = (Obj("Discount"))

                LBl_Discount_Rec.AutoSize = False
                LBl_Discount_Rec.TextAlign = ContentAlignment.BottomRight
                LBl_Discount_Rec.Size = New Size(130, 16)
                LBl_Discount_Rec.Text = "ส่วนลด  " & Discount_Rec_Value.ToString("#,##0")
                LBl_Discount_Rec.Font = New Font("Microsoft Sans Serif", 10)
                LBl_Discount_Rec.ForeColor = Color.Green
                LBl_Discount_Rec.SendToBack()
                LBl_Discount_Rec.Cursor = Cursors.Default


                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(LBl_Discount_Rec)

            Next
            For Each Obj As DataRow In dtDay.Rows
                Dim eventDateAndTime As Date = Date.Parse((Obj("FT_Date")))
                Dim LBl_TotalCos_net_Rec As New Label
                Dim TotalCos_net_Rec_Value As Double = (Obj("Rcv_Total_Cos"))
                Dim TotalCos_Dis_Rec_Value As Double = (Obj("Discount"))
                ' Net cost is the summed cost minus the summed discount. A cost of 1,500 with a
                ' discount of 200 shows 1,300; "#,##0" drops decimals by rounding, so 1234.6 shows
                ' as 1,235.
                Dim TotalCos_net_Rec_Value2 As Double = TotalCos_net_Rec_Value - TotalCos_Dis_Rec_Value
                LBl_TotalCos_net_Rec.AutoSize = False
                LBl_TotalCos_net_Rec.TextAlign = ContentAlignment.BottomRight
                LBl_TotalCos_net_Rec.Size = New Size(130, 16)
                LBl_TotalCos_net_Rec.Text = "ต้นทุนสุทธิ  " & TotalCos_net_Rec_Value2.ToString("#,##0")
                LBl_TotalCos_net_Rec.Font = New Font("Microsoft Sans Serif", 10)
                LBl_TotalCos_net_Rec.ForeColor = Color.Red
                LBl_TotalCos_net_Rec.SendToBack()
                LBl_TotalCos_net_Rec.Cursor = Cursors.Default


                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(LBl_TotalCos_net_Rec)

            Next
        Catch ex As Exception

            ' Any failure, such as an unparsable date or a value that won't convert, shows this
            ' message with ex.Message. Labels already added stay in their cells.
            msg_confirm("ไม่สามารถแสดงได้ กรุณากด รีเช็ตอีกครั้ง " & ex.Message, "แจ้งเตือน")
            Return
        End Try

    End Sub
    ''' <summary>
    ''' Shared Click handler for all 42 panels; it works out the day from the clicked panel's Tag.
    ''' </summary>
    Private Sub AddNewAppointment(sender As Object, e As EventArgs)

        Cursor.Current = Cursors.WaitCursor

        Dim dayNumber As Integer = CType(DirectCast(sender, FlowLayoutPanel).Tag, Integer)

        ' Tag 0 marks cells outside the month, as reset by AddLabelDayToFlDay, so clicking them
        ' does nothing.
        If dayNumber = 0 Then
            Return
        Else
            With frm_Recive_Prd

                ' Both pickers get the same date, which gives a one-day range before Filter_Date
                ' is called on frm_Recive_Prd.
                .DateTimePicker1.Value = New Date(currentDate.Year, currentDate.Month, dayNumber)
                .DateTimePicker2.Value = New Date(currentDate.Year, currentDate.Month, dayNumber)
                .Filter_Date()
            End With

            ' Redraws the whole month for the unchanged currentDate, which re-runs every query.
            DisplayCurrentDate()

        End If

    End Sub
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim today = New Date(currentDate.Year, currentDate.Month, 1)

        ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so adding 1 gives a 1-based column with
        ' Sunday first. A month starting on Wednesday returns 4.
        Return today.DayOfWeek + 1
    End Function
    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim today = New Date(currentDate.Year, currentDate.Month, 1)
        ' In a leap-year February, the first of March minus one day is the 29th, so this returns
        ' 29.
        Dim numDays As Integer = today.AddMonths(1).AddDays(-1).Day

        Return numDays
    End Function
    Private Sub DisplayCurrentDate()

        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")

        Dim startDayNumber As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim numDayInMonth As Integer = GetTotalDaysOfCurrentDate()

        ' The day labels and holiday notes have to go in first, because that step also resets each
        ' panel's Tag and colour.
        AddLabelDayToFlDay(startDayNumber, numDayInMonth)

        AddAppointmentToFlDay(startDayNumber)

        Dim Sta_date As New Date(currentDate.Year, currentDate.Month, 1)
        Dim endDate As Date = Sta_date.AddMonths(1).AddDays(-1)
        Try
            ' Same shop, date and status filter as the per-day query but without grouping, so it
            ' returns one row of month totals.
            Dim sql_total As String = "select sum(Rcv_Qty)as Rcv_Qty,sum(Rcv_Total_Cos)as Rcv_Total_Cos,sum(Discount)as Discount from tb_Recive where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND FT_Date between '" & GetdateStart(Sta_date) & "' AND '" & GetdateStart(endDate) & "' AND Rcv_Status='" & "RECIVE" & "'"
            Dim dtt_total As DataTable = QueryAsDataTable(sql_total)
            ' With no matching rows, SUM yields NULL, which arrives as DBNull; CType to Double
            ' then throws, and the Catch shows zeros instead.
            Lbl_Total_Qty.Text = CType(dtt_total(0)("Rcv_Qty"), Double).ToString("#,##0") & "  ชิ้น"
            Lbl_Total_cos.Text = CType(dtt_total(0)("Rcv_Total_Cos"), Double).ToString("#,##0") & "  ฿"
            Lbl_Discount.Text = CType(dtt_total(0)("Discount"), Double).ToString("#,##0") & "  ฿"
            Lbl_Total_cos_net.Text = (CType(dtt_total(0)("Rcv_Total_Cos"), Double) - CType(dtt_total(0)("Discount"), Double)).ToString("#,##0") & "  ฿"
        Catch ex As Exception
            Lbl_Total_Qty.Text = "0 ชิ้น"
            Lbl_Total_cos.Text = "0 ฿"
            Lbl_Discount.Text = "0 ฿"
            Lbl_Total_cos_net.Text = "0 ฿"
        End Try
        Try
            ' This count filters on Shop_ID, like the other two queries.
            Sql = "select Count(LineID) from tb_Recive where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND FT_Date between '" & GetdateStart(Sta_date) & "' AND '" & GetdateStart(endDate) & "' AND Rcv_Status='" & "RECIVE" & "'"

            ' The query is placed in Sql first because cmd_excuteScalar takes no query argument.
            ' Its result is stored as an Integer bill count.
            Dim TotalCos As Integer = cmd_excuteScalar()
            Lbl_Total_Bill.Text = TotalCos.ToString("#,##0") & "  บิล"
        Catch ex As Exception
            Lbl_Total_Bill.Text = "0  บิล"
        End Try

    End Sub

    Private Sub PrevMonth()
        ' Moves back one month. For example, 31 March becomes 28 or 29 February, and since only
        ' the month is read, the clamped day does no harm.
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

    Private Sub GenerateDayPanel(totalDays As Integer)

        ' Clears both the container and the list so they stay the same length and in the same
        ' order.
        flDays.Controls.Clear()
        listFlDay.Clear()

        For i = 1 To totalDays

            Dim dayPanel As New FlowLayoutPanel

            dayPanel.Size = New Size(180, 110)
            dayPanel.BackColor = Color.White
            dayPanel.BorderStyle = BorderStyle.FixedSingle
            dayPanel.Cursor = Cursors.Hand
            dayPanel.AutoScroll = True

            ' Every panel gets the same handler, and the day is read from Tag at click time rather
            ' than fixed here.
            AddHandler dayPanel.Click, AddressOf AddNewAppointment
            flDays.Controls.Add(dayPanel)
            listFlDay.Add(dayPanel)

        Next
        flDays.Focus()
    End Sub

    Private Sub AddLabelDayToFlDay(startDayAtFlNumber As Integer, totalDaysInMonth As Integer)

        ' Resets all 42 cells, including cells now outside the month, so Tag 0 and white show no
        ' stale day or today highlight.
        For Each dayPanel As FlowLayoutPanel In listFlDay
            Clear_Panel(dayPanel)
            dayPanel.Tag = 0
            dayPanel.BackColor = Color.White
        Next

        For i = 1 To totalDaysInMonth

            Dim dayNumberInMonth As New Label

            dayNumberInMonth.AutoSize = True
            dayNumberInMonth.TextAlign = ContentAlignment.MiddleRight
            dayNumberInMonth.Size = New Size(160, 20)
            dayNumberInMonth.Text = i
            dayNumberInMonth.Font = New Font("Microsoft Sans Serif", 14)
            dayNumberInMonth.Cursor = Cursors.Default

            ' Tag = i is what AddNewAppointment reads to build the clicked date.
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Tag = i
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Controls.Add(dayNumberInMonth)

            ' Only the cell for the system's current date turns Aqua, and only when the displayed
            ' month contains it.
            If New Date(currentDate.Year, currentDate.Month, i) = Date.Today Then
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
            End If

        Next
        ' Any failure here, including a missing tb_Holiday table, is caught silently, so the
        ' calendar still shows without holiday notes.
        Try
            Dim Sta_date As New Date(currentDate.Year, currentDate.Month, 1)
            Dim endDate As Date = Sta_date.AddMonths(1).AddDays(-1)
            ' Holiday rows are filtered by date only, not by Shop_ID.
            Dim sql As String = "select * from tb_Holiday where FT_Date between '" & GetdateStart(Sta_date) & "' AND '" & GetdateStart(endDate) & "'"
            Dim dtHoliday As DataTable = QueryAsDataTable(sql)
            For Each Obj As DataRow In dtHoliday.Rows
                Dim eventDateAndTime As Date = Date.Parse((Obj("FT_Date")))
                Dim note_head As New Label
                Dim note_win As String = (Obj("Day_Detail"))
                Dim Color_text As String = (Obj("Color"))

                note_head.AutoSize = True
                note_head.TextAlign = ContentAlignment.BottomRight
                note_head.Size = New Size(120, 20)
                note_head.Text = note_win.ToString & ""
                note_head.Font = New Font("Microsoft Sans Serif", 10)
                ' The Color field holds Thai colour names: black, red and green map to those
                ' colours, and any other value falls back to black.
                If Color_text = "ดำ" Then
                    note_head.ForeColor = Color.Black
                ElseIf Color_text = "แดง" Then
                    note_head.ForeColor = Color.Red
                ElseIf Color_text = "เขียว" Then
                    note_head.ForeColor = Color.Green
                Else
                    note_head.ForeColor = Color.Black
                End If

                note_head.SendToBack()
                note_head.Cursor = Cursors.Default


                ' Uses the same cell index formula as the day numbers, so a note always sits in
                ' its own day's panel.
                listFlDay(eventDateAndTime.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(note_head)

            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Btn_Back_Month_Click(sender As Object, e As EventArgs) Handles Btn_Back_Month.Click
        ' Shows the wait cursor during the redraw, which runs several queries.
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
        ' Opens the menu directly below the button, aligned with its left edge.
        ContextMenuStrip1.Show(Btn_Today, 0, Btn_Today.Height)
    End Sub

    Private Sub Recive_PRD_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recive_PRD_ToolStripMenuItem.Click
        Cursor.Current = Cursors.WaitCursor
    End Sub

    Private Sub BtnHolidayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BtnHolidayToolStripMenuItem.Click
        Try
            ' A probe query: if it throws, the table is taken to be missing.
            Sql = "select * from tb_Holiday"
            Dim dtt As DataTable = cmd_excuteTeDataTable()
        Catch ex As Exception
            msg_confirm("ฟังชั่นนี้ยังไม่มีตารางฐานข้อมูล  ระบบจะสร้างตารางฐานข้อมูลรองรับ เสร็จแล้ว   กรุณากลิ๊ก เปิดใช้งานอีกครั้ง !", "แจ้งเตือน")
            ' After creating the table the handler returns without opening the dialog, so the user
            ' has to click again, as the message asks.
            frm_Holiday.CREATE_TBLE_tb_Holiday()
            Return
        End Try

        frm_Holiday.ShowDialog()

    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click

    End Sub
End Class
