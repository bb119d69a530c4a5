''' <summary>
''' Shows a shop's sales for one month as a calendar grid, and lets the user open sale forms for a
''' chosen day. On load it builds 42 day panels once. DisplayCurrentDate then redraws them for the
''' month held in currentDate: day-number labels first, then per-day amount labels from
''' LoadCalendarData, then the month totals and a count of cars per model. The month buttons only
''' move currentDate and redraw. Clicking a day panel stores its day number in the day field and
''' opens a menu whose items build a date from currentDate and that day to preset another form.
''' </summary>
Public Class frm_Sale_calendar
    ''' <summary>
    ''' The grid cells in display order, where index 0 is the top-left cell; every positioning
    ''' formula in this class indexes into this list.
    ''' </summary>
    Private listFlDay As New List(Of FlowLayoutPanel)
    ''' <summary>
    ''' Only its Year and Month are read when drawing, so the day part kept by AddMonths does not
    ''' matter; moving from a 31st into a 30-day month just clamps to the 30th.
    ''' </summary>
    Private currentDate As DateTime = DateTime.Today
    ''' <summary>
    ''' Day of the month from the last clicked panel; the context menu handlers read it after
    ''' AddNewAppointment sets it.
    ''' </summary>
    Private day As Integer
    Private Sub frm_Select_Date_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 42 cells are enough for any month: the latest start is cell 7, when the 1st is a
        ' Saturday, and day 31 then lands at index 31-1+6 = 36.
        Call GenerateDayPanel(42)
        ' Panels must exist before this call, because DisplayCurrentDate writes into listFlDay by
        ' index.
        Call DisplayCurrentDate()
    End Sub
    ''' <summary>
    ''' Each panel is created once and reused for every month; only its contents, Tag and colour are
    ''' reset later.
    ''' </summary>
    Private Sub GenerateDayPanel(totalDays As Integer)
        For i = 1 To totalDays
            Dim workingDay As New FlowLayoutPanel
            workingDay.BackColor = Color.White
            workingDay.BorderStyle = BorderStyle.FixedSingle
            workingDay.Cursor = Cursors.Hand
            workingDay.AutoScroll = False
            workingDay.Dock = DockStyle.Fill
            ' Every cell gets the click handler, including padding cells; AddNewAppointment
            ' filters those out through their Tag of 0.
            AddHandler workingDay.Click, AddressOf AddNewAppointment
            TableLayoutPanel4.Controls.Add(workingDay)
            listFlDay.Add(workingDay)
        Next
        TableLayoutPanel4.Focus()
    End Sub

    Private Sub PrevMonth()
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(+1)
        DisplayCurrentDate()
    End Sub
    Private Sub To_day()
        currentDate = DateTime.Today
        DisplayCurrentDate()
    End Sub
    ''' <summary>
    ''' Redraws the whole month view, so every navigation method calls this after changing
    ''' currentDate.
    ''' </summary>
    Private Sub DisplayCurrentDate()
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")

        ' Clear all appointments and days in the panel

        Dim startDayAtFlNumber As Integer = GetFirstDayOfWeekOfCurrentDate()
        ' Taking the day after the last day counts the days, e.g. 29 for a leap-year February.
        Dim totalDaysInMonth As Integer = GetTotalDaysOfCurrentDate()
        ' Must run before the appointment labels because it clears every panel; reversed, the
        ' amounts would be wiped.
        Call AddLabelDayToFlDay(startDayAtFlNumber, totalDaysInMonth)
        Call AddAppointmentToFlDay(startDayAtFlNumber)

        Dim FirstDate_Month As New Date(currentDate.Year, currentDate.Month, 1)
        ' The last day of the month, so BETWEEN, which is inclusive at both ends, covers the whole
        ' month.
        Dim [end] As DateTime = FirstDate_Month.AddMonths(1).AddDays(-1)
        Dim wherecon As String = String.Format("TS.Shop_ID = '{0}' AND TS.FT_Date BETWEEN '{1}' AND '{2}'", Frm_main.StatusLbl_Shop_ID.Text, GetdateStart(FirstDate_Month), GetdateStart([end]))
        ' CTE_BASE has one row per sale. Net_Payable is the total with VAT minus active deposits,
        ' floored at 0, so an overpaid deposit never gives a negative debt. Only sales whose
        ' status is not one of the two receipt statuses add to total_non_payment, and change
        ' counts only when cash was received. CTE_SUM has no GROUP BY, so it returns exactly one
        ' row even for an empty month, and ISNULL turns those sums into 0.
        M_cn.Sql = $"
        WITH CTE_BASE AS (
            SELECT 
                (SA_Total_Sale - SA_Discount) AS Price_next,             
                SaleEx_Vat, 
                S_Vat,
                (ISNULL(TS.SaleEx_Vat, 0) + ISNULL(TS.S_Vat, 0)) AS Gran_total,
                ISNULL(DP.Deposit_Amount, 0) AS Deposit_Amount,
                CASE WHEN ISNULL(TS.SaleEx_Vat, 0) + ISNULL(TS.S_Vat, 0) - ISNULL(DP.Deposit_Amount, 0) > 0
                     THEN ISNULL(TS.SaleEx_Vat, 0) + ISNULL(TS.S_Vat, 0) - ISNULL(DP.Deposit_Amount, 0) ELSE 0 END AS Net_Payable,
                TS.SA_Recive_Money,
                TS.Oln_Monney,
                (CASE WHEN TS.SA_Recive_Money > 0 THEN TS.SA_Ton_Money ELSE 0 END) AS Change_Money,
                TS.SA_Status
            FROM tb_Sale TS
            LEFT JOIN (SELECT SA_ID, SUM(ISNULL(Deposit_Amount, 0)) AS Deposit_Amount
                       FROM tb_Sale_Deposit WHERE Deposit_Status=N'ใช้งาน' GROUP BY SA_ID) DP ON DP.SA_ID=TS.SA_ID
            WHERE {wherecon}
        ),
        CTE_SUM AS (
            SELECT
                ISNULL(SUM(Price_next), 0) AS Price_next_total,
                ISNULL(SUM(Gran_total), 0) AS Gran_total,
                ISNULL(SUM(Deposit_Amount), 0) AS Deposit_Amount,
                ISNULL(SUM(CASE WHEN SA_Status NOT IN ('RECEIPET', 'TAXINVOICE/RECEIPET') THEN Net_Payable ELSE 0 END), 0) AS total_non_payment,
                ISNULL(SUM(SA_Recive_Money), 0) AS total_money_cash,
                ISNULL(SUM(Oln_Monney), 0) AS total_money_tranfer,
                ISNULL(SUM(Change_Money), 0) AS total_Change_Money
            FROM CTE_BASE
        )
        SELECT *
        FROM CTE_SUM
        "
        ' Indexing row 0 directly relies on that single-row result.
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        txt_Total_Sale.Text = " " & CDbl(dt(0)("Gran_total")).ToString("#,##0.00")
        txt_Cradit1.Text = " " & CDbl(dt(0)("total_non_payment")).ToString("#,##0.00")
        txt_Total_Cas.Text = " " & CDbl(dt(0)("total_money_cash")).ToString("#,##0.00")
        txt_Oln_Monney.Text = " " & CDbl(dt(0)("total_money_tranfer")).ToString("#,##0.00")
        txt_Ton.Text = " " & CDbl(dt(0)("total_Change_Money")).ToString("#,##0.00")
        ' Car counts are refreshed with the same month range as the totals.
        Get_Car_Qty()

    End Sub

    ''' <summary>
    ''' Returns 0 for Nothing or DBNull, so days with only sales or only deposits still format
    ''' cleanly.
    ''' </summary>
    Private Function Nz(ByVal value As Object) As Double
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Return CDbl(value)
    End Function

    ''' <summary>
    ''' Appends one coloured amount line to a day cell below its day number; text is expected to end
    ''' with the formatted amount after a space.
    ''' </summary>
    Private Sub AddDayLabel(ByVal dayIndex As Integer, ByVal text As String, ByVal clr As Color)
        ' Only the sign of this value is used. Val stops at the thousands comma, so "1,250" reads
        ' as 1, which is still positive.
        Dim amt As Double = Val(text.Split(" "c).Last())

        ' Zero amounts are not drawn; an amount below 0.5 formats as "0" and is skipped too.
        If amt <= 0 Then Return

        Dim lb As New Label With {
            .AutoSize = False,
            .TextAlign = ContentAlignment.BottomRight,
            .Size = New Size(130, 16),
            .Text = text,
            .Font = New Font("Tahoma", 9, FontStyle.Regular),
            .ForeColor = clr,
            .Cursor = Cursors.Default
        }

        listFlDay(dayIndex).Controls.Add(lb)

    End Sub

    ''' <summary>
    ''' Returns one row per calendar date that has sales or deposits, sorted by date.
    ''' </summary>
    Private Function LoadCalendarData(ByVal startDate As Date, ByVal endDate As Date) As DataTable
        ' Sales are grouped by FT_Date and deposits by their own Deposit_Date, so a deposit shows
        ' on the day it was paid, not on the sale's day. The FULL OUTER JOIN keeps dates found on
        ' only one side, and COALESCE picks whichever date exists. The deposit range ends at
        ' midnight after endDate, so deposits made during the last day are still included.
        Dim sql As String = "WITH SaleByDate AS (
            SELECT CAST(TS.FT_Date AS date) AS Work_Date,
                   SUM(ISNULL(TS.SaleEx_Vat, 0) + ISNULL(TS.S_Vat, 0)) AS Gran_total,
                   SUM(ISNULL(TS.SA_Recive_Money, 0)) AS Total_Cash,
                   SUM(ISNULL(TS.Oln_Monney, 0)) AS Total_Transfer,
                   SUM(CASE WHEN TS.SA_Status NOT IN ('RECEIPET', 'TAXINVOICE/RECEIPET') THEN
                       CASE WHEN ISNULL(TS.SaleEx_Vat, 0) + ISNULL(TS.S_Vat, 0) - ISNULL(DP.Deposit_Amount, 0) > 0
                            THEN ISNULL(TS.SaleEx_Vat, 0) + ISNULL(TS.S_Vat, 0) - ISNULL(DP.Deposit_Amount, 0) ELSE 0 END
                       ELSE 0 END) AS total_non_payment,
                   SUM(CASE WHEN TS.SA_Recive_Money > 0 THEN ISNULL(TS.SA_Ton_Money, 0) ELSE 0 END) AS Total_Change
            FROM tb_Sale TS
            LEFT JOIN (SELECT SA_ID, SUM(ISNULL(Deposit_Amount, 0)) AS Deposit_Amount
                       FROM tb_Sale_Deposit WHERE Deposit_Status=N'ใช้งาน' GROUP BY SA_ID) DP ON DP.SA_ID=TS.SA_ID
            WHERE TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'
              AND TS.FT_Date BETWEEN '" & GetdateStart(startDate) & "' AND '" & GetdateStart(endDate) & "'
            GROUP BY CAST(TS.FT_Date AS date)
        ), DepositByDate AS (
            SELECT CAST(D.Deposit_Date AS date) AS Work_Date,
                   SUM(ISNULL(D.Deposit_Amount, 0)) AS Deposit_Amount
            FROM tb_Sale_Deposit D
            INNER JOIN tb_Sale TS ON TS.SA_ID=D.SA_ID
            WHERE D.Deposit_Status=N'ใช้งาน'
              AND TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'
              AND D.Deposit_Date >= '" & GetdateStart(startDate) & "'
              AND D.Deposit_Date < DATEADD(day, 1, '" & GetdateStart(endDate) & "')
            GROUP BY CAST(D.Deposit_Date AS date)
        )
        SELECT COALESCE(S.Work_Date, D.Work_Date) AS FT_Date,
               ISNULL(S.Gran_total, 0) AS Gran_total,
               ISNULL(S.Total_Cash, 0) AS Total_Cash,
               ISNULL(S.Total_Transfer, 0) AS Total_Transfer,
               ISNULL(S.total_non_payment, 0) AS total_non_payment,
               ISNULL(S.Total_Change, 0) AS Total_Change,
               ISNULL(D.Deposit_Amount, 0) AS Deposit_Amount
        FROM SaleByDate S
        FULL OUTER JOIN DepositByDate D ON D.Work_Date=S.Work_Date
        ORDER BY COALESCE(S.Work_Date, D.Work_Date)"
        Return M_cn.QueryAsDataTable(sql)

    End Function

    ''' <summary>
    ''' Places the per-day amounts into the panels already labelled by AddLabelDayToFlDay.
    ''' </summary>
    Private Sub AddAppointmentToFlDay(ByVal startDayAtFlNumber As Integer)
        Dim start As Date = New Date(currentDate.Year, currentDate.Month, 1)
        Dim [end] As Date = start.AddMonths(1).AddDays(-1)
        Dim dtData As DataTable = LoadCalendarData(start, [end])

        If dtData.Rows.Count = 0 Then Return

        For Each row As DataRow In dtData.Rows
            Dim workDate As Date = CDate(row("FT_Date"))
            ' Same mapping as the day labels. For example, if the 1st is a Wednesday,
            ' startDayAtFlNumber is 4, so day 10 goes to index 9 + 3 = 12.
            Dim dayIndex As Integer = workDate.Day - 1 + (startDayAtFlNumber - 1)

            ' Six lines are tried for each date, and AddDayLabel drops the zero ones, so a cell
            ' shows only the amounts it has.
            AddDayLabel(dayIndex, "ยอดบริการ " & Nz(row("Gran_total")).ToString("#,##0"), Color.Blue)
            AddDayLabel(dayIndex, "เงินมัดจำ " & Nz(row("Deposit_Amount")).ToString("#,##0"), Color.DarkOrange)
            AddDayLabel(dayIndex, "ค้างชำระ " & Nz(row("total_non_payment")).ToString("#,##0"), Color.Red)
            AddDayLabel(dayIndex, "เงินสด " & Nz(row("Total_Cash")).ToString("#,##0"), Color.Green)
            AddDayLabel(dayIndex, "เงินโอน " & Nz(row("Total_Transfer")).ToString("#,##0"), Color.DarkGreen)
            AddDayLabel(dayIndex, "เงินทอน " & Nz(row("Total_Change")).ToString("#,##0"), Color.OrangeRed)
        Next
    End Sub

    ''' <summary>
    ''' Shared Click handler for all 42 panels; sender is the clicked panel.
    ''' </summary>
    Private Sub AddNewAppointment(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' The Tag holds the day number set by AddLabelDayToFlDay, or 0 for a padding cell outside
        ' the month.
        day = CInt(DirectCast(sender, FlowLayoutPanel).Tag)
        If day = 0 Then Return
        Dim loc As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip2.Show(MousePosition)
    End Sub

    ''' <summary>
    ''' Returns 1 for Sunday through 7 for Saturday, the 1-based cell where day 1 sits in the first
    ''' row.
    ''' </summary>
    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim firstOfMonth As DateTime = New DateTime(currentDate.Year, currentDate.Month, 1)
        Return CInt(firstOfMonth.DayOfWeek) + 1
    End Function

    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim firstOfMonth As DateTime = New DateTime(currentDate.Year, currentDate.Month, 1)
        Dim oneMonthFromFirstOfMonth As DateTime = firstOfMonth.AddMonths(1)
        Dim lastOfMonth As DateTime = oneMonthFromFirstOfMonth.AddDays(-1)
        Dim totalDays As Integer = lastOfMonth.Day
        Return totalDays
    End Function

    ''' <summary>
    ''' Resets every panel first, so cells before day 1 and after the last day end up blank with Tag
    ''' 0.
    ''' </summary>
    Private Sub AddLabelDayToFlDay(ByVal startDayAtFlNumber As Integer, ByVal totalDaysInMonth As Integer)
        For Each flDay As FlowLayoutPanel In listFlDay
            flDay.Controls.Clear()
            flDay.Tag = CInt(0)
            flDay.BackColor = Color.White
        Next
        For i As Integer = 1 To totalDaysInMonth
            Dim lblDay As New Label()
            lblDay.AutoSize = True
            lblDay.TextAlign = ContentAlignment.MiddleRight
            lblDay.Size = New Size(50, 10)
            lblDay.Text = i
            lblDay.Font = New Font("Microsoft Sans Serif", 14)
            lblDay.Cursor = Cursors.Default
            ' The Tag set here is what AddNewAppointment later reads back as the clicked day.
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Tag = i
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Controls.Add(lblDay)
            ' Highlights today's cell only when the shown month is the current one.
            If New Date(currentDate.Year, currentDate.Month, i) = Date.Today Then
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
            End If

        Next
    End Sub

    ''' <summary>
    ''' Sets the wait cursor before the redraw, which runs several database queries.
    ''' </summary>
    Private Sub Btn_Back_Month_Click(sender As Object, e As EventArgs) Handles Btn_Back_Month.Click
        Cursor.Current = Cursors.WaitCursor

        Call PrevMonth()
    End Sub


    Private Sub Btn_Next_Month_Click(sender As Object, e As EventArgs) Handles Btn_Next_Month.Click
        Cursor.Current = Cursors.WaitCursor
        Call NextMonth()
    End Sub

    Private Sub Btn_Today_Click(sender As Object, e As EventArgs) Handles Btn_Today.Click
        Cursor.Current = Cursors.WaitCursor
        Call To_day()
    End Sub

    ''' <summary>
    ''' Opens the new-sale form with both dates set to today, as a modal dialog when the full-screen
    ''' setting is "ON", otherwise inside the main form.
    ''' </summary>
    Private Sub Service_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Service_ToolStripMenuItem.Click
        Cursor.Current = Cursors.WaitCursor
        frm_New_Sale.DateTimePicker1_Sale.Value = Today
        frm_New_Sale.DateTimePicker2_RECEIPET.Value = Today
        If My.Settings.Frm_Sale_FullScreen = "ON" Then
            frm_New_Sale.ShowDialog()
        Else
            Frm_main.showform(frm_New_Sale) ' open frame ใบรับซ่อมหรือบริการ
        End If
    End Sub

    ''' <summary>
    ''' Drops the menu just below the button's arrow part.
    ''' </summary>
    Private Sub Btn_Today_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Today.ArrowButtonClick
        ContextMenuStrip1.Show(Btn_Today, 0, Btn_Today.Height)
    End Sub

    ''' <summary>
    ''' Opens the sales list with its date range set to today.
    ''' </summary>
    Private Sub BtnHolidayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BtnHolidayToolStripMenuItem.Click
        frm_Sale.DateTimePicker1.Value = Today
        frm_Sale.DateTimePicker2.Value = Today
        Frm_main.showform(frm_Sale) ' open frame ซ่อมบำรุง
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click

    End Sub

    ''' <summary>
    ''' Lists how many sales each car brand and model had this month, leaving out rows whose VIN is
    ''' "-" and cancelled sales.
    ''' </summary>
    Private Sub Get_Car_Qty()
        '-----------------  get ยอดขายรถ -----------------
        Dim start As Date = New Date(currentDate.Year, currentDate.Month, 1)
        Dim [end] As Date = start.AddMonths(1).AddDays(-1)
        Try
            M_cn.Sql = "select TC.Car_Bran, TC.Car_Model, Count(TS.Car_vin)as Qty from tb_sale TS inner join tb_car TC ON TS.Car_Vin=TC.Car_Vin Where TS.Car_Vin <> '-' AND TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TS.FT_Date between '" & GetdateStart(start) & "' AND '" & GetdateStart(([end])) & "' AND TS.SA_Status<>'Canceled' GROUP BY TC.Car_Bran, TC.Car_Model ORDER BY TC.Car_Bran"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable

            ListView1.Items.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim subItems(4) As String
                ' Running row number taken from the count before this item is added, so it starts
                ' at 1.
                subItems(0) = ListView1.Items.Count + 1
                subItems(1) = dt.Rows(i)("Car_Bran") & " " & dt.Rows(i)("Car_Model").ToString()
                subItems(2) = dt.Rows(i)("Qty")
                Dim ltvitem As New ListViewItem(subItems)
                ListView1.Items.Add(ltvitem)
            Next

            ' Colours rows in pairs; with an odd count the last row keeps its default colour.
            For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
                ListView1.Items(i).BackColor = Color.White
                ListView1.Items(i + 1).BackColor = Color.LightYellow
            Next

            ' Column 2 holds the quantities, so this shows the month's total car count.
            txt_Total_Car_Qty.Text = " " & CDbl(Sum_Column_Currency(ListView1, 2)) & " คัน".ToString

        Catch ex As Exception
            ' Any query or conversion error is reported in a message instead of stopping the
            ' redraw.
            M_cn.msg_confirm("แสดงยอดรถเข้ารับบริการผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    ''' <summary>
    ''' Same as the service item, but preset to the clicked day in the shown month.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Cursor.Current = Cursors.WaitCursor
        frm_New_Sale.DateTimePicker1_Sale.Value = New Date(currentDate.Year, currentDate.Month, day)
        frm_New_Sale.DateTimePicker2_RECEIPET.Value = New Date(currentDate.Year, currentDate.Month, day)
        If My.Settings.Frm_Sale_FullScreen = "ON" Then
            frm_New_Sale.ShowDialog()
        Else
            Frm_main.showform(frm_New_Sale) ' open frame ใบรับซ่อมหรือบริการ
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        frm_Sale.DateTimePicker1.Value = New Date(currentDate.Year, currentDate.Month, day)
        frm_Sale.DateTimePicker2.Value = New Date(currentDate.Year, currentDate.Month, day)
        ' Runs the search before showing the form, so it opens already filtered to the clicked
        ' day.
        frm_Sale.Search_data_bill()

        Frm_main.showform(frm_Sale)
    End Sub
End Class
