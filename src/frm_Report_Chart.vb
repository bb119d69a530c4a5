' Builds a per-user receipts and payments report on three navigation pages: a monthly grid and
' chart, a yearly grid and chart, and a chart grouped by Group_Detail over a day-level date range.
' All three pages read the same two date pickers, book combo, chart-type combo and three series
' check boxes. Every refresh writes its query into the shared Sql variable and then calls
' cmd_excuteTeDataTable, so each query must be assigned just before its execute call. The
' Chk_1/Chk_2 flags, read once on load, decide which check boxes are usable and which money
' columns the grids fill. The monthly and yearly pages each save their last filters in fields, and
' the page buttons restore them.
Imports System.Globalization

Public Class frm_Report_Chart
    ''' <summary>
    ''' Flags from the logged-in user's account row. The code treats "1"/"0" as receipts only,
    ''' "0"/"1" as payments only, and "1"/"1" as both. Any other pair leaves all check boxes enabled
    ''' and unchecked and leaves the grid amount cells empty.
    ''' </summary>
    Dim Chk_1, Chk_2 As String
    ''' <summary>
    ''' Filters last applied on the monthly page, saved at the end of Filter_Mouth and put back by
    ''' SimpleButton1_Click.
    ''' </summary>
    Dim dateF1, dateT1 As Date
    Dim Book1 As String

    ''' <summary>
    ''' Filters last applied on the yearly page, saved at the end of Filter_Year. They stay at
    ''' Date's default until Filter_Year has run once.
    ''' </summary>
    Dim dateF2, dateT2 As Date
    Dim Book2 As String

    ''' <summary>
    ''' Loads the user's flags and book list, then opens the monthly page. The flags must be read
    ''' before any Filter_ call, because those calls branch on them.
    ''' </summary>
    Private Sub frm_Report_Chart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Doubling single quotes keeps a username such as O'Neil from ending the SQL string
        ' literal early.
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim Dt_user As DataTable = cmd_excuteTeDataTable()
        ' Requires a matching account row; Rows(0) throws if the query returns none.
        Chk_1 = Dt_user.Rows(0)("Chk_1").ToString
        Chk_2 = Dt_user.Rows(0)("Chk_2").ToString

        ' For a single-kind user, that kind's series is pre-checked and the other two check boxes
        ' are disabled. With both flags set, every box stays enabled and only receipts start
        ' checked.
        If Chk_1 = "1" And Chk_2 = "0" Then
            CheckEdit1.Checked = True
            CheckEdit2.Enabled = False
            CheckEdit3.Enabled = False
        ElseIf Chk_1 = "0" And Chk_2 = "1" Then
            CheckEdit2.Checked = True
            CheckEdit1.Enabled = False
            CheckEdit3.Enabled = False
        ElseIf Chk_1 = "1" And Chk_2 = "1" Then
            CheckEdit1.Checked = True
        End If

        ' Only books listed for this user in Tb_Permission_Book are offered. DISTINCT collapses
        ' duplicate permission rows into one entry.
        Sql = "SELECT DISTINCT Book_name FROM Tb_Permission_Book Where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' ORDER BY Book_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookName)
        ' Appended after the real book names, this entry is the sentinel that every query and grid
        ' tests for, meaning "no Book_Acc filter".
        Combo_BookName.Items.Add("ทั้งหมด")

        Cursor.Current = Cursors.WaitCursor
        ' Selecting page 1 first lets the refresh below fill the page the user actually sees.
        NavigationFrame1.SelectedPage = NavigationPage1
        Filter_Mouth()
        Chart_Shows1()
    End Sub

    ''' <summary>
    ''' Discarding every key press means Combo_Graf's text can only come from its list. That keeps
    ''' it equal to one of the two strings the Chart_Shows methods compare against.
    ''' </summary>
    Private Sub Combo_Graf_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Graf.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Focus() requests input focus and returns whether it succeeded. The first page that accepts
    ''' focus therefore decides which report is rebuilt. The date-range page has no grid, so it only
    ''' redraws its chart.
    ''' </summary>
    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        If NavigationPage1.Focus = True Then
            Filter_Mouth()
            Chart_Shows1()
        ElseIf NavigationPage2.Focus = True Then
            Filter_Year()
            Chart_Shows2()
        ElseIf NavigationPage3.Focus = True Then
            Chart_Shows3()
        End If

    End Sub

    ''' <summary>
    ''' Uses the same page dispatch as the search button, so picking a book refreshes the visible
    ''' page at once.
    ''' </summary>
    Private Sub Combo_BookName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BookName.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        If NavigationPage1.Focus = True Then
            Filter_Mouth()
            Chart_Shows1()
        ElseIf NavigationPage2.Focus = True Then
            Filter_Year()
            Chart_Shows2()
        ElseIf NavigationPage3.Focus = True Then
            Chart_Shows3()
        End If
    End Sub

    ''' <summary>
    ''' The grid is rebuilt as well, although grid columns depend only on the Chk flags. Only the
    ''' chart reacts to which series boxes are checked.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If NavigationPage1.Focus = True Then
            Filter_Mouth()
            Chart_Shows1()
        ElseIf NavigationPage2.Focus = True Then
            Filter_Year()
            Chart_Shows2()
        ElseIf NavigationPage3.Focus = True Then
            Chart_Shows3()
        End If
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If NavigationPage1.Focus = True Then
            Filter_Mouth()
            Chart_Shows1()
        ElseIf NavigationPage2.Focus = True Then
            Filter_Year()
            Chart_Shows2()
        ElseIf NavigationPage3.Focus = True Then
            Chart_Shows3()
        End If
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If NavigationPage1.Focus = True Then
            Filter_Mouth()
            Chart_Shows1()
        ElseIf NavigationPage2.Focus = True Then
            Filter_Year()
            Chart_Shows2()
        ElseIf NavigationPage3.Focus = True Then
            Chart_Shows3()
        End If
    End Sub

    ''' <summary>
    ''' Switches to the monthly page with year-only pickers. It restores that page's saved filters
    ''' before rebuilding, so filters changed on another page do not carry over.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "yyyy"

        DateTimePicker2.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "yyyy"

        NavigationFrame1.SelectedPage = NavigationPage1

        ' These fields are always set at this point, because Load ran Filter_Mouth before any
        ' button could be clicked.
        DateTimePicker1.Value = dateF1
        DateTimePicker2.Value = dateT1
        Combo_BookName.Text = Book1

        Filter_Mouth()
        Chart_Shows1()
    End Sub

    Private Sub Combo_Graf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Graf.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        If NavigationPage1.Focus = True Then
            Filter_Mouth()
            Chart_Shows1()
        ElseIf NavigationPage2.Focus = True Then
            Filter_Year()
            Chart_Shows2()
        ElseIf NavigationPage3.Focus = True Then
            Chart_Shows3()
        End If
    End Sub

    ''' <summary>
    ''' Fills DataGridView1 with one row per year and month of the user's entries, followed by a
    ''' totals row. Afterwards it saves the filters it used into dateF1/dateT1/Book1.
    ''' </summary>
    Friend Sub Filter_Mouth()
        Cursor.Current = Cursors.WaitCursor

        ' Formatting with en-US forces a Gregorian year. Under th-TH, whose default calendar is
        ' Buddhist, 2024 would format as 2567 and match no rows.
        Dim usCultureInfo As New CultureInfo("en-US")
        Dim DateF As DateTime = Convert.ToDateTime(DateTimePicker1.Value, usCultureInfo)
        Dim StrDateF As String = DateF.ToString("yyyy", usCultureInfo)

        Dim DateT As DateTime = Convert.ToDateTime(DateTimePicker2.Value, usCultureInfo)
        Dim StrDateT As String = DateT.ToString("yyyy", usCultureInfo)


        ' The sentinel branch leaves out Book_Acc from both the filter and the grouping, so every
        ' permitted book is summed together into each month.
        If Combo_BookName.Text = "ทั้งหมด" Then
            ' BETWEEN is inclusive on both ends. Pickers at 2022 and 2024 cover all three years,
            ' and swapped pickers return no rows.
            Sql = String.Format("select year(FT_Date)as year, Month(FT_Date)as Month, " &
                                "format(FT_date,'MMMM','TH')as Month_TH, " &
                                "sum(Total_Money_RCV)as T_Rcv_Month, sum(Total_Money_Pay)as T_Pay_Month,sum(Money_Total_Next)as T_Balach_Month " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                                "AND Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' Group by year(FT_Date), Month(FT_Date), format(FT_date,'MMMM','TH') Order by year, Month ASC")
        Else
            Sql = String.Format("select year(FT_Date)as year, Month(FT_Date)as Month, " &
                               "format(FT_date,'MMMM','TH')as Month_TH,Book_Number,Book_Acc, " &
                               "sum(Total_Money_RCV)as T_Rcv_Month, sum(Total_Money_Pay)as T_Pay_Month,sum(Money_Total_Next)as T_Balach_Month " &
                               "from View_Tb_BookAcc_Tb_Permission_Book Where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                               "AND Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' AND Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "' Group by year(FT_Date), Month(FT_Date), " &
                               "format(FT_date,'MMMM','TH'),Book_Number,Book_Acc Order by year, Month ASC")
        End If


        Dim dt As DataTable = cmd_excuteTeDataTable()

        With DataGridView1
            ' Column layout: 0 running number, 1 year, 2 Thai month name, 3–4 book number and
            ' name, 5 receipts, 6 payments, 7 balance, 8 balance as a percent of receipts.
            .ColumnCount = 9
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            ' Clearing first is required, because the loop addresses rows by index i starting at
            ' zero.
            .Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("Year").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i)("Month_TH").ToString
                ' Shading the first month of each year marks where a new year begins when the
                ' range spans several years.
                If dt.Rows(i)("Month_TH").ToString = "มกราคม" Then
                    .Rows(i).Cells(1).Style.BackColor = Color.Gray
                    .Rows(i).Cells(2).Style.BackColor = Color.Gray
                End If

                If Combo_BookName.Text = "ทั้งหมด" Then
                    .Rows(i).Cells(3).Value = "-"
                    .Rows(i).Cells(4).Value = "-"
                Else
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Book_Number").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Book_Acc").ToString
                End If

                ' Money columns follow the account flags, not the check boxes. A single-kind user
                ' sees the other kind and the balance as fixed zeros.
                If Chk_1 = "1" And Chk_2 = "0" Then
                    .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("T_Rcv_Month")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = "0.00"
                    .Rows(i).Cells(7).Value = "0.00"
                    .Rows(i).Cells(8).Value = "0.00 %"
                ElseIf Chk_1 = "0" And Chk_2 = "1" Then
                    .Rows(i).Cells(5).Value = "0.00"
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("T_Pay_Month")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = "0.00"
                    .Rows(i).Cells(8).Value = "0.00 %"
                ElseIf Chk_1 = "1" And Chk_2 = "1" Then
                    .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("T_Rcv_Month")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("T_Pay_Month")).ToString("#,##0.00")
                    ' Example: receipts 10,000 and payments 7,500 give a balance of 2,500. 2,500 ×
                    ' 100 / 10,000 shows as "25.00 %". With Double arithmetic, zero receipts give
                    ' Infinity or NaN instead of an exception.
                    Dim Bal As Double = CDbl(dt.Rows(i)("T_Rcv_Month")) - CDbl(dt.Rows(i)("T_Pay_Month"))
                    .Rows(i).Cells(7).Value = Bal.ToString("#,##0.00")
                    .Rows(i).Cells(8).Value = (Bal * 100 / CDbl(dt.Rows(i)("T_Rcv_Month"))).ToString("#,##0.00") & " %"
                End If

                .Rows(i).Cells(5).Style.ForeColor = Color.Green
                .Rows(i).Cells(6).Style.ForeColor = Color.Red
                .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                .Rows(i).Cells(8).Style.ForeColor = Color.Blue

                .Rows(i).ReadOnly = True

            Next
        End With

        ' Totals are read back from the formatted grid cells, not from dt. They are taken before
        ' the totals row is added, so that row is not counted in its own sums.
        Dim Sum_T_RCV As Double = Sum_Column_DataGridView(DataGridView1, 5)
        Dim Sum_T_Pay As Double = Sum_Column_DataGridView(DataGridView1, 6)
        Dim Sum_T_Bal As Double = Sum_Column_DataGridView(DataGridView1, 7)
        Dim FM As String = "###,###,##0.00"
        With DataGridView1
            Dim row0 As Integer = .Rows.Count
            ' row0 is taken before the add, so it is the index of the new totals row, one past the
            ' last data row.
            .Rows.Add(1)
            .Rows(row0).Height = 25

            .Rows(row0).Cells(4).Value = "ยอดรวม"
            .Rows(row0).Cells(5).Value = Format(Sum_T_RCV, FM)
            .Rows(row0).Cells(6).Value = Format(Sum_T_Pay, FM)
            .Rows(row0).Cells(7).Value = Format(Sum_T_Bal, FM)
            ' Uses the same formula as the per-row percent, applied to the column totals, not an
            ' average of the row percents.
            .Rows(row0).Cells(8).Value = (Sum_T_Bal * 100 / Sum_T_RCV).ToString("#,##0.00") & " %"

            .Rows(row0).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(row0).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(row0).Cells(7).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(row0).Cells(8).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)

            .Rows(row0).Cells(5).Style.ForeColor = Color.Green
            .Rows(row0).Cells(6).Style.ForeColor = Color.Red
            .Rows(row0).Cells(7).Style.ForeColor = Color.Blue
            .Rows(row0).Cells(8).Style.ForeColor = Color.Blue
        End With
        ' Saved after the grid is built, so only filters that actually produced a grid are
        ' restored later.
        dateF1 = DateTimePicker1.Value
        dateT1 = DateTimePicker2.Value
        Book1 = Combo_BookName.Text
    End Sub

    ''' <summary>
    ''' Redraws Chart1 with one point per month. Series1, Series2 and Series3 carry receipts,
    ''' payments and balance, each only when its check box is ticked.
    ''' </summary>
    Private Sub Chart_Shows1()
        Cursor.Current = Cursors.WaitCursor
        ' With no series ticked the chart and its panel are hidden, but the query below still runs
        ' and the series are still cleared.
        If CheckEdit1.Checked = False And CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            PanelControl1.Visible = False
            Chart1.Visible = False
        Else
            Chart1.Visible = True
            PanelControl1.Visible = True
        End If

        Dim usCultureInfo As New CultureInfo("en-US")
        Dim DateF As DateTime = Convert.ToDateTime(DateTimePicker1.Value, usCultureInfo)
        Dim StrDateF As String = DateF.ToString("yyyy", usCultureInfo)

        Dim DateT As DateTime = Convert.ToDateTime(DateTimePicker2.Value, usCultureInfo)
        Dim StrDateT As String = DateT.ToString("yyyy", usCultureInfo)

        ' Points are cleared on every call; without this, each refresh would append a duplicate
        ' set of months.
        Chart1.Series("Series1").Points.Clear()
        Chart1.Series("Series2").Points.Clear()
        Chart1.Series("Series3").Points.Clear()

        ' Any text other than these two leaves the series types as they were last set.
        If Combo_Graf.Text = "กราฟเส้น" Then
            Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart1.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart1.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
        ElseIf Combo_Graf.Text = "กราฟแท่ง" Then
            Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart1.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart1.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column
        End If

        If Combo_BookName.Text = "ทั้งหมด" Then
            ' The 'MM' with 'EN' month is zero-padded text. Ordering by it gives calendar order,
            ' e.g. '02' before '10', where unpadded '2' would sort after '10'. The Thai 'MMM yy'
            ' label is grouped on too, so it can serve as the X value.
            Sql = String.Format("select Year(FT_Date)as FromYear,format(FT_Date,'MM','EN')as Mouth_Number,format(FT_Date,'MMM yy','TH')as Mouth_TH," &
                                "SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M,SUM(Money_Total_Next)as TotalMoney " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' " &
                                "AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                                "Group By year(FT_Date),format(FT_Date,'MM','EN'),format(FT_Date,'MMM yy','TH') Order By FromYear,Mouth_Number ASC")
        Else
            Sql = String.Format("select Year(FT_Date)as FromYear,format(FT_Date,'MM','EN')as Mouth_Number,format(FT_Date,'MMM yy','TH')as Mouth_TH," &
                                "SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M,SUM(Money_Total_Next)as TotalMoney " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' " &
                                "AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "' " &
                                "Group By year(FT_Date),format(FT_Date,'MM','EN'),format(FT_Date,'MMM yy','TH') Order By FromYear,Mouth_Number ASC")
        End If


        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Each ticked series gets one point per result row, in the query's year-then-month order,
        ' labelled with the Thai short month and year.
        For i As Integer = 0 To dt.Rows.Count - 1
            If CheckEdit1.Checked = True Then
                Chart1.Series("Series1").Points.AddXY(dt.Rows(i)("Mouth_TH"), CDbl(dt.Rows(i)("TotalRCV_M")))
            End If
            If CheckEdit2.Checked = True Then
                Chart1.Series("Series2").Points.AddXY(dt.Rows(i)("Mouth_TH"), CDbl(dt.Rows(i)("TotalPay_M")))
            End If
            If CheckEdit3.Checked = True Then
                Chart1.Series("Series3").Points.AddXY(dt.Rows(i)("Mouth_TH"), CDbl(dt.Rows(i)("TotalMoney")))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Switches to the yearly page with year-only pickers and restores the saved yearly filters
    ''' before rebuilding.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "yyyy"

        DateTimePicker2.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "yyyy"

        NavigationFrame1.SelectedPage = NavigationPage2
        ' Until Filter_Year has run, dateF2/dateT2 hold Date's default, which is below
        ' DateTimePicker's minimum, so the assignment throws. The empty catch keeps the current
        ' picker values, and Book2 is then skipped.
        Try
            DateTimePicker1.Value = dateF2
            DateTimePicker2.Value = dateT2
            Combo_BookName.Text = Book2

        Catch ex As Exception

        End Try

        Filter_Year()
        Chart_Shows2()

    End Sub

    ''' <summary>
    ''' Same steps as Filter_Mouth, but grouped by year only, into DataGridView2 with eight columns.
    ''' Afterwards it saves its filters into dateF2/dateT2/Book2.
    ''' </summary>
    Friend Sub Filter_Year()
        Cursor.Current = Cursors.WaitCursor

        Dim usCultureInfo As New CultureInfo("en-US")
        Dim DateF As DateTime = Convert.ToDateTime(DateTimePicker1.Value, usCultureInfo)
        Dim StrDateF As String = DateF.ToString("yyyy", usCultureInfo)

        Dim DateT As DateTime = Convert.ToDateTime(DateTimePicker2.Value, usCultureInfo)
        Dim StrDateT As String = DateT.ToString("yyyy", usCultureInfo)

        If Combo_BookName.Text = "ทั้งหมด" Then
            Sql = String.Format("select year(FT_Date)as year, " &
                                "sum(Total_Money_RCV)as T_Rcv_Month, sum(Total_Money_Pay)as T_Pay_Month,sum(Money_Total_Next)as T_Balach_Month " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                                "AND Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' Group by year(FT_Date) Order by year ASC")
        Else
            Sql = String.Format("select year(FT_Date)as year,Book_Number,Book_Acc, " &
                               "sum(Total_Money_RCV)as T_Rcv_Month, sum(Total_Money_Pay)as T_Pay_Month,sum(Money_Total_Next)as T_Balach_Month " &
                               "from View_Tb_BookAcc_Tb_Permission_Book Where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                               "AND Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' AND Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "' " &
                               "Group by year(FT_Date),Book_Number,Book_Acc Order by year ASC")
        End If

        Dim dt As DataTable = cmd_excuteTeDataTable()

        With DataGridView2
            ' Column layout: 0 running number, 1 year, 2–3 book number and name, 4 receipts, 5
            ' payments, 6 balance, 7 percent.
            .ColumnCount = 8
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("Year").ToString

                ' In the all-books case column 3 is left blank, not "-". The totals row later
                ' writes its label into column 3.
                If Combo_BookName.Text = "ทั้งหมด" Then
                    .Rows(i).Cells(2).Value = "-"
                    .Rows(i).Cells(3).Value = ""
                Else
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Book_Number").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Book_Acc").ToString
                End If

                ' Same flag rules as the monthly grid, shifted one column left because there is no
                ' month column.
                If Chk_1 = "1" And Chk_2 = "0" Then
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("T_Rcv_Month")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = "0.00"
                    .Rows(i).Cells(6).Value = "0.00"
                    .Rows(i).Cells(7).Value = "0.00 %"
                ElseIf Chk_1 = "0" And Chk_2 = "1" Then
                    .Rows(i).Cells(4).Value = "0.00"
                    .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("T_Pay_Month")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = "0.00"
                    .Rows(i).Cells(7).Value = "0.00 %"
                ElseIf Chk_1 = "1" And Chk_2 = "1" Then
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("T_Rcv_Month")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("T_Pay_Month")).ToString("#,##0.00")
                    Dim Bal As Double = CDbl(dt.Rows(i)("T_Rcv_Month")) - CDbl(dt.Rows(i)("T_Pay_Month"))
                    .Rows(i).Cells(6).Value = Bal.ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = (Bal * 100 / CDbl(dt.Rows(i)("T_Rcv_Month"))).ToString("#,##0.00") & " %"
                End If

                .Rows(i).Cells(4).Style.ForeColor = Color.Green
                .Rows(i).Cells(5).Style.ForeColor = Color.Red
                .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                .Rows(i).Cells(7).Style.ForeColor = Color.Blue

                .Rows(i).ReadOnly = True

            Next
        End With

        ' Summed from the formatted cells before the totals row is added, as on the monthly page.
        Dim Sum_T_RCV As Double = Sum_Column_DataGridView(DataGridView2, 4)
        Dim Sum_T_Pay As Double = Sum_Column_DataGridView(DataGridView2, 5)
        Dim Sum_T_Bal As Double = Sum_Column_DataGridView(DataGridView2, 6)
        Dim FM As String = "###,###,##0.00"
        With DataGridView2
            Dim row0 As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(row0).Height = 25
            .Rows(row0).Cells(3).Value = "ยอดรวม"
            .Rows(row0).Cells(4).Value = Format(Sum_T_RCV, FM)
            .Rows(row0).Cells(5).Value = Format(Sum_T_Pay, FM)
            .Rows(row0).Cells(6).Value = Format(Sum_T_Bal, FM)
            .Rows(row0).Cells(7).Value = (Sum_T_Bal * 100 / Sum_T_RCV).ToString("#,##0.00") & " %"

            .Rows(row0).Cells(4).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(row0).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(row0).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(row0).Cells(7).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)

            .Rows(row0).Cells(4).Style.ForeColor = Color.Green
            .Rows(row0).Cells(5).Style.ForeColor = Color.Red
            .Rows(row0).Cells(6).Style.ForeColor = Color.Blue
            .Rows(row0).Cells(7).Style.ForeColor = Color.Blue

        End With
        ' These values are what SimpleButton2_Click tries to restore the next time it is pressed.
        dateF2 = DateTimePicker1.Value
        dateT2 = DateTimePicker2.Value
        Book2 = Combo_BookName.Text
    End Sub

    ''' <summary>
    ''' Redraws Chart2 with one point per year, using the same series mapping and visibility rule as
    ''' Chart_Shows1.
    ''' </summary>
    Private Sub Chart_Shows2()
        Cursor.Current = Cursors.WaitCursor
        If CheckEdit1.Checked = False And CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            PanelControl2.Visible = False
            Chart2.Visible = False
        Else
            Chart2.Visible = True
            PanelControl2.Visible = True
        End If

        Dim usCultureInfo As New CultureInfo("en-US")
        Dim DateF As DateTime = Convert.ToDateTime(DateTimePicker1.Value, usCultureInfo)
        Dim StrDateF As String = DateF.ToString("yyyy", usCultureInfo)

        Dim DateT As DateTime = Convert.ToDateTime(DateTimePicker2.Value, usCultureInfo)
        Dim StrDateT As String = DateT.ToString("yyyy", usCultureInfo)

        Chart2.Series("Series1").Points.Clear()
        Chart2.Series("Series2").Points.Clear()
        Chart2.Series("Series3").Points.Clear()

        If Combo_Graf.Text = "กราฟเส้น" Then
            Chart2.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart2.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart2.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
        ElseIf Combo_Graf.Text = "กราฟแท่ง" Then
            Chart2.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart2.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart2.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column
        End If

        If Combo_BookName.Text = "ทั้งหมด" Then
            Sql = String.Format("select Year(FT_Date)as FromYear," &
                                "SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M,SUM(Money_Total_Next)as TotalMoney " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' " &
                                "AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                                "Group By year(FT_Date) Order By FromYear ASC")
        Else
            ' Grouping by Book_Number and Book_Acc as well could give one row per book number
            ' within a year. Each such row becomes its own point sharing that year's X value.
            Sql = String.Format("select Year(FT_Date)as FromYear,Book_Number,Book_Acc," &
                                "SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M,SUM(Money_Total_Next)as TotalMoney " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where Year(FT_Date) Between '" & StrDateF & "' AND '" & StrDateT & "' " &
                                "AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "' " &
                                "Group By year(FT_Date),Book_Number,Book_Acc Order By FromYear ASC")
        End If


        Dim dt As DataTable = cmd_excuteTeDataTable()
        For i As Integer = 0 To dt.Rows.Count - 1
            If CheckEdit1.Checked = True Then
                ' The X value is the numeric year from the query, so the axis shows years such as
                ' 2023 and 2024, not month labels.
                Chart2.Series("Series1").Points.AddXY(dt.Rows(i)("FromYear"), CDbl(dt.Rows(i)("TotalRCV_M")))
            End If
            If CheckEdit2.Checked = True Then
                Chart2.Series("Series2").Points.AddXY(dt.Rows(i)("FromYear"), CDbl(dt.Rows(i)("TotalPay_M")))
            End If
            If CheckEdit3.Checked = True Then
                Chart2.Series("Series3").Points.AddXY(dt.Rows(i)("FromYear"), CDbl(dt.Rows(i)("TotalMoney")))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Switches the pickers to day precision for the date-range page. Unlike the other two pages,
    ''' it keeps whatever dates the pickers currently hold.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "dd MMM yyyy"

        DateTimePicker2.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "dd MMM yyyy"


        NavigationFrame1.SelectedPage = NavigationPage3

        Chart_Shows3()

    End Sub

    ''' <summary>
    ''' Redraws Chart3 with one point per Group_Detail value, summing receipts, payments and balance
    ''' between the two picked dates.
    ''' </summary>
    Private Sub Chart_Shows3()
        Cursor.Current = Cursors.WaitCursor

        Dim usCultureInfo As New CultureInfo("en-US")
        Dim DateF As DateTime = Convert.ToDateTime(DateTimePicker1.Value, usCultureInfo)
        ' The yyyy-MM-dd text with en-US gives a Gregorian ISO-style date for the FT_Date
        ' comparison. As with the year filters, a Buddhist-calendar year would fall outside the
        ' data.
        Dim StrDateF As String = DateF.ToString("yyyy-MM-dd", usCultureInfo)

        Dim DateT As DateTime = Convert.ToDateTime(DateTimePicker2.Value, usCultureInfo)
        Dim StrDateT As String = DateT.ToString("yyyy-MM-dd", usCultureInfo)

        If CheckEdit1.Checked = False And CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            PanelControl2.Visible = False
            Chart3.Visible = False
        Else
            Chart3.Visible = True
            PanelControl2.Visible = True
        End If

        Chart3.Series("Series1").Points.Clear()
        Chart3.Series("Series2").Points.Clear()
        Chart3.Series("Series3").Points.Clear()

        If Combo_Graf.Text = "กราฟเส้น" Then
            Chart3.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart3.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart3.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
        ElseIf Combo_Graf.Text = "กราฟแท่ง" Then
            Chart3.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart3.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart3.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column
        End If

        If Combo_BookName.Text = "ทั้งหมด" Then
            ' BETWEEN includes both end dates. Results are ordered alphabetically by Group_Detail,
            ' so the X axis lists categories in that order.
            Sql = String.Format("select Group_Detail,SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M,SUM(Money_Total_Next)as TotalMoney " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where FT_Date Between '" & StrDateF & "' AND '" & StrDateT & "' " &
                                "AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Group By Group_Detail Order By Group_Detail ASC")
        Else
            Sql = String.Format("select Group_Detail,SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M,SUM(Money_Total_Next)as TotalMoney " &
                                "from View_Tb_BookAcc_Tb_Permission_Book Where FT_Date Between '" & StrDateF & "' AND '" & StrDateT & "' " &
                                "AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "' " &
                                "Group By Group_Detail Order By Group_Detail ASC")
        End If

        Dim dt As DataTable = cmd_excuteTeDataTable()
        For i As Integer = 0 To dt.Rows.Count - 1
            If CheckEdit1.Checked = True Then
                ' Each category's label becomes the X value. A category shows up in a series only
                ' when that series' box is ticked.
                Chart3.Series("Series1").Points.AddXY(dt.Rows(i)("Group_Detail"), CDbl(dt.Rows(i)("TotalRCV_M")))
            End If
            If CheckEdit2.Checked = True Then
                Chart3.Series("Series2").Points.AddXY(dt.Rows(i)("Group_Detail"), CDbl(dt.Rows(i)("TotalPay_M")))
            End If
            If CheckEdit3.Checked = True Then
                Chart3.Series("Series3").Points.AddXY(dt.Rows(i)("Group_Detail"), CDbl(dt.Rows(i)("TotalMoney")))
            End If
        Next
    End Sub

End Class
