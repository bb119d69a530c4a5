''' <summary>
''' Shows a month calendar of per-day receipt and payment totals for the logged-in user, with month,
''' shop and book summaries, and opens entry or listing forms for a clicked day. Load reads the
''' user's permission flags and builds 42 reusable day panels once. After that, every month change
''' goes through DisplayCurrentDate, which clears and refills the panels, the totals boxes and both
''' list views. Clicking a day, a day number or an amount stores the date in Date_Onclick and pops
''' up RadialMenu1. The menu enables its items from the flags, and its items pass Date_Onclick to
''' the entry forms.
''' </summary>
Public Class frm_Calendar
    ''' <summary>
    ''' Holds the 42 grid cells in the order they were added to TableLayoutPanel2, so index 0 is the
    ''' top-left cell and index 41 is the bottom-right cell.
    ''' </summary>
    Private listFlDay As New List(Of FlowLayoutPanel)
    Dim currentDate As Date = Date.Today
    ''' <summary>
    ''' Permission flags from the user account row; only the exact text "1" counts as granted. Chk_1
    ''' controls receipts, Chk_2 payments and Chk_4 the bill list.
    ''' </summary>
    Dim Chk_1, Chk_2, Chk_4 As String

    Private Sub frm_Calendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Single quotes in the username are doubled so the name stays inside the SQL string
        ' literal. Each query is placed in the shared Sql variable just before calling
        ' cmd_excuteTeDataTable, which takes no argument.
        Sql = "select * from tb_User_Account where Username='" + Replace(Frm_main.Lbl_Username.Text, "'", "''") + "'"
        Dim DT As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        ' Reads row 0 without a check, so the account row must exist before the form loads.
        Chk_1 = (DT.Rows(0)("Chk_1")).ToString
        Chk_2 = (DT.Rows(0)("Chk_2")).ToString
        Chk_4 = (DT.Rows(0)("Chk_4")).ToString
        ' The panels must exist before DisplayCurrentDate indexes listFlDay. 42 cells (six weeks
        ' of seven) fit the worst case: a 31-day month starting in column 7 ends at index 6+30=36.
        GenerateDayPanel(42)
        DisplayCurrentDate()
    End Sub

    Private Sub PrevMonth()
        ' AddMonths clamps the day when the target month is shorter, e.g. 31 March minus one month
        ' gives 29 or 28 February. Only the year and month of currentDate are used afterwards.
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub

    Private Sub NextMonth()
        currentDate = currentDate.AddMonths(1)
        DisplayCurrentDate()
    End Sub

    Friend Sub Today()
        currentDate = Date.Today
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
    ''' Adds the panels only, without day numbers. Calling it a second time would append another
    ''' totalDays panels to both the table and listFlDay.
    ''' </summary>
    Friend Sub GenerateDayPanel(ByVal totalDays As Integer)
        For i As Integer = 1 To totalDays
            Dim flDay As New FlowLayoutPanel With {
                .BackColor = Color.White,
                .BorderStyle = BorderStyle.FixedSingle,
                .Cursor = Cursors.Hand,
                .AutoScroll = False,
                .Dock = DockStyle.Fill
            }
            ' Clicking empty space in a cell goes to AddNewAppointment, which uses the cell's Tag
            ' to know the day.
            AddHandler flDay.Click, AddressOf AddNewAppointment
            TableLayoutPanel2.Controls.Add(flDay)
            listFlDay.Add(flDay)
        Next
        TableLayoutPanel2.Focus()
    End Sub

    Private Function GetFirstDayOfWeekOfCurrentDate() As Integer
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        ' Converts DayOfWeek (Sunday=0) to a 1-based column number. For example, a month starting
        ' on Wednesday gives 3+1=4, so day 1 lands at panel index 3.
        Return CInt(firstDayOfMonth.DayOfWeek) + 1
    End Function

    Private Function GetTotalDaysOfCurrentDate() As Integer
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        ' The first of the next month minus one day gives the month length. For February 2024 this
        ' is 1 March minus 1 = 29 February, so the result is 29.
        Dim lastDayOfMonth As Date = firstDayOfMonth.AddMonths(1).AddDays(-1)
        Return lastDayOfMonth.Day
    End Function

    Private Sub AddLabelDayToFlDay(ByVal startDayAtFlNumber As Integer, ByVal totalDaysInMonth As Integer)
        ' Resets all 42 cells before filling them, so leftovers from the previous month never
        ' remain.
        For Each fl As FlowLayoutPanel In listFlDay
            ' Walks backwards because disposing a control removes it from fl.Controls, which would
            ' shift later indexes in a forward loop.
            For c As Integer = fl.Controls.Count - 1 To 0 Step -1
                Dim ctl As Control = fl.Controls(c)
                Dim ctlFont As Font = ctl.Font
                ' A font is disposed only if the control did not inherit it from the panel, so the
                ' panel's own font stays usable.
                Dim ownFont As Boolean = ctlFont IsNot fl.Font
                ctl.Dispose()
                If ownFont Then ctlFont.Dispose()
            Next
            fl.Controls.Clear()
            ' Tag 0 marks a cell with no day, and AddNewAppointment ignores clicks on such cells.
            fl.Tag = 0
            fl.BackColor = Color.White
        Next
        For i As Integer = 1 To totalDaysInMonth
            Dim lDay As New Label With {
                .AutoSize = True,
                .TextAlign = ContentAlignment.MiddleRight,
                .Size = New Size(170, 20),
                .Text = i,
                .Name = i,
                .Font = New Font("Microsoft Sans Serif", 14),
                .Cursor = Cursors.Hand
            }
            ' Maps day i to a panel index. With a Wednesday start (startDayAtFlNumber=4), day 1
            ' goes to index 0+3=3 and day 31 to index 30+3=33.
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Tag = i
            listFlDay(i - 1 + (startDayAtFlNumber - 1)).Controls.Add(lDay)
            ' Gives the cell for today's date an Aqua background. The reset loop above turns every
            ' cell white again on each redraw.
            If New Date(currentDate.Year, currentDate.Month, i) = Date.Today Then
                listFlDay(i - 1 + (startDayAtFlNumber - 1)).BackColor = Color.Aqua
            End If
            AddHandler lDay.Click, AddressOf Get_Open_ate_Number
        Next
    End Sub
    Dim Date_Onclick As Date
    Dim Select_Date_Number As Integer
    Public Sub Get_Open_ate_Number(ByVal sender As Object, ByVal e As EventArgs)
        ' Late-bound read of the clicked label's Name, which holds the day number, converted to
        ' Integer.
        Select_Date_Number = sender.NAME
        ' The label's day only has meaning together with the month currently displayed, so the
        ' date is rebuilt from currentDate.
        Date_Onclick = New Date(currentDate.Year, currentDate.Month, Select_Date_Number)
        Dim myPoint = New Point(MousePosition.X, MousePosition.Y)
        RadialMenu1.ShowPopup(myPoint)
    End Sub
    Private Sub AddAppointmentToFlDay(ByVal startDayAtFlNumber As Integer)
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim lastDayOfMonth As Date = firstDayOfMonth.AddMonths(1).AddDays(-1)

        ' Returns one row per date that has entries in the displayed month, with that date's
        ' receipt, payment and balance sums.
        Sql = "Select FT_Date,sum(Total_Money_RCV)as TotalRCV,sum(Total_Money_Pay)as TotalPay,sum(Money_Total_Next)as Money_Total from View_Tb_BookAcc_Tb_Permission_Book where Username='" + Replace(Frm_main.Lbl_Username.Text, "'", "''") + "' AND FT_Date between '" & GetdateStart_EN(firstDayOfMonth) & "' AND '" & GetdateStart_EN(lastDayOfMonth) & "' Group By FT_Date"

        Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        For Each row As DataRow In dt.Rows
            ' The row's FT_Date value is turned into text and parsed back to a Date. Only its Day
            ' is used, to find the cell with the same index formula as the day labels.
            Dim ft_Date As Date = Date.Parse(row.Item("FT_Date"))
            Dim lblmoneyRCV As Label = New Label()
            Dim lblmoneypay As Label = New Label()
            Dim lblmoneytotal As Label = New Label()

            lblmoneyRCV.AutoSize = False
            lblmoneyRCV.TextAlign = ContentAlignment.BottomRight
            ' An empty label 120 wide and 0 high, added to the cell after the day number and
            ' before any amount labels.
            lblmoneyRCV.Size = New Size(120, 0)
            lblmoneyRCV.SendToBack()
            lblmoneyRCV.Cursor = Cursors.Default
            listFlDay(ft_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lblmoneyRCV)

            If Chk_1 = "1" Then
                Dim MoneyRCV_Value As Double = row.Item("TotalRCV")
                ' The amount is shown only when the user may see receipts and the day's sum is
                ' above zero, so a cell can show zero, one or two amounts.
                If MoneyRCV_Value > 0 Then
                    lblmoneypay.AutoSize = False
                    ' The date is kept as text in Name so Get_Open_ate can turn it back into a
                    ' date. This label shows the receipt sum in green despite its variable name.
                    lblmoneypay.Name = ft_Date
                    lblmoneypay.TextAlign = ContentAlignment.BottomRight
                    lblmoneypay.Size = New Size(120, 20)
                    lblmoneypay.Text = "รับ " + " " + MoneyRCV_Value.ToString("#,##0")
                    lblmoneypay.Font = New Font("Microsoft Sans Serif", 10)
                    lblmoneypay.ForeColor = Color.Green
                    lblmoneypay.SendToBack()
                    lblmoneypay.Cursor = Cursors.Hand
                    listFlDay(ft_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lblmoneypay)
                    AddHandler lblmoneypay.Click, AddressOf Get_Open_ate
                End If
            End If

            If Chk_2 = "1" Then
                Dim MoneyPay_Value As Double = row.Item("TotalPay")
                If MoneyPay_Value > 0 Then
                    lblmoneytotal.AutoSize = False
                    ' This label shows the payment sum in red, and its Name carries the date in
                    ' the same way as the receipt label.
                    lblmoneytotal.Name = ft_Date
                    lblmoneytotal.TextAlign = ContentAlignment.BottomRight
                    lblmoneytotal.Size = New Size(120, 20)
                    lblmoneytotal.Text = "จ่าย " + " " + MoneyPay_Value.ToString("#,##0")
                    lblmoneytotal.Font = New Font("Microsoft Sans Serif", 10)
                    lblmoneytotal.ForeColor = Color.Red
                    lblmoneytotal.SendToBack()
                    lblmoneytotal.Cursor = Cursors.Hand
                    listFlDay(ft_Date.Day - 1 + (startDayAtFlNumber - 1)).Controls.Add(lblmoneytotal)
                    AddHandler lblmoneytotal.Click, AddressOf Get_Open_ate
                End If
            End If
        Next
    End Sub
    Dim Select_Date As Date
    Public Sub Get_Open_ate(ByVal sender As Object, ByVal e As EventArgs)
        ' Assigns the Name text to a Date through a late-bound conversion, which reverses the
        ' Date-to-text conversion done when the label was built.
        Select_Date = sender.NAME
        ' Takes the day part ("dd") and rebuilds the date in the displayed month. Because the
        ' query covered only that month, the result is the same day that was clicked.
        Date_Onclick = New Date(currentDate.Year, currentDate.Month, Format(Select_Date, "dd"))
        Dim myPoint = New Point(MousePosition.X, MousePosition.Y)
        RadialMenu1.ShowPopup(myPoint)
    End Sub
    Friend Sub DisplayCurrentDate()
        ' Uses the current culture's month name, e.g. "March, 2024" in English.
        lblMonthAndYear.Text = currentDate.ToString("MMMM, yyyy")

        Dim firstDayOfWeek As Integer = GetFirstDayOfWeekOfCurrentDate()
        Dim totalDaysOfCurrentMonth As Integer = GetTotalDaysOfCurrentDate()


        ' The order matters: AddLabelDayToFlDay clears and tags the cells first, then
        ' AddAppointmentToFlDay appends amount labels after each day number.
        Call AddLabelDayToFlDay(firstDayOfWeek, totalDaysOfCurrentMonth)

        Call AddAppointmentToFlDay(firstDayOfWeek)


        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim lastDayOfMonth As Date = firstDayOfMonth.AddMonths(1).AddDays(-1)

        ' The same view and filters as the per-day query, but with no grouping, so it returns one
        ' row of month totals.
        Sql = "Select sum(Total_Money_RCV)as TotalRCV,sum(Total_Money_Pay)as TotalPay,sum(Money_Total_Next)as Money_Total from View_Tb_BookAcc_Tb_Permission_Book Where FT_Date between '" & GetdateStart_EN(firstDayOfMonth) & "' AND '" & GetdateStart_EN(lastDayOfMonth) & "' AND Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim Dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        ' If the month has no entries, the sums come back as DBNull and converting them to Double
        ' throws. The Catch then shows zeros in all three boxes.
        Try

            ' A box whose flag is off is not updated and keeps whatever text it had before.
            If Chk_1 = "1" Then
                Dim totalMoney_RCV As Double = Dt.Rows(0).Item("TotalRCV")
                Txt_Total_RCV.Text = "รายรับ : " & totalMoney_RCV.ToString("#,##0.00")
            End If

            If Chk_2 = "1" Then
                Dim totalMoney_Pay As Double = Dt.Rows(0).Item("TotalPay")
                Txt_Total_pay.Text = "รายจ่าย : " & totalMoney_Pay.ToString("#,##0.00")
            End If


            ' The balance is shown only when both receipts and payments are visible; otherwise the
            ' box shows a bare "0.00".
            If Chk_1 = "1" And Chk_2 = "1" Then
                Dim totalMoney As Double = Dt.Rows(0).Item("Money_Total")
                Txt_Total_Money.Text = "คงเหลือ : " & totalMoney.ToString("#,##0.00")
            Else
                Txt_Total_Money.Text = "0.00"
            End If

        Catch ex As Exception
            Txt_Total_RCV.Text = "รายรับ : 0"
            Txt_Total_pay.Text = "รายจ่าย : 0"
            Txt_Total_Money.Text = "คงเหลือ : 0"
        End Try

        ' Fills the shop and book lists for the same month, so every navigation refreshes them
        ' together with the calendar.
        Selec_Total_Shop_Book()

    End Sub

    Friend Sub Selec_Total_Shop_Book()
        Cursor.Current = Cursors.WaitCursor
        Dim firstDayOfMonth As New Date(currentDate.Year, currentDate.Month, 1)
        Dim lastDayOfMonth As Date = firstDayOfMonth.AddMonths(1).AddDays(-1)

        ' Groups the month's entries by shop, sorted by shop name. The resulting rows become the
        ' items of ListView1.
        Sql = "Select Shop_ID,Shop_name, sum(Total_Money_RCV)as Total_Money_RCV,sum(Total_Money_Pay)as Total_Money_Pay,sum(Money_Total_Next)as Money_Total_Next from View_Tb_BookAcc_Tb_Permission_Book where FT_Date between '" & GetdateStart_EN(firstDayOfMonth) & "' AND '" & GetdateStart_EN(lastDayOfMonth) & "' AND Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "' GROUP BY Shop_ID,Shop_name ORDER BY Shop_Name ASC"

        Dim Dt_ As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        ListView1.Items.Clear()
        For I As Integer = 0 To Dt_.Rows.Count - 1
            Dim lvi1 As String() = New String(4) {}
            ' The running number comes from the current item count, which is 1, 2, 3 and so on,
            ' because the list was cleared just above.
            lvi1(0) = (ListView1.Items.Count + 1)
            lvi1(1) = Dt_.Rows(I).Item("Shop_Name").ToString
            If Chk_1 = "1" Then
                ' CDbl on a DBNull sum has no Try here. Columns hidden by the flags show "0.00"
                ' instead of the amount.
                lvi1(2) = CDbl(Dt_.Rows(I).Item("Total_Money_RCV")).ToString("#,##0.00")
            Else
                lvi1(2) = "0.00"
            End If

            If Chk_2 = "1" Then
                lvi1(3) = CDbl(Dt_.Rows(I).Item("Total_Money_Pay")).ToString("#,##0.00")
            Else
                lvi1(3) = "0.00"
            End If
            If Chk_1 = "1" And Chk_2 = "1" Then
                lvi1(4) = CDbl(Dt_.Rows(I).Item("Money_Total_Next")).ToString("#,##0.00")
            Else
                lvi1(4) = "0.00"
            End If
            Dim lvt1 = New ListViewItem(lvi1)
            ListView1.Items.Add(lvt1)
        Next

        ' Stripes pairs of rows white and light yellow, without touching column 0. With an odd
        ' item count, the loop stops at Count-2, so the last row keeps its default color.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).SubItems(1).BackColor = Color.White
            ListView1.Items(i).SubItems(2).BackColor = Color.White
            ListView1.Items(i).SubItems(3).BackColor = Color.White
            ListView1.Items(i).SubItems(4).BackColor = Color.White

            ListView1.Items(i + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(4).BackColor = Color.LightYellow
        Next

        For i = 0 To ListView1.Items.Count - 1
            ' Without this flag the ListView draws every subitem with the item's own colors, so
            ' the per-column colors set here and the stripes above would not appear.
            ListView1.Items(i).UseItemStyleForSubItems = False 'อนุญาตให้เปลี่ยนสีตัวหนังสือและตัวหนาใน SubItems ได้
            ListView1.Items(i).SubItems(2).ForeColor = Color.Green
            ListView1.Items(i).SubItems(3).ForeColor = Color.Red
            ListView1.Items(i).SubItems(4).ForeColor = Color.DarkBlue
        Next


        ' Same layout as the shop list, but grouped by book name and with no ORDER BY, so row
        ' order comes from the database.
        Sql = "Select Book_name, sum(Total_Money_RCV)as Total_Money_RCV,sum(Total_Money_Pay)as Total_Money_Pay,sum(Money_Total_Next)as Money_Total_Next from View_Tb_BookAcc_Tb_Permission_Book where Username='" + Replace(Frm_main.Lbl_Username.Text, "'", "''") + "' AND FT_Date between '" & GetdateStart_EN(firstDayOfMonth) & "' AND '" & GetdateStart_EN(lastDayOfMonth) & "' GROUP BY Book_name"

        Dim Dt_Book As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        ListView2.Items.Clear()
        For I As Integer = 0 To Dt_Book.Rows.Count - 1
            Dim lvi1 As String() = New String(4) {}
            lvi1(0) = (ListView2.Items.Count + 1)
            lvi1(1) = Dt_Book.Rows(I).Item("Book_name").ToString

            If Chk_1 = "1" Then
                lvi1(2) = CDbl(Dt_Book.Rows(I).Item("Total_Money_RCV")).ToString("#,##0.00")
            Else
                lvi1(2) = "0.00"
            End If

            If Chk_2 = "1" Then
                lvi1(3) = CDbl(Dt_Book.Rows(I).Item("Total_Money_Pay")).ToString("#,##0.00")
            Else
                lvi1(3) = "0.00"
            End If

            If Chk_1 = "1" And Chk_2 = "1" Then
                lvi1(4) = CDbl(Dt_Book.Rows(I).Item("Money_Total_Next")).ToString("#,##0.00")
            Else
                lvi1(4) = "0.00"
            End If

            Dim lvt1 = New ListViewItem(lvi1)
            ListView2.Items.Add(lvt1)
        Next

        For i = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(i).SubItems(1).BackColor = Color.White
            ListView2.Items(i).SubItems(2).BackColor = Color.White
            ListView2.Items(i).SubItems(3).BackColor = Color.White
            ListView2.Items(i).SubItems(4).BackColor = Color.White

            ListView2.Items(i + 1).SubItems(1).BackColor = Color.LightYellow
            ListView2.Items(i + 1).SubItems(2).BackColor = Color.LightYellow
            ListView2.Items(i + 1).SubItems(3).BackColor = Color.LightYellow
            ListView2.Items(i + 1).SubItems(4).BackColor = Color.LightYellow
        Next

        For i = 0 To ListView2.Items.Count - 1
            ListView2.Items(i).UseItemStyleForSubItems = False 'อนุญาตให้เปลี่ยนสีตัวหนังสือและตัวหนาใน SubItems ได้
            ListView2.Items(i).SubItems(2).ForeColor = Color.Green
            ListView2.Items(i).SubItems(3).ForeColor = Color.Red
            ListView2.Items(i).SubItems(4).ForeColor = Color.DarkBlue
        Next

    End Sub

    Private Sub Txt_Total_RCV_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Total_Money.KeyPress, Txt_Total_RCV.KeyPress, Txt_Total_pay.KeyPress
        ' Marking every key press as handled stops typed characters from reaching the three totals
        ' boxes, while the code can still set their text.
        e.Handled = True
    End Sub

    Private Sub Btn_Today_ArrowButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Today.ArrowButtonClick
        ' Date.Now includes the current time, unlike the midnight dates built from a clicked cell.
        ' The value goes to the entry form's date picker unchanged.
        Date_Onclick = Date.Now
        Dim myPoint = New Point(MousePosition.X, MousePosition.Y)
        RadialMenu1.ShowPopup(MousePosition)
    End Sub

    Private Sub AddNewAppointment(ByVal sender As Object, ByVal e As EventArgs)
        ' Blank cells have Tag 0, and cells with a day number have Tag 1 to 31.
        Dim rDay As Integer = CInt(CType(sender, FlowLayoutPanel).Tag)
        If rDay <> 0 Then
            Date_Onclick = New Date(currentDate.Year, currentDate.Month, rDay)
            Dim myPoint = New Point(MousePosition.X, MousePosition.Y)
            RadialMenu1.ShowPopup(myPoint)
        End If
    End Sub

    Private Sub RadialMenu1_MouseLeave(sender As Object, e As DevExpress.XtraBars.Ribbon.RadialMenuMouseLeaveEventArgs) Handles RadialMenu1.MouseLeave
        ' The radial menu closes as soon as the mouse leaves it, so the user must choose without
        ' moving the pointer away.
        RadialMenu1.HidePopup()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1_Rcv.ItemClick
        Cursor.Current = Cursors.WaitCursor
        ' Sets up the shared form instance for a receipt entry on the clicked date. Clear_TextBox
        ' and genarate_Grp_Prd_ID run before the modal ShowDialog, so each entry starts with an
        ' empty form.
        With frm_Save_Money
            .DateTimePicker1.Value = Date_Onclick
            .Txt_Type_M.Text = "บันทึกรายรับ"
            .Txt_Type_M.ForeColor = Color.Green
            .Btn_Save.Text = "บันทึกข้อมูล(รายรับ)"
            .Btn_Save.ForeColor = Color.Green
            .GroupControl1.Text = "บันทึกข้อมูล(รายรับ)"
            .PanelControl5.ForeColor = Color.Green
            .Lbl_Customer_Deler.Text = "รับเงินจาก.."
            .Lbl_Total_Qty.ForeColor = Color.Green
            .Lbl_Total_Price.ForeColor = Color.Green
            .Lbl_EmRCV.Text = "ผู้รับเงิน"
            .Clear_TextBox()
            .genarate_Grp_Prd_ID()
            .ShowDialog()
        End With
    End Sub

    Private Sub BarButtonItem2_Pay_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2_Pay.ItemClick
        Cursor.Current = Cursors.WaitCursor
        ' Same steps as the receipt handler, but with payment captions and red colors.
        With frm_Save_Money
            .DateTimePicker1.Value = Date_Onclick
            .Txt_Type_M.Text = "บันทึกรายจ่าย"
            .Txt_Type_M.ForeColor = Color.Red
            .Btn_Save.Text = "บันทึกข้อมูล(รายจ่าย)"
            .Btn_Save.ForeColor = Color.Red
            .GroupControl1.Text = "บันทึกข้อมูล(รายจ่าย)"
            .PanelControl5.ForeColor = Color.Red
            .Lbl_Customer_Deler.Text = "จ่ายให้.."
            .Lbl_Total_Qty.ForeColor = Color.Red
            .Lbl_Total_Price.ForeColor = Color.Red
            .Lbl_EmRCV.Text = "ผู้จัดทำ"
            .Clear_TextBox()
            .genarate_Grp_Prd_ID()
            .ShowDialog()
        End With
    End Sub

    Private Sub BarButtonItem3_Bil_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3_Bil.ItemClick
        Cursor.Current = Cursors.WaitCursor
        With frm_Save_Money_List
            .DateTimePicker1.Value = Date_Onclick
            ' Both date pickers get the same date, so the list covers the single clicked day. The
            ' search runs before the form is shown through Frm_main.showform.
            .DateTimePicker2.Value = Date_Onclick
            .Search_Data_Datagridview1()
            Frm_main.showform(frm_Save_Money_List)
        End With
    End Sub

    ''' <summary>
    ''' Item states are recalculated each time the menu opens, so the flags loaded at form load
    ''' decide which actions are available.
    ''' </summary>
    Private Sub RadialMenu1_Popup(sender As Object, e As EventArgs) Handles RadialMenu1.Popup

        If Chk_1 = "1" Then
            BarButtonItem1_Rcv.Enabled = True
        Else
            BarButtonItem1_Rcv.Enabled = False
        End If

        If Chk_2 = "1" Then
            BarButtonItem2_Pay.Enabled = True
        Else
            BarButtonItem2_Pay.Enabled = False
        End If

        If Chk_4 = "1" Then
            BarButtonItem3_Bil.Enabled = True
        Else
            BarButtonItem3_Bil.Enabled = False
        End If
    End Sub
End Class
