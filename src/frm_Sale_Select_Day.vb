''' <summary>
''' Shows a month calendar of sales for the shop chosen on the main form, with per-day amounts,
''' holidays, month totals and a per-customer breakdown. On load, 42 cell panels are created once,
''' enough for six weeks of seven days. DisplayCurrentDate then rebuilds everything for the month
''' that contains currentDate; the previous, next and today buttons only move currentDate and call
''' it again. Each cell's Tag holds its day of month, or 0 for cells outside the month. A click
''' copies that value into day, which the context menu uses to open a new sale or the bill list for
''' that date.
''' </summary>
Public Class frm_Sale_Select_Day
    ''' <summary>
    ''' Day cells in grid order, filled by GenerateDayPanel. Index 0 is the top-left cell, and every
    ''' method here finds a date's cell with the same offset formula.
    ''' </summary>
    Dim listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Only the year and month of this value are used, so any date inside the month to be shown is
    ''' enough.
    ''' </summary>
    Dim currentDate As Date = Date.Today
    ''' <summary>
    ''' Day of month of the cell clicked last, or 0 when the cell is outside the month. The context
    ''' menu handlers read it.
    ''' </summary>
    Dim day As Integer

    Private Sub frm_Select_Day_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor
        ' The panels must exist before DisplayCurrentDate, because it indexes listFlDay directly.
        ' The load event runs once, so the grid is not built twice.
        GenerateDayPanel(42)
        DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Adds coloured amount labels to each day cell of the displayed month. startDayAtFlNumber is
    ''' the 1-based weekday column of the 1st, so day d goes to index d - 1 + startDayAtFlNumber -
    ''' 1. It relies on AddLabelDayToFlDay having cleared the cells just before; without that,
    ''' labels from earlier months would pile up. An exception at any step jumps to the catch, and
    ''' no further labels for the month are added.
    ''' </summary>
    Private Sub AddAppointmentToFlDay(startDayAtFlNumber As Integer)
        Try
            ' The first and last day of the month bound every query here. For example, the first
            ' of a month plus one month, minus one day, is that month's last day.
            Dim startDate As Date = New Date(currentDate.Year, currentDate.Month, 1)
            Dim endDate As Date = startDate.AddMonths(1).AddDays(-1)

            ' One row per sale date, summing each money column over every status except NEW for
            ' the selected shop. The same table feeds the sales, credit and cash loops below.
            Dim Sql As String = "select FT_Date,sum(SA_Total_SaleNex)as Total_SaleNex,sum(SA_Recive_Money)as SA_Recive_Money,sum(SA_Rv_Credit_Money)as SA_Rv_Credit_Money,sum(SA_Ton_Money)as SA_Ton_Money,sum(S_Ex_vat)as S_Ex_vat,sum(S_vat)as S_vat from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "' AND SA_Status<>'" & "NEW" & "' Group By FT_Date"


            Dim dt As DataTable = QueryAsDataTable(Sql)
            For Each row As DataRow In dt.Rows
                ' The row's date decides which cell gets the labels. With the 1st on a Wednesday,
                ' startDayAtFlNumber is 4, so the 10th lands at index 9 + 3 = 12.
                Dim customDate As Date = DateTime.Parse(row("FT_Date"))

                Dim lbl_Total_Sale As New Label
                Dim lbl_Detail1 As New Label

                lbl_Total_Sale.AutoSize = False
                lbl_Total_Sale.TextAlign = ContentAlignment.BottomRight
                lbl_Total_Sale.Size = New Size(120, 1)

                lbl_Total_Sale.SendToBack()
                lbl_Total_Sale.Cursor = Cursors.Default
                listFlDay(customDate.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl_Total_Sale)

                ' The shown sale amount is the net-of-VAT sum plus the VAT sum, and the label is
                ' added only when the total is above zero.
                Dim ttl_sale As Double = row("S_Ex_vat") + row("S_vat")
                If ttl_sale > 0 Then
                    lbl_Detail1.AutoSize = False
                    lbl_Detail1.TextAlign = ContentAlignment.BottomRight
                    lbl_Detail1.Size = New Size(130, 16)

                    lbl_Detail1.Text = "ยอดขาย" & "  " & ttl_sale.ToString("#,##0")
                    lbl_Detail1.Font = New Font("Microsoft Sans Serif", 10)
                    lbl_Detail1.ForeColor = Color.Blue
                    lbl_Detail1.SendToBack()
                    lbl_Detail1.Cursor = Cursors.Default
                    listFlDay(customDate.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl_Detail1)

                End If


            Next
            ' AND binds tighter than OR, so each side repeats the shop and date conditions. The
            ' query sums SA_Ton_Money per date for the two listed statuses, which are shown in red
            ' as the outstanding amount.
            Dim Sql2 As String = "select FT_Date,sum(SA_Ton_Money)as SA_Ton_Money from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "' AND SA_Status='" & "DELIVERY NOTE " & "'OR Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "' AND SA_Status='" & "BILLING" & "' Group By FT_Date"

            Dim dt2 As DataTable = QueryAsDataTable(Sql2)
            For Each row2 As DataRow In dt2.Rows
                Dim customDate2 As Date = DateTime.Parse(row2("FT_Date"))

                Dim lbl2 As New Label

                Dim total_SA_Ton_Money As Double = row2("SA_Ton_Money")
                If total_SA_Ton_Money > 0 Then
                    lbl2.AutoSize = False
                    lbl2.TextAlign = ContentAlignment.BottomRight
                    lbl2.Size = New Size(130, 16)
                    lbl2.Text = "ค้างชำระ" & "  " & total_SA_Ton_Money.ToString("#,##0")
                    lbl2.Font = New Font("Microsoft Sans Serif", 10)
                    lbl2.ForeColor = Color.Red
                    lbl2.SendToBack()
                    lbl2.Cursor = Cursors.Default
                    listFlDay(customDate2.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl2)
                End If

            Next

            ' A second pass over the first query's rows adds the credit label, in orange. Because
            ' it runs after the outstanding labels, each cell shows its labels in this order.
            For Each row3 As DataRow In dt.Rows
                Dim customDate3 As Date = DateTime.Parse(row3("FT_Date"))

                Dim lbl3 As New Label
                Dim total_SA_Rv_Credit_Money As Double = row3("SA_Rv_Credit_Money")
                If total_SA_Rv_Credit_Money > 0 Then


                    lbl3.AutoSize = False
                    lbl3.TextAlign = ContentAlignment.BottomRight
                    lbl3.Size = New Size(130, 16)
                    lbl3.Text = "เครดิต" & "  " & total_SA_Rv_Credit_Money.ToString("#,##0")
                    lbl3.Font = New Font("Microsoft Sans Serif", 10)
                    lbl3.ForeColor = Color.Orange
                    lbl3.SendToBack()
                    lbl3.Cursor = Cursors.Default
                    listFlDay(customDate3.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl3)

                End If

            Next

            ' A third pass over the same rows adds the cash-received label, in green, when that
            ' sum is above zero.
            For Each row4 As DataRow In dt.Rows
                Dim customDate4 As Date = DateTime.Parse(row4("FT_Date"))

                Dim lbl4 As New Label
                Dim total_SA_Recive_Money As Double = row4("SA_Recive_Money")
                If total_SA_Recive_Money > 0 Then
                    lbl4.AutoSize = False
                    lbl4.TextAlign = ContentAlignment.BottomRight
                    lbl4.Size = New Size(130, 16)
                    lbl4.Text = "เงินสด" & "  " & total_SA_Recive_Money.ToString("#,##0")
                    lbl4.Font = New Font("Microsoft Sans Serif", 10)
                    lbl4.ForeColor = Color.Green
                    lbl4.SendToBack()
                    lbl4.Cursor = Cursors.Default
                    listFlDay(customDate4.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl4)
                End If

            Next

            ' SA_Ton_Money summed only over the RECEIPET status is shown in red as the change
            ' amount, the last label in each cell.
            Dim Sql3 As String = "select FT_Date,sum(SA_Ton_Money)as SA_Ton_Money from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "' AND SA_Status='" & "RECEIPET" & "' Group By FT_Date"
            Dim dt5 As DataTable = QueryAsDataTable(Sql3)
            For Each row5 As DataRow In dt5.Rows
                Dim customDate5 As Date = DateTime.Parse(row5("FT_Date"))

                Dim lbl5 As New Label

                Dim total_SA_Ton_Money As Double = row5("SA_Ton_Money")
                If total_SA_Ton_Money > 0 Then
                    lbl5.AutoSize = False
                    lbl5.TextAlign = ContentAlignment.BottomRight
                    lbl5.Size = New Size(130, 16)
                    lbl5.Text = "เงินทอน" & "  " & total_SA_Ton_Money.ToString("#,##0")
                    lbl5.Font = New Font("Microsoft Sans Serif", 10)
                    lbl5.ForeColor = Color.Red
                    lbl5.SendToBack()
                    lbl5.Cursor = Cursors.Default
                    listFlDay(customDate5.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl5)
                End If
            Next
        Catch ex As Exception
            msg_confirm(" แสดงข้อมูลตารางวันที่ผิดพลาด ลองใหม่อีกครั้ง !" & ex.Message, "แจ้งเตือน")
        End Try

    End Sub
    ''' <summary>
    ''' Click handler for every day cell, wired up in GenerateDayPanel. Nothing is stored until a
    ''' single shop is chosen: with "ALL Shop" it opens the shop picker and exits without
    ''' remembering the day.
    ''' </summary>
    Private Sub AddNewAppointment(ByVal sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        If Frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            msg_confirm("กรุณาเลือกชื่อหน้าร้านก่อน !", "แจ้งเตือน")
            frm_Shop_Select.ShowDialog()
            Exit Sub
        End If

        ' The sender is the clicked panel, and its Tag was set by AddLabelDayToFlDay. Cells
        ' outside the month carry 0, so no menu opens for them.
        day = CType(CType(sender, FlowLayoutPanel).Tag, Integer)
        If day = 0 Then
            Exit Sub
        End If

        Dim position As New Point(MousePosition.X, MousePosition.Y)
        ' The menu opens at the mouse position. Its Opening handler then writes the day just
        ' stored into the menu captions.
        ContextMenuStrip2.Show(MousePosition)

    End Sub

    ''' <summary>
    ''' Returns the weekday of the month's 1st as 1 to 7, Sunday = 1, because DayOfWeek counts
    ''' Sunday as 0. It is used as the 1-based cell column where day 1 starts.
    ''' </summary>
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim firstDayOfCurrentMonth As Date = New Date(currentDate.Year, currentDate.Month, 1)

        Return CInt(firstDayOfCurrentMonth.DayOfWeek) + 1

    End Function

    ''' <summary>
    ''' Finds the last day of the month by going to the 1st of the next month and stepping back one
    ''' day. For February this gives 28 or 29 without any leap-year logic.
    ''' </summary>
    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim firstDayOfCurrentMonth As Date = New Date(currentDate.Year, currentDate.Month, 1)

        Dim endDayOfCurrentMonth As Date = firstDayOfCurrentMonth.AddMonths(1)
        endDayOfCurrentMonth = endDayOfCurrentMonth.AddDays(-1)

        Return endDayOfCurrentMonth.Day

    End Function

    ''' <summary>
    ''' Redraws the whole view for currentDate. The order matters: day labels and Tags first,
    ''' because that step clears the cells, then the per-day amounts, then the month totals and the
    ''' customer list.
    ''' </summary>
    Friend Sub DisplayCurrentDate()
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")

        Dim firstWeekOfCurrentMonth As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDaysInMonth As Integer = GetTotalDaysOfCurrentDate()

        AddLabelDayToFlDay(firstWeekOfCurrentMonth, totalDaysInMonth)
        AddAppointmentToFlDay(firstWeekOfCurrentMonth)
        '------------------------------------------------------------------------------

        Dim startDate2 As Date = New Date(currentDate.Year, currentDate.Month, 1)
        Dim endDate2 As Date = startDate2.AddMonths(1).AddDays(-1)
        Try

            ' Without GROUP BY, the aggregate query returns one row even when no sales match. Its
            ' sums are then NULL, and the Double conversion fails, so the catch shows 0.00
            ' instead.
            Dim Sql As String = "select sum(SA_Total_SaleNex)as Total_SaleNex,sum(SA_Recive_Money)as SA_Recive_Money,sum(SA_Rv_Credit_Money)as SA_Rv_Credit_Money,sum(SA_Ton_Money)as SA_Ton_Money,sum(S_Vat)as Total_S_Vat from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate2) & "' AND '" & GetdateStart(endDate2) & "' AND SA_Status<>'" & "NEW" & "'"

            Dim dt As DataTable = QueryAsDataTable(Sql)
            txt_Total_Sale.Text = " " & "" & CType(dt(0)("Total_SaleNex"), Double).ToString("#,##0.00") & ""
            txt_Total_Cradit2.Text = " " & "" & CType(dt(0)("SA_Rv_Credit_Money"), Double).ToString("#,##0.00") & ""
            txt_Total_Cas.Text = " " & "" & CType(dt(0)("SA_Recive_Money"), Double).ToString("#,##0.00") & ""
        Catch ex As Exception
            txt_Total_Sale.Text = " " & "0.00"
            txt_Total_Cradit2.Text = " " & "0.00"
            txt_Total_Cas.Text = " " & "0.00"
        End Try

        '------------------------------------------------------------------------------
        Try

            ' Month total of SA_Ton_Money for RECEIPET bills, shown as the change total. It is in
            ' its own Try so that a failure resets only this box.
            Dim Sql2 As String = "select sum(SA_Ton_Money)as SA_Ton_Money from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate2) & "' AND '" & GetdateStart(endDate2) & "' AND SA_Status='" & "RECEIPET" & "'"

            Dim dt2 As DataTable = QueryAsDataTable(Sql2)

            txt_Ton.Text = " " & "" & CType(dt2(0)("SA_Ton_Money"), Double).ToString("#,##0.00") & ""

        Catch ex As Exception
            txt_Ton.Text = " " & "0.00"

        End Try
        Try

            ' Month total of SA_Ton_Money for DELIVERY NOTE or BILLING bills. The parentheses keep
            ' the shop and date conditions applying to both statuses.
            Dim Sql2 As String = "select sum(SA_Ton_Money)as SA_Ton_Money from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date between '" & GetdateStart(startDate2) & "' AND '" & GetdateStart(endDate2) & "' AND (SA_Status='" & "DELIVERY NOTE" & "' OR SA_Status='" & "BILLING" & "')"

            Dim dt2 As DataTable = QueryAsDataTable(Sql2)

            txt_Cradit1.Text = " " & "" & CType(dt2(0)("SA_Ton_Money"), Double).ToString("#,##0.00") & ""

        Catch ex As Exception
            txt_Cradit1.Text = " " & "0.00"

        End Try

        Get_Cus_Sale()

    End Sub
    ''' <summary>
    ''' Month navigation only shifts currentDate; AddMonths keeps the day valid, so the 31st moves
    ''' to the last day of a shorter month.
    ''' </summary>
    Private Sub PrevMonth()
        Me.currentDate = Me.currentDate.AddMonths(-1)
        Me.DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        Me.currentDate = Me.currentDate.AddMonths(1)
        Me.DisplayCurrentDate()
    End Sub

    Friend Sub To_Today()
        Me.currentDate = Date.Today
        Me.DisplayCurrentDate()
    End Sub

    ''' <summary>
    ''' Creates totalDays empty cells and adds them to TableLayoutPanel4 and listFlDay in the same
    ''' order. The table's own layout decides the rows and columns, and the offset formula assumes
    ''' each row of seven starts on the first weekday.
    ''' </summary>
    Private Sub GenerateDayPanel(totalDays As Integer)

        For day As Integer = 1 To totalDays
            Dim fm As New FlowLayoutPanel()

            fm.BackColor = Color.White
            fm.BorderStyle = BorderStyle.FixedSingle 'เส้นขอบเลือก
            fm.Cursor = Cursors.Hand
            fm.AutoScroll = False 'เลื่อนขึ้นลง
            fm.Dock = DockStyle.Fill

            ' One shared handler serves all cells; it tells them apart only by the sender's Tag.
            AddHandler fm.Click, AddressOf AddNewAppointment

            TableLayoutPanel4.Controls.Add(fm)
            listFlDay.Add(fm)

        Next
        TableLayoutPanel4.Focus()
    End Sub
    ''' <summary>
    ''' Resets all 42 cells: it clears them, sets Tag to 0 and makes them white. Then it numbers the
    ''' cells of the current month and tints today's cell. Even a 31-day month starting in column 7
    ''' reaches only index 36, so the 42 cells are always enough.
    ''' </summary>
    Private Sub AddLabelDayToFlDay(startDayAtFlNumber As Integer, totalDaysInMonth As Integer)
        For Each fLayout As FlowLayoutPanel In listFlDay
            Clear_Panel(fLayout)
            fLayout.Tag = 0
            fLayout.BackColor = Color.White
        Next

        For dayNumber As Integer = 1 To totalDaysInMonth
            Dim lblDay As New Label()
            lblDay.AutoSize = True
            lblDay.TextAlign = ContentAlignment.TopLeft
            lblDay.Size = New Size(160, 20)
            lblDay.Text = dayNumber
            lblDay.Font = New Font("Microsoft Sans Serif", 14)
            lblDay.Cursor = Cursors.Default

            ' The Tag is the day number that AddNewAppointment reads back. Cells left at 0 stay
            ' inactive on click.
            listFlDay(dayNumber - 1 + (startDayAtFlNumber - 1)).Tag = dayNumber
            listFlDay(dayNumber - 1 + (startDayAtFlNumber - 1)).Controls.Add(lblDay)

            ' Mark Aqua color to current day
            If New Date(currentDate.Year, currentDate.Month, dayNumber) = Date.Today Then
                listFlDay(dayNumber - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
            End If

        Next
        ' วันหยุดพิเศษ
        Try
            Dim startDate As Date = New Date(currentDate.Year, currentDate.Month, 1)
            Dim endDate As Date = startDate.AddMonths(1).AddDays(-1)
            ' Holidays for the displayed month are read from tb_Holiday and added as text labels
            ' under the day number.
            Dim Sql As String = "select * from tb_Holiday where FT_Date between '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "'"
            Dim dt As DataTable = QueryAsDataTable(Sql)

            For Each row As System.Data.DataRow In dt.Rows
                Dim customDate As System.DateTime = Date.Parse(row("FT_Date").ToString())
                Dim lbl As New Label()
                Dim detailText As String = row("Day_Detail").ToString()
                Dim colorName As String = row("Color").ToString()
                lbl.AutoSize = True

                lbl.TextAlign = ContentAlignment.BottomRight
                lbl.Size = New Size(120, 20)

                lbl.Text = detailText.ToString()
                lbl.Font = New Font("Microsoft Sans Serif", 10)
                ' The Color column holds a Thai colour name. Black, red and green are recognised,
                ' and any other value falls back to black.
                If colorName = "ดำ" Then
                    lbl.ForeColor = Color.Black
                ElseIf colorName = "แดง" Then
                    lbl.ForeColor = Color.Red
                ElseIf colorName = "เขียว" Then
                    lbl.ForeColor = Color.Green
                Else
                    lbl.ForeColor = Color.Black
                End If
                lbl.SendToBack()
                lbl.Cursor = Cursors.Default
                listFlDay(customDate.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lbl)
            Next

        Catch ex As Exception
            msg_confirm(" แสดงวันหยุดพิเศษผิดพลาด ลองใหม่อีกครั้ง !" & ex.Message, "แจ้งเตือน")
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
        To_Today()

    End Sub

    Private Sub Btn_Today_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Today.ArrowButtonClick
        ' Opens ContextMenuStrip1 just below the button's arrow part, at its left edge.
        ContextMenuStrip1.Show(Btn_Today, 0, Btn_Today.Height)
    End Sub
    Private Sub Btn_New_Sale_Click(sender As Object, e As EventArgs) Handles Btn_New_Sale.Click
        Cursor.Current = Cursors.WaitCursor

        ' Both dates on the new-sale form are set to today before it is shown.
        frm_New_Sale.DateTimePicker1_Sale.Value = Today
        frm_New_Sale.DateTimePicker2_Receipet.Value = Today
        Frm_main.showform(frm_New_Sale)

    End Sub

    Private Sub Btn_Sale_List_Click(sender As Object, e As EventArgs) Handles Btn_Sale_List.Click

        ' The bill list is set to today's range and searched before it is shown, so it opens
        ' already filled.
        frm_Sale.DateTimePicker1.Value = Today
        frm_Sale.DateTimePicker2.Value = Today
        frm_Sale.Search_data_bill()
        Frm_main.showform(frm_Sale)

    End Sub
    ''' <summary>
    ''' Fills ListView1 with one row per customer and sale status for the displayed month, joining
    ''' tb_Customer for the name. Rows are ordered by status, then name. Unlike the calendar
    ''' queries, NEW bills are included here.
    ''' </summary>
    Private Sub Get_Cus_Sale()
        Dim startDate As Date = New Date(currentDate.Year, currentDate.Month, 1)
        Dim endDate As Date = startDate.AddMonths(1).AddDays(-1)

        Try
            ' Sql is not declared in this method. It is assigned before cmd_excuteTeDataTable,
            ' which takes no arguments, is called.
            Sql = "select TS.Cus_ID,TC.Cus_Name_Last,TS.SA_Status,sum(SA_Total_SaleNex)as Total_SaleNex,sum(SA_Recive_Money)as SA_Recive_Money,sum(SA_Rv_Credit_Money)as SA_Rv_Credit_Money,sum(SA_Ton_Money)as SA_Ton_Money,sum(S_Vat)as Total_S_Vat from tb_Sale TS inner join tb_Customer TC ON TS.Cus_ID=TC.Cus_ID Where TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TS.FT_Date between '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "' GROUP BY TS.Cus_ID,TC.Cus_Name_Last,TS.SA_Status" & " ORDER BY TS.SA_Status,TC.Cus_Name_Last ASC"

            Dim dt As DataTable = cmd_excuteTeDataTable()
            ListView1.Items.Clear()

            For i = 0 To dt.Rows.Count - 1

                ' Nine columns: the running number, customer ID, name, status text, total,
                ' negative change, credit, cash and positive change.
                Dim a(8) As String

                a(0) = ListView1.Items.Count + 1
                a(1) = dt.Rows(i)("Cus_ID").ToString
                a(2) = dt.Rows(i)("Cus_Name_Last").ToString
                If dt.Rows(i)("SA_Status").ToString = "DELIVERY NOTE" Then
                    a(3) = "ค้างชำระ"
                ElseIf dt.Rows(i)("SA_Status").ToString = "RECEIPET" Then
                    a(3) = "ชำระแล้ว"
                ElseIf dt.Rows(i)("SA_Status").ToString = "NEW" Then
                    a(3) = "เปิดบิลใหม่"
                Else
                    a(3) = dt.Rows(i)("SA_Status").ToString
                End If
                ' The total is the net sum plus VAT. With the "#,#0.00" format, 1234.5 is shown as
                ' 1,234.50.
                Dim tt1 As Double = CType(dt.Rows(i)("Total_SaleNex"), Double) + CType(dt.Rows(i)("Total_S_Vat"), Double)

                a(4) = tt1.ToString("#,#0.00")
                ' The change sum goes into one of two columns by its sign. For example, -150 fills
                ' column 5 and puts 0.00 in column 8, while 200 puts 0.00 in column 5 and 200.00
                ' in column 8.
                If CType(dt.Rows(i)("SA_Ton_Money"), Double) < 0 Then
                    a(5) = CType(dt.Rows(i)("SA_Ton_Money"), Double).ToString("#,#0.00")
                    a(8) = "0.00"
                Else
                    a(5) = "0.00"
                    a(8) = CType(dt.Rows(i)("SA_Ton_Money"), Double).ToString("#,#0.00")
                End If
                a(6) = CType(dt.Rows(i)("SA_Rv_Credit_Money"), Double).ToString("#,#0.00")
                a(7) = CType(dt.Rows(i)("SA_Recive_Money"), Double).ToString("#,#0.00")


                Dim getItemInfo As New ListViewItem(a)
                ListView1.Items.Add(getItemInfo)
            Next

            ' สีพื้นเหลืองอ่อน
            For i2 = 0 To ListView1.Items.Count - 2 Step 2

                ' The loop steps in pairs up to Count - 2, so i2 + 1 always stays in range. With
                ' five items, i2 takes the values 0 and 2, and items 0 to 3 are painted.
                ListView1.Items(i2).SubItems(1).BackColor = Color.White
                ListView1.Items(i2).SubItems(2).BackColor = Color.White
                ListView1.Items(i2).SubItems(3).BackColor = Color.White
                ListView1.Items(i2).SubItems(4).BackColor = Color.White
                ListView1.Items(i2).SubItems(5).BackColor = Color.White
                ListView1.Items(i2).SubItems(6).BackColor = Color.White
                ListView1.Items(i2).SubItems(7).BackColor = Color.White
                ListView1.Items(i2).SubItems(8).BackColor = Color.White

                ListView1.Items(i2 + 1).SubItems(1).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(2).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(3).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(4).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(5).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(6).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(7).BackColor = Color.LightYellow
                ListView1.Items(i2 + 1).SubItems(8).BackColor = Color.LightYellow
            Next
            '# สีสเถานะ
            For i4 = 0 To ListView1.Items.Count - 1
                ' The per-subitem colours set here and in the striping loop show only when this
                ' flag is False; otherwise the item's own style covers its subitems.
                ListView1.Items(i4).UseItemStyleForSubItems = False
                If ListView1.Items(i4).SubItems(3).Text = "ค้างชำระ" Then
                    ListView1.Items(i4).SubItems(3).ForeColor = Color.Red
                ElseIf ListView1.Items(i4).SubItems(3).Text = "เปิดบิลใหม่" Then
                    ListView1.Items(i4).SubItems(3).ForeColor = Color.LightGreen
                ElseIf ListView1.Items(i4).SubItems(3).Text = "ชำระแล้ว" Then
                    ListView1.Items(i4).SubItems(3).ForeColor = Color.Green
                End If

                ListView1.Items(i4).SubItems(4).ForeColor = Color.Blue
                ListView1.Items(i4).SubItems(5).ForeColor = Color.Red
                ListView1.Items(i4).SubItems(6).ForeColor = Color.Orange
                ListView1.Items(i4).SubItems(7).ForeColor = Color.Blue
                ListView1.Items(i4).SubItems(8).ForeColor = Color.Red

            Next

        Catch ex As Exception
            msg_confirm("แสดงยอดขายตามชื่อลูกค้า ผิดพลาด " & ex.Message, "แจ้งเตือน")

        End Try
    End Sub
    Private Sub Btn_MenuStrip2_1_Click(sender As Object, e As EventArgs) Handles Btn_MenuStrip2_1.Click
        ' day is 0 until a cell of the current month is clicked. This guard stops an invalid date
        ' from being built.
        If day = 0 Then
            Exit Sub
        End If
        ' The sale and receipt dates both become the clicked day of the displayed month.
        frm_New_Sale.DateTimePicker1_Sale.Value = New Date(currentDate.Year, currentDate.Month, day)
        frm_New_Sale.DateTimePicker2_Receipet.Value = New Date(currentDate.Year, currentDate.Month, day)
        Frm_main.showform(frm_New_Sale)

    End Sub

    Private Sub Btn_MenuStrip2_2_Click(sender As Object, e As EventArgs) Handles Btn_MenuStrip2_2.Click
        If day = 0 Then
            Exit Sub
        End If
        ' The bill search is limited to the single clicked day, and the search runs before the
        ' form is shown.
        frm_Sale.DateTimePicker1.Value = New Date(currentDate.Year, currentDate.Month, day)
        frm_Sale.DateTimePicker2.Value = New Date(currentDate.Year, currentDate.Month, day)
        frm_Sale.Search_data_bill()

        Frm_main.showform(frm_Sale)
    End Sub


    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' This runs each time the menu opens, so the captions always show the day stored by the
        ' last cell click.
        Btn_MenuStrip2_1.Text = "1. เปิดบิล ขาย-บริการ" + " " + "วันที่ " & CObj(day)
        Btn_MenuStrip2_2.Text = "2. รายการบิลเอกสาร" + " " + "วันที่ " & CObj(day)

    End Sub
End Class
