''' <summary>
''' Builds a profit report over a date range, grouped by day, month or year, with a totals row and
''' an optional chart for the month and year views. Every filter change runs Searcth_Listview. It
''' fills ListView1 from a period summary query, fills the total text boxes from a separate totals
''' query, appends a total row built from those boxes and then colours the rows. Show_Grafth runs
''' the same period query again to plot one series per ticked check box. BuildReportFilter gives all
''' three queries the same WHERE clause. The isLoadingReportFilters flag holds every query back
''' until Load has set the defaults.
''' </summary>
Public Class Balanch_Cost_Price_D_M_Y
    ''' <summary>
    ''' Stays True while Load sets the pickers and radio button, so the ValueChanged and
    ''' CheckedChanged events those assignments raise do not each run a query. Searcth_Listview and
    ''' Show_Grafth both exit early while it is set.
    ''' </summary>
    Private isLoadingReportFilters As Boolean = True
    Private Sub Balanch_Cost_Price_Day_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the month one year back to the last day of
        ' the current month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        ' Checking Day raises RadioButton1_Day_CheckedChanged, which hides the chart and unticks
        ' the chart boxes. Its Searcth_Listview call and the Show_Grafth calls from the check
        ' boxes all return at once because the flag is still True.
        RadioButton1_Day.Checked = True
        isLoadingReportFilters = False
        ' With the flag cleared, this is the one query run on load.
        Searcth_Listview()

    End Sub


    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Searcth_Listview()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        Searcth_Listview()
    End Sub

    Private Sub Txt_Status_Bil_SelectedIndexChanged(sender As Object, e As EventArgs)
        Searcth_Listview()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when Day is unchecked. The Else branch uses this to re-enable the
    ''' chart options whenever Month or Year is chosen. Unticking the boxes here raises their
    ''' events, and Show_Grafth then hides the chart because no box is ticked.
    ''' </summary>
    Private Sub RadioButton1_Day_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1_Day.CheckedChanged
        If RadioButton1_Day.Checked Then
            Chart1.Visible = False
            GroupControl2_Graf.Enabled = False
            CheckEdit1_Cost.Checked = False
            CheckEdit2_Discount.Checked = False
            CheckEdit3_Sale.Checked = False
            CheckEdit4_Balanch.Checked = False
            Searcth_Listview()
        Else
            GroupControl2_Graf.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only acts when the button becomes checked, because the event also fires on the button being
    ''' unchecked.
    ''' </summary>
    Private Sub RadioButton2_Mouth_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2_Mouth.CheckedChanged
        If RadioButton2_Mouth.Checked Then
            Searcth_Listview()
            Show_Grafth()
        End If
    End Sub

    Private Sub RadioButton3_Year_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3_Year.CheckedChanged
        If RadioButton3_Year.Checked Then
            Searcth_Listview()
            Show_Grafth()
        End If
    End Sub
    ''' <summary>
    ''' The order of steps matters. The period query clears and refills the list. The totals query
    ''' must fill the text boxes before AddTotalRowToListView copies them. The total row must exist
    ''' before For_Color_Listview, which skips it by its Tag. FormatTotalRow comes last so it can
    ''' override the alternating background on that row. Any exception is shown in a message box,
    ''' and Finally restores the cursor.
    ''' </summary>
    Friend Sub Searcth_Listview()
        If isLoadingReportFilters Then Exit Sub


        Cursor.Current = Cursors.WaitCursor
        Try
            If RadioButton1_Day.Checked Then
                GroupControl3.Text = "ผลกำไรตามวันที่ใบเสร็จ - รายวัน"
                Search_Balanch_Day()
            ElseIf RadioButton2_Mouth.Checked Then
                GroupControl3.Text = "ผลกำไรตามวันที่ใบเสร็จ - รายเดือน"
                Search_Balanch_Mouth()
                Show_Grafth()
            ElseIf RadioButton3_Year.Checked Then
                GroupControl3.Text = "ผลกำไรตามวันที่ใบเสร็จ - รายปี"
                Search_Balanch_Year()
                Show_Grafth()
            End If


            Search_Total_Price_Balanch()
            AddTotalRowToListView()
            For_Color_Listview()
            FormatTotalRow()
        Catch ex As Exception
            M_cd.msg_confirm(ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Colours rows in pairs, white then light yellow, stepping by 2 up to Count - 2. With 3 data
    ''' rows plus the total (4 items), a = 0 and 2 paint items 0 to 3, and FormatTotalRow later
    ''' repaints item 3 grey. With 2 data rows plus the total (3 items), only a = 0 runs and the
    ''' total row is left unpainted.
    ''' </summary>
    Private Sub For_Color_Listview()

        For a As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(a).SubItems(0).BackColor = Color.White
            ListView1.Items(a).SubItems(1).BackColor = Color.White
            ListView1.Items(a).SubItems(2).BackColor = Color.White
            ListView1.Items(a).SubItems(3).BackColor = Color.White
            ListView1.Items(a).SubItems(4).BackColor = Color.White
            ListView1.Items(a).SubItems(5).BackColor = Color.White
            ListView1.Items(a).SubItems(6).BackColor = Color.White
            ListView1.Items(a).SubItems(7).BackColor = Color.White
            ListView1.Items(a).SubItems(8).BackColor = Color.White
            ListView1.Items(a).SubItems(9).BackColor = Color.White
            ListView1.Items(a + 1).SubItems(0).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(4).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(5).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(6).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(7).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(8).BackColor = Color.LightYellow
            ListView1.Items(a + 1).SubItems(9).BackColor = Color.LightYellow
        Next

        ' Setting UseItemStyleForSubItems to False lets the per-cell colours show. Cost and
        ' discount are red, price columns dark blue, and profit and percent dark green. The TOTAL
        ' row is skipped here and styled in FormatTotalRow.
        For a As Integer = 0 To ListView1.Items.Count - 1
            If Convert.ToString(ListView1.Items(a).Tag) = "TOTAL" Then Continue For

            ListView1.Items(a).UseItemStyleForSubItems = False
            ListView1.Items(a).SubItems(2).ForeColor = Color.Red
            ListView1.Items(a).SubItems(3).ForeColor = Color.DarkBlue
            ListView1.Items(a).SubItems(4).ForeColor = Color.Red
            ListView1.Items(a).SubItems(5).ForeColor = Color.DarkBlue
            ListView1.Items(a).SubItems(8).ForeColor = Color.DarkGreen
            ListView1.Items(a).SubItems(9).ForeColor = Color.DarkGreen
        Next
    End Sub
    ''' <summary>
    ''' Builds the row from the text box strings, not from the query, so it only shows correct
    ''' values after Search_Total_Price_Balanch has run. The percent box carries a " %" suffix that
    ''' the data rows do not have.
    ''' </summary>
    Private Sub AddTotalRowToListView()
        Dim rowTotal As New System.Windows.Forms.ListViewItem(New String() {"", "ยอดรวม", Txt_Total_Cost.Text, Txt_Total_Price.Text, Txt_Total_Discount.Text, Txt_Total_Price_next.Text, Txt_Total_Vat.Text, Txt_Total_Price_Next_vat.Text, Txt_Total_Balanch.Text, Txt_Total_Balanch_Persen.Text})
        rowTotal.Tag = "TOTAL"
        ListView1.Items.Add(rowTotal)
    End Sub

    ''' <summary>
    ''' Only the last item is checked for the TOTAL tag. An empty list exits before indexing Count -
    ''' 1.
    ''' </summary>
    Private Sub FormatTotalRow()
        If ListView1.Items.Count = 0 Then Exit Sub

        Dim lastItem As System.Windows.Forms.ListViewItem = ListView1.Items(ListView1.Items.Count - 1)
        If Convert.ToString(lastItem.Tag) = "TOTAL" Then
            lastItem.UseItemStyleForSubItems = False
            ' Grey background for every cell replaces whatever alternating colour
            ' For_Color_Listview gave this row. The foreground colours below repeat the data-row
            ' scheme.
            lastItem.Font = New System.Drawing.Font(ListView1.Font, Drawing.FontStyle.Bold)

            For Each subIT As System.Windows.Forms.ListViewItem.ListViewSubItem In lastItem.SubItems
                subIT.BackColor = Color.LightGray
                subIT.ForeColor = Color.Black
            Next

            lastItem.SubItems(1).ForeColor = Color.Navy
            lastItem.SubItems(1).BackColor = Color.LightSteelBlue
            lastItem.SubItems(2).ForeColor = Color.Red
            lastItem.SubItems(3).ForeColor = Color.DarkBlue
            lastItem.SubItems(4).ForeColor = Color.Red
            lastItem.SubItems(5).ForeColor = Color.DarkBlue
            lastItem.SubItems(8).ForeColor = Color.DarkGreen
            lastItem.SubItems(9).ForeColor = Color.DarkGreen
        End If
    End Sub


    Private Sub Search_Balanch_Day()
        ' The three search methods differ only in the period key passed to BuildPeriodSummary. All
        ' of them expect the same columns, which FillPeriodRows reads.
        M_cd.Sql = ServiceReportQuery.BuildPeriodSummary(BuildReportFilter(), "Day")
        FillPeriodRows(M_cd.cmd_excuteTeDataTable())
    End Sub

    Private Sub Search_Balanch_Mouth()
        M_cd.Sql = ServiceReportQuery.BuildPeriodSummary(BuildReportFilter(), "Month")
        FillPeriodRows(M_cd.cmd_excuteTeDataTable())
    End Sub

    Private Sub Search_Balanch_Year()
        M_cd.Sql = ServiceReportQuery.BuildPeriodSummary(BuildReportFilter(), "Year")
        FillPeriodRows(M_cd.cmd_excuteTeDataTable())
    End Sub

    ''' <summary>
    ''' Clears the list and adds one row per result row. Column 0 is Items.Count + 1 at the time of
    ''' adding, giving 1, 2, 3 because the list starts empty. A DBNull in any numeric column makes
    ''' CDbl throw, and the error reaches Searcth_Listview's message box.
    ''' </summary>
    Private Sub FillPeriodRows(ByVal dat As DataTable)
        Dim totalProfit As Double
        Dim profitPercent As Double

        ListView1.Items.Clear()
        For a As Integer = 0 To dat.Rows.Count - 1
            Dim rowText(10) As String
            rowText(0) = CStr(ListView1.Items.Count + 1)
            rowText(1) = dat.Rows(a)("Bil_D_M_Y").ToString()
            rowText(2) = CDbl(dat.Rows(a)("Total_Cost")).ToString("#,##0.00")
            rowText(3) = CDbl(dat.Rows(a)("Total_Price")).ToString("#,##0.00")
            rowText(4) = CDbl(dat.Rows(a)("Total_Discount")).ToString("#,##0.00")
            rowText(5) = CDbl(dat.Rows(a)("Total_Price_Next")).ToString("#,##0.00")
            rowText(6) = CDbl(dat.Rows(a)("Total_Vat")).ToString("#,##0.00")
            rowText(7) = CDbl(dat.Rows(a)("Total_Price_Vat_Next")).ToString("#,##0.00")

            ' Profit is worked out here as Total_Price_Next minus Total_Cost. For example,
            ' 1,200.00 and 900.00 give 300.00. The totals row instead reads its profit from the
            ' query's Balanch column.
            totalProfit = CDbl(dat.Rows(a)("Total_Price_Next")) - CDbl(dat.Rows(a)("Total_Cost"))
            rowText(8) = totalProfit.ToString("#,##0.00")

            profitPercent = ServiceReportQuery.ProfitPercent(totalProfit, CDbl(dat.Rows(a)("Total_Price_Next")))
            rowText(9) = profitPercent.ToString("#,##0.00")

            Dim itemList As New System.Windows.Forms.ListViewItem(rowText)
            ListView1.Items.Add(itemList)
        Next
    End Sub


    Private Sub Search_Total_Price_Balanch()
        Try
            ' Reset first so the boxes show zeros, not the previous range, when the query fails or
            ' returns no row. The exception is reported, and the total row then shows zeros.
            Txt_Total_Cost.Text = "0.00"
            Txt_Total_Price.Text = "0.00"
            Txt_Total_Discount.Text = "0.00"
            Txt_Total_Price_next.Text = "0.00"
            Txt_Total_Vat.Text = "0.00"
            Txt_Total_Price_Next_vat.Text = "0.00"
            Txt_Total_Balanch.Text = "0.00"
            Txt_Total_Balanch_Persen.Text = "0.00"

            ' Uses the same filter as the period rows, so the totals cover the same range and
            ' shop.
            M_cd.Sql = ServiceReportQuery.BuildTotals(BuildReportFilter())
            Dim s1 As DataTable = M_cd.cmd_excuteTeDataTable()

            ' Reads only the first row.
            Txt_Total_Cost.Text = CDbl(s1.Rows(0)("Total_Cost")).ToString("#,##0.00")
            Txt_Total_Price.Text = CDbl(s1.Rows(0)("Total_Price")).ToString("#,##0.00")
            Txt_Total_Discount.Text = CDbl(s1.Rows(0)("Total_Discount")).ToString("#,##0.00")
            Txt_Total_Price_next.Text = CDbl(s1.Rows(0)("Total_Price_Next")).ToString("#,##0.00")
            Txt_Total_Vat.Text = CDbl(s1.Rows(0)("Total_Vat")).ToString("#,##0.00")
            Txt_Total_Price_Next_vat.Text = CDbl(s1.Rows(0)("Total_Price_Vat_Next")).ToString("#,##0.00")
            Txt_Total_Balanch.Text = CDbl(s1.Rows(0)("Balanch")).ToString("#,##0.00")
            ' Only this box gets the " %" suffix, and it carries into the total row's last cell.
            Txt_Total_Balanch_Persen.Text = CDbl(s1.Rows(0)("Balanch_Persen")).ToString("#,##0.00") & " %"
        Catch ex As Exception
            M_cd.msg_confirm(ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub ComboBox_Chart_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Chart_Type.SelectedIndexChanged
        Show_Grafth()
    End Sub
    ''' <summary>
    ''' Runs its own period query instead of reusing the list's data. It clears all four series
    ''' first so a redraw never appends to old points, then applies the chosen chart type. Series1
    ''' to Series4 plot cost, discount, Total_Price_Next and Balanch. The x values are Mouth_TH for
    ''' months and FromYear for years. In Day mode the boxes are unticked and disabled, so the chart
    ''' stays hidden.
    ''' </summary>
    Private Sub Show_Grafth()
        If isLoadingReportFilters Then Exit Sub

        If CheckEdit1_Cost.Checked = False And CheckEdit2_Discount.Checked = False And CheckEdit3_Sale.Checked = False And CheckEdit4_Balanch.Checked = False Then
            Chart1.Visible = False
        Else
            Chart1.Visible = True
            Chart1.Series("Series1").Points.Clear()
            Chart1.Series("Series2").Points.Clear()
            Chart1.Series("Series3").Points.Clear()
            Chart1.Series("Series4").Points.Clear()
            ApplyChartTypeStyle()

            If RadioButton2_Mouth.Checked Then

                M_cd.Sql = ServiceReportQuery.BuildPeriodSummary(BuildReportFilter(), "Month")
                Dim M_M As DataTable = M_cd.cmd_excuteTeDataTable

                For a As Integer = 0 To M_M.Rows.Count - 1
                    If CheckEdit1_Cost.Checked Then
                        Chart1.Series("Series1").Points.AddXY(M_M.Rows(a)("Mouth_TH"), CDbl(M_M.Rows(a)("Total_Cost")))
                    Else
                        ' An unticked series was already cleared above. Clearing again for each
                        ' row keeps it empty.
                        Chart1.Series("Series1").Points.Clear()
                    End If

                    If CheckEdit2_Discount.Checked Then
                        Chart1.Series("Series2").Points.AddXY(M_M.Rows(a)("Mouth_TH"), CDbl(M_M.Rows(a)("Total_Discount")))
                    Else
                        Chart1.Series("Series2").Points.Clear()
                    End If
                    If CheckEdit3_Sale.Checked Then
                        Chart1.Series("Series3").Points.AddXY(M_M.Rows(a)("Mouth_TH"), CDbl(M_M.Rows(a)("Total_Price_Next")))
                    Else
                        Chart1.Series("Series3").Points.Clear()
                    End If
                    If CheckEdit4_Balanch.Checked Then
                        Chart1.Series("Series4").Points.AddXY(M_M.Rows(a)("Mouth_TH"), CDbl(M_M.Rows(a)("Balanch")))
                    Else
                        Chart1.Series("Series4").Points.Clear()
                    End If

                Next


            ElseIf RadioButton3_Year.Checked Then

                M_cd.Sql = ServiceReportQuery.BuildPeriodSummary(BuildReportFilter(), "Year")
                Dim M_Y As DataTable = M_cd.cmd_excuteTeDataTable


                For a As Integer = 0 To M_Y.Rows.Count - 1
                    If CheckEdit1_Cost.Checked Then
                        Chart1.Series("Series1").Points.AddXY(M_Y.Rows(a)("FromYear"), CDbl(M_Y.Rows(a)("Total_Cost")))
                    Else
                        Chart1.Series("Series1").Points.Clear()
                    End If
                    If CheckEdit2_Discount.Checked Then
                        Chart1.Series("Series2").Points.AddXY(M_Y.Rows(a)("FromYear"), CDbl(M_Y.Rows(a)("Total_Discount")))
                    Else
                        Chart1.Series("Series2").Points.Clear()
                    End If
                    If CheckEdit3_Sale.Checked Then
                        Chart1.Series("Series3").Points.AddXY(M_Y.Rows(a)("FromYear"), CDbl(M_Y.Rows(a)("Total_Price_Next")))
                    Else
                        Chart1.Series("Series3").Points.Clear()
                    End If
                    If CheckEdit4_Balanch.Checked Then
                        Chart1.Series("Series4").Points.AddXY(M_Y.Rows(a)("FromYear"), CDbl(M_Y.Rows(a)("Balanch")))
                    Else
                        Chart1.Series("Series4").Points.Clear()
                    End If
                Next

            End If
        End If
        ' Restores the cursor, which Searcth_Listview may have set to the wait cursor.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ApplyChartTypeStyle()
        ' The combo box text selects the type: "Line" gives Line and "Line Spline" gives Spline.
        ' Any other text, including empty, gives Column. Only the exact text "Column" turns on
        ' column styling, so an empty selection draws columns with line styling.
        Dim isColumnChart As Boolean = ComboBox_Chart_Type.Text = "Column"
        Dim chartType As DataVisualization.Charting.SeriesChartType

        If ComboBox_Chart_Type.Text = "Line" Then
            chartType = DataVisualization.Charting.SeriesChartType.Line
        ElseIf ComboBox_Chart_Type.Text = "Line Spline" Then
            chartType = DataVisualization.Charting.SeriesChartType.Spline
        Else
            chartType = DataVisualization.Charting.SeriesChartType.Column
        End If

        SetSeriesChartStyle(Chart1.Series("Series1"), chartType, isColumnChart, Color.Firebrick, Color.LightSalmon)
        SetSeriesChartStyle(Chart1.Series("Series2"), chartType, isColumnChart, Color.DarkOrange, Color.LightYellow)
        SetSeriesChartStyle(Chart1.Series("Series3"), chartType, isColumnChart, Color.RoyalBlue, Color.LightSkyBlue)
        SetSeriesChartStyle(Chart1.Series("Series4"), chartType, isColumnChart, Color.SeaGreen, Color.LightGreen)
    End Sub

    ''' <summary>
    ''' The same series objects switch between column and line types. The line branch therefore
    ''' resets the gradient and secondary colour that the column branch sets. The column branch uses
    ''' a top-to-bottom gradient from the main to the secondary colour, a thin white border and a
    ''' PointWidth of 0.65. The line branch uses a 2-pixel border in the main colour.
    ''' </summary>
    Private Sub SetSeriesChartStyle(ByVal series As DataVisualization.Charting.Series, ByVal chartType As DataVisualization.Charting.SeriesChartType, ByVal isColumnChart As Boolean, ByVal mainColor As Color, ByVal secondaryColor As Color)
        series.ChartType = chartType
        series.Color = mainColor

        If isColumnChart Then
            series.BackSecondaryColor = secondaryColor
            series.BackGradientStyle = DataVisualization.Charting.GradientStyle.TopBottom
            series.BorderColor = Color.White
            series.BorderWidth = 1
            series.Item("PointWidth") = "0.65"
        Else
            series.BackGradientStyle = DataVisualization.Charting.GradientStyle.None
            series.BackSecondaryColor = Color.Empty
            series.BorderColor = mainColor
            series.BorderWidth = 2
        End If
    End Sub
    ''' <summary>
    ''' Each of the four chart boxes redraws the chart at once. The list is not reloaded.
    ''' </summary>
    Private Sub CheckEdit1_Cost_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_Cost.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit2_Discount_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2_Discount.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit3_Sale_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3_Sale.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub CheckEdit4_Balanch_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4_Balanch.CheckedChanged
        Show_Grafth()
    End Sub

    Private Sub Txt_Status_Bil_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Blocks typing so the chart type can only come from the list, which keeps the text matching
    ''' the strings ApplyChartTypeStyle compares.
    ''' </summary>
    Private Sub ComboBox_Chart_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox_Chart_Type.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Passes both picker values, the shop ID from the main form's status label, True, a fixed
    ''' status string and the alias to BuildWhere. The period, totals and chart queries all use
    ''' this, so the list, total row and chart always share one filter. No caller here passes an
    ''' alias, so it defaults to "".
    ''' </summary>
    Private Function BuildReportFilter(Optional ByVal tableAlias As String = "") As String
        Return ServiceReportQuery.BuildWhere(
            DateTimePicker1.Value,
            DateTimePicker2.Value,
            Frm_main.StatusLbl_Shop_ID.Text,
            True,
            "รับสินค้ากลับแล้ว",
            tableAlias)
    End Function
End Class
