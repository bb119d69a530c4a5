' Builds a per-shop summary of amounts from tb_Jumnum_Sub and tb_Jumnum for the range in
' DateTimePicker1 and DateTimePicker2, with either one row per day or one row per month. It shows
' the summary both as a ListView table with a totals row and as a chart. Filter_Data puts the
' query into the shared Sql variable, reads the result through cmd_excuteTeDataTable, fills
' ListView1 and then calls Show_Grafth. Show_Grafth builds the same query again and plots the
' checked columns into eight named chart series. Combo changes, activation and the search button
' re-run Filter_Data, while checkbox changes re-run only Show_Grafth.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class frm_GrapInterestSummary
    ''' <summary>
    ''' Guard used by the Activated handler. It is set just before that handler calls Filter_Data
    ''' and cleared only on the last lines of Filter_Data. While a run has not reached its end,
    ''' further activations skip the refresh.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Sets the default range to the current month, as returned by the two month helpers for Today.
    ''' It also sets the default combo choices and one checked series. The combo and checkbox events
    ''' are wired through Handles, so the assignments below can already run Filter_Data or
    ''' Show_Grafth before the form is first shown.
    ''' </summary>
    Private Sub frm_GrapInterestSummary_Load(sender As Object, e As EventArgs) Handles Me.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        'Combo Chart_Type
        ComboBox_Chart_Type.Items.Clear()
        ' These item texts are compared literally in Show_Grafth when it picks the series type, so
        ' renaming an item here means changing that comparison too.
        ComboBox_Chart_Type.Items.Add("Column")
        ComboBox_Chart_Type.Items.Add("Line Spline")
        ' DropDownList blocks typed text, so Text can only be one of the listed items or empty.
        ComboBox_Chart_Type.DropDownStyle = ComboBoxStyle.DropDownList
        ' Setting Text selects the matching item, which raises SelectedIndexChanged, and that
        ' event is handled by Filter_Data.
        ComboBox_Chart_Type.Text = "Column"

        'Combo Report Type
        ComboBox_Report_Type.Items.Clear()
        ' Both Filter_Data and Show_Grafth compare against these two texts to pick the per-day or
        ' the per-month query. Any other text matches neither branch, and Sql is then left as it
        ' was last assigned.
        ComboBox_Report_Type.Items.Add("รายวัน")
        ComboBox_Report_Type.Items.Add("รายเดือน")
        ComboBox_Report_Type.DropDownStyle = ComboBoxStyle.DropDownList
        ' The per-day report is the default. Like the chart-type combo, this assignment selects an
        ' item and so raises the shared SelectedIndexChanged handler.
        ComboBox_Report_Type.Text = "รายวัน"

        ' At least one series starts checked, so Show_Grafth keeps the chart visible on first
        ' display. If this changes the value, CheckedChanged runs Show_Grafth.
        CheckEdit1_PrincipalSummary.Checked = True
    End Sub

    ''' <summary>
    ''' Refreshes the whole report each time the form is activated, unless a refresh started here
    ''' has not yet finished.
    ''' </summary>
    Private Sub frm_GrapInterestSummary_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        ' The flag is set before the call because Filter_Data clears it on completion. Setting it
        ' after the call would leave it True, and every later activation would be skipped.
        LoadErrorShown = True
        Filter_Data()

    End Sub
    ''' <summary>
    ''' Manual refresh that uses the current pickers, combos and shop label.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Filter_Data()

    End Sub
    ''' <summary>
    ''' Builds the query for the chosen mode and fills ListView1 with one numbered row per date or
    ''' month, then adds a grey totals row and redraws the chart. It is Friend, so other code in the
    ''' same assembly can call it as well.
    ''' </summary>
    Friend Sub Filter_Data()

        Cursor.Current = Cursors.WaitCursor

        ' Both bounds come from the same GetdateStart helper and are placed inside quoted literals
        ' of the BETWEEN below. The helper's text must therefore be something the database can
        ' compare with Date_Service.
        Dim Date1 As String = GetdateStart(DateTimePicker1.Value)
        Dim Date2 As String = GetdateStart(DateTimePicker2.Value)
        ' The shop filter comes from the status label on Frm_main. Each single quote is doubled so
        ' the value stays within one SQL string literal, for example A'B becomes A''B.
        Dim Shop_ID As String = Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''")

        Dim dt As DataTable
        ' Per-day mode: every result row is keyed by the pair (Shop_ID, date).
        If ComboBox_Report_Type.Text = "รายวัน" Then

            ' DateUnion lists each distinct (Shop_ID, date) pair, taken from Date_Start of
            ' Level_ID 1 rows and from Date_Service of rows in the listed statuses. UNION removes
            ' duplicates, so each pair yields exactly one result row. Every other CTE is grouped
            ' by the same pair, so each left join adds at most one match and never multiplies
            ' rows, and a missing match becomes 0 through COALESCE. Only dates found in DateUnion
            ' become rows; the other CTEs only fill columns.
            Sql = $"WITH DateUnion AS (  

			SELECT Shop_ID, Date_Start AS Date_Service FROM tb_Jumnum_Sub WHERE Level_ID = 1
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน')
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status = 'ไถ่ถอน'
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status = 'หลุดสัญญา'
        ),
        PrincipalSummary AS ( 
            SELECT 
                Shop_ID,
                Date_Start AS Date_Service, -- ใช้ข้อมูล Date_Start แล้วเปลี่ยนชื่อคอลัมน์เป็น Date_Service
                SUM(Prd_Price) AS PrincipalSummary
            FROM tb_Jumnum_Sub WHERE Level_ID = 1 GROUP BY Shop_ID, Date_Start
        ),
        DefaultSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Prd_Price) AS DefaultSummary
            FROM tb_Jumnum_Sub WHERE Status = 'หลุดสัญญา' GROUP BY Shop_ID, Date_Service
        ),
		--หักดอกเบี้ยล่วงหน้า
		AdvanceInterestSummary AS ( 
            SELECT 
                TBJS.Shop_ID,
                TBJ.Date_Bil AS Date_Service, 
                SUM(TBJ.Bil_type_pay_bath) AS AdvanceInterestSummary
            FROM tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID 
			WHERE TBJ.Bil_type_pay='หักดอก' AND TBJS.Level_ID = 1 
			GROUP BY TBJS.Shop_ID, TBJ.Date_Bil
        ),
        InterestSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Dok_Bath) AS InterestSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        OverduefinesSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Over_day_Bath) AS OverduefinesSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        OtherExpensesSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Orther_bath) AS OtherExpensesSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        RedemptionSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Prd_Price) AS RedemptionSummary
            FROM tb_Jumnum_Sub WHERE Status = 'ไถ่ถอน' GROUP BY Shop_ID, Date_Service
        )

        SELECT 
            COALESCE(P.Shop_ID, I.Shop_ID, R.Shop_ID, Df.Shop_ID, Ov.Shop_ID, Ot.Shop_ID, '') AS Shop_ID,  
            D.Date_Service,
            FORMAT(D.Date_Service, 'dd MMM yy', 'TH') AS Date_ServiceTH,
            COALESCE(P.PrincipalSummary, 0) AS PrincipalSummary, 
	        COALESCE(Df.DefaultSummary, 0) AS DefaultSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) AS AdvanceInterestSummary,
			COALESCE(I.InterestSummary, 0) AS InterestSummary,
	        COALESCE(Ov.OverduefinesSummary, 0) AS OverduefinesSummary,
	        COALESCE(Ot.OtherExpensesSummary, 0) AS OtherExpensesSummary, 
            COALESCE(R.RedemptionSummary, 0) AS RedemptionSummary,
	            -- ผลรวมรับเงิน 5 คอลัมน์
            COALESCE(AI.AdvanceInterestSummary, 0) 
			+ COALESCE(I.InterestSummary, 0) 
            + COALESCE(Ov.OverduefinesSummary, 0) 
            + COALESCE(Ot.OtherExpensesSummary, 0) 
            + COALESCE(R.RedemptionSummary, 0) AS TotalReceiptsSummary
   
        FROM 
            DateUnion D
        LEFT JOIN 
            PrincipalSummary P ON D.Date_Service = P.Date_Service AND D.Shop_ID = P.Shop_ID
        LEFT JOIN 
            DefaultSummary Df ON D.Date_Service = Df.Date_Service AND D.Shop_ID = Df.Shop_ID
        LEFT JOIN 
            AdvanceInterestSummary AI ON D.Date_Service = AI.Date_Service AND D.Shop_ID = AI.Shop_ID
		LEFT JOIN 
            InterestSummary I ON D.Date_Service = I.Date_Service AND D.Shop_ID = I.Shop_ID
        LEFT JOIN 
            OverduefinesSummary Ov ON D.Date_Service = Ov.Date_Service AND D.Shop_ID = Ov.Shop_ID
        LEFT JOIN 
            OtherExpensesSummary Ot ON D.Date_Service = Ot.Date_Service AND D.Shop_ID = Ot.Shop_ID
        LEFT JOIN 
            RedemptionSummary R ON D.Date_Service = R.Date_Service AND D.Shop_ID = R.Shop_ID
        WHERE 
            D.Date_Service BETWEEN '{Date1}' AND '{Date2}' AND D.Shop_ID = '{Shop_ID}' ORDER BY D.Date_Service "

        ElseIf ComboBox_Report_Type.Text = "รายเดือน" Then

            ' A separate helper makes these bounds because the month query compares year-month
            ' text keys, not dates.
            Dim Date3 As String = GetdateStart_Year_month(DateTimePicker1.Value)
            Dim Date4 As String = GetdateStart_Year_month(DateTimePicker2.Value)

            ' Same layout as the per-day query, except that every date is turned into 'yyyy-MM'
            ' text by FORMAT under the EN culture, and grouping and joins use that text. BETWEEN
            ' and ORDER BY then compare strings, so Date3 and Date4 must use the same zero-padded
            ' year-month form, which sorts in calendar order. The display label is rebuilt by
            ' appending '-01', casting to DATE and formatting as a Thai short month with a
            ' two-digit year. This result has no Date_Service column, only that label.
            Sql = $"WITH DateUnion AS (  
            SELECT Shop_ID, 
	         FORMAT(Date_Start, 'yyyy-MM', 'EN') AS YearMonth_Service
            FROM tb_Jumnum_Sub 
            WHERE Level_ID = 1
            UNION
            SELECT Shop_ID, 
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service 
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน')
            UNION
            SELECT Shop_ID, 
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service 
            FROM tb_Jumnum_Sub 
            WHERE Status = 'ไถ่ถอน'
            UNION
            SELECT Shop_ID, 
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service 
            FROM tb_Jumnum_Sub 
            WHERE Status = 'หลุดสัญญา'
        ),

        PrincipalSummary AS ( 
            SELECT 
                Shop_ID,
        FORMAT(Date_Start, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Prd_Price) AS PrincipalSummary
            FROM tb_Jumnum_Sub 
            WHERE Level_ID = 1 
            GROUP BY Shop_ID, FORMAT(Date_Start, 'yyyy-MM', 'EN')
        ),
        DefaultSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Prd_Price) AS DefaultSummary
            FROM tb_Jumnum_Sub 
            WHERE Status = 'หลุดสัญญา' 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),

        AdvanceInterestSummary AS ( 
            SELECT 
                TBJS.Shop_ID,
        FORMAT(TBJ.Date_Bil, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(TBJ.Bil_type_pay_bath) AS AdvanceInterestSummary
            FROM tb_Jumnum TBJ 
            INNER JOIN tb_Jumnum_Sub TBJS 
                ON TBJ.Bil_ID = TBJS.Bil_ID 
            WHERE TBJ.Bil_type_pay = 'หักดอก' AND TBJS.Level_ID = 1 
            GROUP BY TBJS.Shop_ID, FORMAT(TBJ.Date_Bil, 'yyyy-MM', 'EN')
        ),
        InterestSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Dok_Bath) AS InterestSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),
        OverduefinesSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Over_day_Bath) AS OverduefinesSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),
        OtherExpensesSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Orther_bath) AS OtherExpensesSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),
        RedemptionSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Prd_Price) AS RedemptionSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        )


        SELECT 

            COALESCE(P.Shop_ID, AI.Shop_ID, I.Shop_ID, R.Shop_ID, Df.Shop_ID, Ov.Shop_ID, Ot.Shop_ID, '') AS Shop_ID,  
            FORMAT(CAST(D.YearMonth_Service + '-01' AS DATE), 'MMM yy', 'TH') AS Date_ServiceTH,
            COALESCE(P.PrincipalSummary, 0) AS PrincipalSummary, 
            COALESCE(Df.DefaultSummary, 0) AS DefaultSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) AS AdvanceInterestSummary,
            COALESCE(I.InterestSummary, 0) AS InterestSummary,
            COALESCE(Ov.OverduefinesSummary, 0) AS OverduefinesSummary,
            COALESCE(Ot.OtherExpensesSummary, 0) AS OtherExpensesSummary, 
            COALESCE(R.RedemptionSummary, 0) AS RedemptionSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) 
            + COALESCE(I.InterestSummary, 0) 
            + COALESCE(Ov.OverduefinesSummary, 0) 
            + COALESCE(Ot.OtherExpensesSummary, 0) 
            + COALESCE(R.RedemptionSummary, 0) AS TotalReceiptsSummary
        FROM 
            DateUnion D
        LEFT JOIN 
            PrincipalSummary P 
            ON D.YearMonth_Service = P.YearMonth_Service  AND D.Shop_ID = P.Shop_ID
        LEFT JOIN 
            DefaultSummary Df 
            ON D.YearMonth_Service = Df.YearMonth_Service  AND D.Shop_ID = Df.Shop_ID
        LEFT JOIN 
            AdvanceInterestSummary AI 
            ON D.YearMonth_Service = AI.YearMonth_Service  AND D.Shop_ID = AI.Shop_ID
        LEFT JOIN 
            InterestSummary I 
            ON D.YearMonth_Service = I.YearMonth_Service  AND D.Shop_ID = I.Shop_ID
        LEFT JOIN 
            OverduefinesSummary Ov 
            ON D.YearMonth_Service = Ov.YearMonth_Service  AND D.Shop_ID = Ov.Shop_ID
        LEFT JOIN 
            OtherExpensesSummary Ot 
            ON D.YearMonth_Service = Ot.YearMonth_Service  AND D.Shop_ID = Ot.Shop_ID
        LEFT JOIN 
            RedemptionSummary R 
            ON D.YearMonth_Service = R.YearMonth_Service  AND D.Shop_ID = R.Shop_ID
        WHERE 
            D.YearMonth_Service BETWEEN '{Date3}' AND '{Date4}' AND D.Shop_ID = '{Shop_ID}' ORDER BY D.YearMonth_Service "

        End If

        ' Sql was assigned by whichever branch matched, just above this call. Columns of the
        ' returned table are read by their alias names below and in Show_Grafth, so the aliases in
        ' both query copies must keep those names.
        dt = cmd_excuteTeDataTable()

        ' The list is cleared so rows and their running numbers start over on every refresh.
        ListView1.Items.Clear()
        For i = 0 To dt.Rows.Count - 1
            ' Eleven slots (0 to 10) are allocated. Slot 0 holds the running number, slots 1 to 9
            ' hold the label and amounts, and slot 10 is never assigned.
            Dim array(10) As String
            ' Taken from the item count before this row is added, so the first row shows 1, the
            ' second 2, and so on.
            array(0) = (ListView1.Items.Count + 1).ToString
            array(1) = dt.Rows(i)("Date_ServiceTH").ToString()
            ' CDbl followed by the '#,##0.00' format gives grouped two-decimal text; for example,
            ' 12345.6 becomes 12,345.60 with the current culture's separators.
            array(2) = CDbl(dt.Rows(i)("PrincipalSummary")).ToString("#,##0.00")
            array(3) = CDbl(dt.Rows(i)("DefaultSummary")).ToString("#,##0.00")
            array(4) = CDbl(dt.Rows(i)("AdvanceInterestSummary")).ToString("#,##0.00")
            array(5) = CDbl(dt.Rows(i)("InterestSummary")).ToString("#,##0.00")
            array(6) = CDbl(dt.Rows(i)("OverduefinesSummary")).ToString("#,##0.00")
            array(7) = CDbl(dt.Rows(i)("OtherExpensesSummary")).ToString("#,##0.00")
            array(8) = CDbl(dt.Rows(i)("RedemptionSummary")).ToString("#,##0.00")
            ' TotalReceiptsSummary is computed in SQL from five columns and excludes principal and
            ' default amounts. Example: a day with a 5,000 principal row and a redemption row
            ' having Prd_Price 2,000 and Dok_Bath 150 shows 5,000, 0, 0, 150, 0, 0, 2,000 and a
            ' total of 2,150.
            array(9) = CDbl(dt.Rows(i)("TotalReceiptsSummary")).ToString("#,##0.00")

            Dim linerow As New ListViewItem(array)
            ListView1.Items.Add(linerow)
            ' Items(i) is the row just added, since the list was cleared first. Turning this flag
            ' off lets the per-column ForeColor below and the striping BackColor later take
            ' effect. Otherwise every subitem is drawn with the item's own colours.
            ListView1.Items(i).UseItemStyleForSubItems = False

            ' Columns 2 and 3, principal and default, are red. Columns 4 to 9, the receipt amounts
            ' and their total, are blue.
            linerow.SubItems(2).ForeColor = Color.Red
            linerow.SubItems(3).ForeColor = Color.Red
            linerow.SubItems(4).ForeColor = Color.Blue
            linerow.SubItems(5).ForeColor = Color.Blue
            linerow.SubItems(6).ForeColor = Color.Blue
            linerow.SubItems(7).ForeColor = Color.Blue
            linerow.SubItems(8).ForeColor = Color.Blue
            linerow.SubItems(9).ForeColor = Color.Blue

        Next

        ' Striping runs after all data rows exist and before the totals row is added. Rows 0, 2, 4
        ' and so on are white, odd rows are light yellow, and the totals row is left for the grey
        ' below.
        For i = 0 To ListView1.Items.Count - 1
            Dim rowColor As Color = If(i Mod 2 = 0, Color.White, Color.LightYellow)
            ' Subitems are indexed up to the column count, so ListView1 must not have more columns
            ' than the subitems each row carries.
            For A = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(A).BackColor = rowColor
            Next
        Next

        ' Totals are requested from Sum_Column_Currency for ListView1 columns 2 to 9. This happens
        ' before the totals row is appended, so that row cannot feed into its own sums.
        Dim Total_PrincipalSummary = CDbl(Sum_Column_Currency(ListView1, 2))
        Dim Total_Total_DefaultSummary = CDbl(Sum_Column_Currency(ListView1, 3))
        Dim Total_AdvanceInterestSummary = CDbl(Sum_Column_Currency(ListView1, 4))
        Dim Total_InterestSummary = CDbl(Sum_Column_Currency(ListView1, 5))
        Dim Total_OverduefinesSummary = CDbl(Sum_Column_Currency(ListView1, 6))
        Dim Total_OtherExpensesSummary = CDbl(Sum_Column_Currency(ListView1, 7))
        Dim Total_RedemptionSummary = CDbl(Sum_Column_Currency(ListView1, 8))
        Dim Total_TotalReceiptsSummary = CDbl(Sum_Column_Currency(ListView1, 9))

        ' Slot 0 stays empty, so the totals row gets no running number, and slot 1 carries the
        ' label text.
        Dim array6(10) As String
        array6(1) = "ยอดรวม "
        array6(2) = Total_PrincipalSummary.ToString("#,##0.00")
        array6(3) = Total_Total_DefaultSummary.ToString("#,##0.00")
        array6(4) = Total_AdvanceInterestSummary.ToString("#,##0.00")
        array6(5) = Total_InterestSummary.ToString("#,##0.00")
        array6(6) = Total_OverduefinesSummary.ToString("#,##0.00")
        array6(7) = Total_OtherExpensesSummary.ToString("#,##0.00")
        array6(8) = Total_RedemptionSummary.ToString("#,##0.00")
        array6(9) = Total_TotalReceiptsSummary.ToString("#,##0.00")

        Dim linerow6 As New ListViewItem(array6)
        ListView1.Items.Add(linerow6)

        ' Applied after the striping loop, which covered only the data rows.
        For A = 0 To ListView1.Columns.Count - 1
            linerow6.SubItems(A).BackColor = Color.LightGray
        Next

        ' Redraws the chart for the same filter. Show_Grafth builds and runs its own copy of the
        ' query rather than reusing dt.
        Show_Grafth()
        ' Cleared only here, at the end of a completed run, which lets the next activation refresh
        ' again.
        LoadErrorShown = False

        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Plots the checked summary columns into Series1 to Series8 of Chart1, one point per result
    ''' row, with the date or month label as X. It is called at the end of Filter_Data and by each
    ''' checkbox, so toggling a checkbox queries again without touching ListView1 or its totals.
    ''' </summary>
    Private Sub Show_Grafth()

        Cursor.Current = Cursors.WaitCursor

        ' With all eight checkboxes unchecked, the chart is hidden and no query runs. This early
        ' exit happens before the points are cleared, so earlier points stay in the hidden series.
        If CheckEdit1_PrincipalSummary.Checked = False And CheckEdit2_DefaultSummary.Checked = False And CheckEdit3_AdvanceInterestSummary.Checked = False And
                CheckEdit4_InterestSummary.Checked = False And CheckEdit5_OverduefinesSummary.Checked = False And CheckEdit6_OtherExpensesSummary.Checked = False And CheckEdit7_RedemptionSummary.Checked = False And CheckEdit8_TotalReceiptsSummary.Checked = False Then
            Chart1.Visible = False
            Exit Sub
        Else
            Chart1.Visible = True
        End If
        Dim sChartType As DataVisualization.Charting.SeriesChartType

        ' Every series, checked or not, is emptied first, so repeated calls do not append to old
        ' points.
        For Each series As Series In Chart1.Series
            series.Points.Clear()
        Next

        ' The texts match the items added in Load. If neither matches, sChartType keeps its enum
        ' default and that value is applied to every series.
        If ComboBox_Chart_Type.Text = "Column" Then
            sChartType = DataVisualization.Charting.SeriesChartType.Column
        ElseIf ComboBox_Chart_Type.Text = "Line Spline" Then
            sChartType = DataVisualization.Charting.SeriesChartType.Spline
        End If

        ' The same chart type is applied to every series in Chart1.
        For Each series As Series In Chart1.Series
            ' กำหนดประเภทกราฟ
            series.ChartType = sChartType

            ' ถ้าเป็น Spline ให้ตั้งค่าความหนาเส้นและเงา
            If sChartType = DataVisualization.Charting.SeriesChartType.Spline Then
                series.BorderWidth = 3 ' กำหนดความหนาเส้น
                series.ShadowOffset = 1 ' กำหนดเงา

            End If
        Next

        Cursor.Current = Cursors.WaitCursor

        ' Filter values are read again from the controls at call time rather than passed in. If
        ' the pickers are changed without searching and then a checkbox is toggled, the chart
        ' plots the new range while the list still shows the old one.
        Dim Date1 As String = GetdateStart(DateTimePicker1.Value)
        Dim Date2 As String = GetdateStart(DateTimePicker2.Value)
        Dim Shop_ID As String = Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''")

        Dim dt As DataTable
        If ComboBox_Report_Type.Text = "รายวัน" Then

            ' Same per-day query text as in Filter_Data. A change to one copy must be repeated in
            ' the other, or the list and the chart will show different figures.
            Sql = $"WITH DateUnion AS (  

			SELECT Shop_ID, Date_Start AS Date_Service FROM tb_Jumnum_Sub WHERE Level_ID = 1
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน')
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status = 'ไถ่ถอน'
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status = 'หลุดสัญญา'
        ),
        PrincipalSummary AS ( 
            SELECT 
                Shop_ID,
                Date_Start AS Date_Service, -- ใช้ข้อมูล Date_Start แล้วเปลี่ยนชื่อคอลัมน์เป็น Date_Service
                SUM(Prd_Price) AS PrincipalSummary
            FROM tb_Jumnum_Sub WHERE Level_ID = 1 GROUP BY Shop_ID, Date_Start
        ),
        DefaultSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Prd_Price) AS DefaultSummary
            FROM tb_Jumnum_Sub WHERE Status = 'หลุดสัญญา' GROUP BY Shop_ID, Date_Service
        ),
		--หักดอกเบี้ยล่วงหน้า
		AdvanceInterestSummary AS ( 
            SELECT 
                TBJS.Shop_ID,
                TBJ.Date_Bil AS Date_Service, 
                SUM(TBJ.Bil_type_pay_bath) AS AdvanceInterestSummary
            FROM tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID 
			WHERE TBJ.Bil_type_pay='หักดอก' AND TBJS.Level_ID = 1 
			GROUP BY TBJS.Shop_ID, TBJ.Date_Bil
        ),
        InterestSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Dok_Bath) AS InterestSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        OverduefinesSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Over_day_Bath) AS OverduefinesSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        OtherExpensesSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Orther_bath) AS OtherExpensesSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        RedemptionSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Prd_Price) AS RedemptionSummary
            FROM tb_Jumnum_Sub WHERE Status = 'ไถ่ถอน' GROUP BY Shop_ID, Date_Service
        )

        SELECT 
            COALESCE(P.Shop_ID, I.Shop_ID, R.Shop_ID, Df.Shop_ID, Ov.Shop_ID, Ot.Shop_ID, '') AS Shop_ID,  
            D.Date_Service,
            FORMAT(D.Date_Service, 'dd MMM yy', 'TH') AS Date_ServiceTH,
            COALESCE(P.PrincipalSummary, 0) AS PrincipalSummary, 
	        COALESCE(Df.DefaultSummary, 0) AS DefaultSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) AS AdvanceInterestSummary,
			COALESCE(I.InterestSummary, 0) AS InterestSummary,
	        COALESCE(Ov.OverduefinesSummary, 0) AS OverduefinesSummary,
	        COALESCE(Ot.OtherExpensesSummary, 0) AS OtherExpensesSummary, 
            COALESCE(R.RedemptionSummary, 0) AS RedemptionSummary,
	            -- ผลรวมรับเงิน 5 คอลัมน์
            COALESCE(AI.AdvanceInterestSummary, 0) 
			+ COALESCE(I.InterestSummary, 0) 
            + COALESCE(Ov.OverduefinesSummary, 0) 
            + COALESCE(Ot.OtherExpensesSummary, 0) 
            + COALESCE(R.RedemptionSummary, 0) AS TotalReceiptsSummary
   
        FROM 
            DateUnion D
        LEFT JOIN 
            PrincipalSummary P ON D.Date_Service = P.Date_Service AND D.Shop_ID = P.Shop_ID
        LEFT JOIN 
            DefaultSummary Df ON D.Date_Service = Df.Date_Service AND D.Shop_ID = Df.Shop_ID
        LEFT JOIN 
            AdvanceInterestSummary AI ON D.Date_Service = AI.Date_Service AND D.Shop_ID = AI.Shop_ID
		LEFT JOIN 
            InterestSummary I ON D.Date_Service = I.Date_Service AND D.Shop_ID = I.Shop_ID
        LEFT JOIN 
            OverduefinesSummary Ov ON D.Date_Service = Ov.Date_Service AND D.Shop_ID = Ov.Shop_ID
        LEFT JOIN 
            OtherExpensesSummary Ot ON D.Date_Service = Ot.Date_Service AND D.Shop_ID = Ot.Shop_ID
        LEFT JOIN 
            RedemptionSummary R ON D.Date_Service = R.Date_Service AND D.Shop_ID = R.Shop_ID
        WHERE 
            D.Date_Service BETWEEN '{Date1}' AND '{Date2}' AND D.Shop_ID = '{Shop_ID}' ORDER BY D.Date_Service "

        ElseIf ComboBox_Report_Type.Text = "รายเดือน" Then

            ' Same year-month bounds as the monthly branch of Filter_Data, built by the same
            ' helper.
            Dim Date3 As String = GetdateStart_Year_month(DateTimePicker1.Value)
            Dim Date4 As String = GetdateStart_Year_month(DateTimePicker2.Value)

            ' Same per-month query text as in Filter_Data, with 'yyyy-MM' text keys and string
            ' comparison for the range.
            Sql = $"WITH DateUnion AS (  
            SELECT Shop_ID, 
	         FORMAT(Date_Start, 'yyyy-MM', 'EN') AS YearMonth_Service
            FROM tb_Jumnum_Sub 
            WHERE Level_ID = 1
            UNION
            SELECT Shop_ID, 
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service 
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน')
            UNION
            SELECT Shop_ID, 
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service 
            FROM tb_Jumnum_Sub 
            WHERE Status = 'ไถ่ถอน'
            UNION
            SELECT Shop_ID, 
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service 
            FROM tb_Jumnum_Sub 
            WHERE Status = 'หลุดสัญญา'
        ),

        PrincipalSummary AS ( 
            SELECT 
                Shop_ID,
        FORMAT(Date_Start, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Prd_Price) AS PrincipalSummary
            FROM tb_Jumnum_Sub 
            WHERE Level_ID = 1 
            GROUP BY Shop_ID, FORMAT(Date_Start, 'yyyy-MM', 'EN')
        ),
        DefaultSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Prd_Price) AS DefaultSummary
            FROM tb_Jumnum_Sub 
            WHERE Status = 'หลุดสัญญา' 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),

        AdvanceInterestSummary AS ( 
            SELECT 
                TBJS.Shop_ID,
        FORMAT(TBJ.Date_Bil, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(TBJ.Bil_type_pay_bath) AS AdvanceInterestSummary
            FROM tb_Jumnum TBJ 
            INNER JOIN tb_Jumnum_Sub TBJS 
                ON TBJ.Bil_ID = TBJS.Bil_ID 
            WHERE TBJ.Bil_type_pay = 'หักดอก' AND TBJS.Level_ID = 1 
            GROUP BY TBJS.Shop_ID, FORMAT(TBJ.Date_Bil, 'yyyy-MM', 'EN')
        ),
        InterestSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Dok_Bath) AS InterestSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),
        OverduefinesSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Over_day_Bath) AS OverduefinesSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),
        OtherExpensesSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Orther_bath) AS OtherExpensesSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        ),
        RedemptionSummary AS (
            SELECT 
                Shop_ID,
        FORMAT(Date_Service, 'yyyy-MM', 'EN') AS YearMonth_Service, 
                SUM(Prd_Price) AS RedemptionSummary
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ไถ่ถอน') 
            GROUP BY Shop_ID, FORMAT(Date_Service, 'yyyy-MM', 'EN')
        )


        SELECT 

            COALESCE(P.Shop_ID, AI.Shop_ID, I.Shop_ID, R.Shop_ID, Df.Shop_ID, Ov.Shop_ID, Ot.Shop_ID, '') AS Shop_ID,  
            FORMAT(CAST(D.YearMonth_Service + '-01' AS DATE), 'MMM yy', 'TH') AS Date_ServiceTH,
            COALESCE(P.PrincipalSummary, 0) AS PrincipalSummary, 
            COALESCE(Df.DefaultSummary, 0) AS DefaultSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) AS AdvanceInterestSummary,
            COALESCE(I.InterestSummary, 0) AS InterestSummary,
            COALESCE(Ov.OverduefinesSummary, 0) AS OverduefinesSummary,
            COALESCE(Ot.OtherExpensesSummary, 0) AS OtherExpensesSummary, 
            COALESCE(R.RedemptionSummary, 0) AS RedemptionSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) 
            + COALESCE(I.InterestSummary, 0) 
            + COALESCE(Ov.OverduefinesSummary, 0) 
            + COALESCE(Ot.OtherExpensesSummary, 0) 
            + COALESCE(R.RedemptionSummary, 0) AS TotalReceiptsSummary
        FROM 
            DateUnion D
        LEFT JOIN 
            PrincipalSummary P 
            ON D.YearMonth_Service = P.YearMonth_Service  AND D.Shop_ID = P.Shop_ID
        LEFT JOIN 
            DefaultSummary Df 
            ON D.YearMonth_Service = Df.YearMonth_Service  AND D.Shop_ID = Df.Shop_ID
        LEFT JOIN 
            AdvanceInterestSummary AI 
            ON D.YearMonth_Service = AI.YearMonth_Service  AND D.Shop_ID = AI.Shop_ID
        LEFT JOIN 
            InterestSummary I 
            ON D.YearMonth_Service = I.YearMonth_Service  AND D.Shop_ID = I.Shop_ID
        LEFT JOIN 
            OverduefinesSummary Ov 
            ON D.YearMonth_Service = Ov.YearMonth_Service  AND D.Shop_ID = Ov.Shop_ID
        LEFT JOIN 
            OtherExpensesSummary Ot 
            ON D.YearMonth_Service = Ot.YearMonth_Service  AND D.Shop_ID = Ot.Shop_ID
        LEFT JOIN 
            RedemptionSummary R 
            ON D.YearMonth_Service = R.YearMonth_Service  AND D.Shop_ID = R.Shop_ID
        WHERE 
            D.YearMonth_Service BETWEEN '{Date3}' AND '{Date4}' AND D.Shop_ID = '{Shop_ID}' ORDER BY D.YearMonth_Service "

        End If

        ' Runs with the Sql just assigned. Rows arrive in date or month order, and that order
        ' becomes the left-to-right order of the chart points.
        dt = cmd_excuteTeDataTable()

        Dim dr As DataRow

        ' Each row adds one point to every checked series, so all visible series share the same X
        ' labels in the same order.
        For i = 0 To dt.Rows.Count - 1
            dr = dt.Rows(i)

            If CheckEdit1_PrincipalSummary.Checked = True Then
                ' Series are looked up by name, so Chart1 must contain series named Series1
                ' through Series8, or this lookup fails. X is the label text from the query, not a
                ' date value.
                Chart1.Series("Series1").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("PrincipalSummary")))
            Else
                ' Unchecked series were already emptied above, and clearing them again on each row
                ' keeps them empty.
                Chart1.Series("Series1").Points.Clear()
            End If

            If CheckEdit2_DefaultSummary.Checked = True Then
                ' Series2 to Series8 follow the checkbox numbering: default, advance interest,
                ' interest, overdue fines, other expenses, redemption and the receipts total.
                Chart1.Series("Series2").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("DefaultSummary")))
            Else
                Chart1.Series("Series2").Points.Clear()
            End If

            If CheckEdit3_AdvanceInterestSummary.Checked = True Then
                Chart1.Series("Series3").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("AdvanceInterestSummary")))
            Else
                Chart1.Series("Series3").Points.Clear()
            End If

            If CheckEdit4_InterestSummary.Checked = True Then
                Chart1.Series("Series4").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("InterestSummary")))
            Else
                Chart1.Series("Series4").Points.Clear()
            End If

            If CheckEdit5_OverduefinesSummary.Checked = True Then
                Chart1.Series("Series5").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("OverduefinesSummary")))
            Else
                Chart1.Series("Series5").Points.Clear()
            End If

            If CheckEdit6_OtherExpensesSummary.Checked = True Then
                Chart1.Series("Series6").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("OtherExpensesSummary")))
            Else
                Chart1.Series("Series6").Points.Clear()
            End If

            If CheckEdit7_RedemptionSummary.Checked = True Then
                Chart1.Series("Series7").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("RedemptionSummary")))
            Else
                Chart1.Series("Series7").Points.Clear()
            End If

            If CheckEdit8_TotalReceiptsSummary.Checked = True Then
                ' The total series plots TotalReceiptsSummary, which does not include principal or
                ' default amounts.
                Chart1.Series("Series8").Points.AddXY(dr("Date_ServiceTH"), CDbl(dt.Rows(i)("TotalReceiptsSummary")))
            Else
                Chart1.Series("Series8").Points.Clear()
            End If
        Next

        ' Reset on the normal path only; the hidden-chart exit above returns before reaching this
        ' line.
        Cursor.Current = Cursors.Default


    End Sub

    ''' <summary>
    ''' One handler serves both combos. Changing either the chart type or the report type re-runs
    ''' the full query, list fill and chart, not just the chart.
    ''' </summary>
    Private Sub ComboBox_Chart_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Chart_Type.SelectedIndexChanged, ComboBox_Report_Type.SelectedIndexChanged
        Filter_Data()
    End Sub

    ''' <summary>
    ''' Each checkbox handler calls only Show_Grafth, so ListView1 and its totals row stay as they
    ''' were.
    ''' </summary>
    Private Sub CheckEdit1_PrincipalSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_PrincipalSummary.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit2_DefaultSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2_DefaultSummary.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit3_AdvanceInterestSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3_AdvanceInterestSummary.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit4_InterestSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4_InterestSummary.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit5_OverduefinesSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit5_OverduefinesSummary.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit6_OtherExpensesSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit6_OtherExpensesSummary.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit7_RedemptionSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit7_RedemptionSummary.CheckedChanged
        Show_Grafth()
    End Sub

    ''' <summary>
    ''' The total-receipts checkbox takes the same path. Unchecking the last checked box hides the
    ''' chart instead of plotting empty series.
    ''' </summary>
    Private Sub CheckEdit8_TotalReceiptsSummary_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit8_TotalReceiptsSummary.CheckedChanged
        Show_Grafth()
    End Sub
End Class
