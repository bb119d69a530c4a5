' Draws five yearly bar charts of pipe business activity, one per navigation page: receipts,
' cutting, rolling, sales and invoices. Each page follows the same path. A Show method selects its
' page. A Load method then fetches twelve monthly rows for that page's own year field through a
' SQL query. Finally a Bind method rebuilds the chart series to match the page's metric combo. The
' Load event must fill the combos and configure the charts before the first report loads, because
' every Bind call reads the combo text.
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraCharts

Public Class frmPipeReport
    ''' <summary>
    ''' The metric labels are both the combo items and the keys the Bind methods compare against, so
    ''' changing one constant changes the item and its comparison together; the invoice labels also
    ''' become the invoice series names.
    ''' </summary>
    Private Const MetricAllText As String = "ทั้งหมด"
    Private Const MetricQtyText As String = "จำนวน"
    Private Const MetricAmountText As String = "ยอดเงิน"
    Private Const MetricInputQtyText As String = "จำนวนต้นทาง"
    Private Const MetricOutputQtyText As String = "จำนวนปลายทาง"
    Private Const MetricInvoiceTotalText As String = "ยอดออก IV"
    Private Const MetricInvoicePaidText As String = "รับชำระแล้ว"
    Private Const MetricInvoiceOutstandingText As String = "ยอดค้างชำระ"
    ''' <summary>
    ''' Each page keeps its own year, starting at the current calendar year, so paging through one
    ''' report leaves the others where they were; the previous and next buttons move the year
    ''' without any lower or upper bound.
    ''' </summary>
    Private receiveReportYear As Integer = Today.Year
    Private cutReportYear As Integer = Today.Year
    Private rollReportYear As Integer = Today.Year
    Private saleReportYear As Integer = Today.Year
    Private invoiceReportYear As Integer = Today.Year
    ''' <summary>
    ''' Combos are populated first because the Bind methods read their text, charts are configured
    ''' next, and the receive page is shown last as the initial view.
    ''' </summary>
    Private Sub frmPipeReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetupMetricFilter(ComboBox_qty_price_receive)
        SetupMetricFilter(ComboBox_qty_price_sale)
        SetupInvoiceMetricFilter(ComboBox_price_invoice)
        SetupInputOutputMetricFilter(ComboBox_qty_input_out_cut)
        SetupInputOutputMetricFilter(ComboBox_qty_input_out_roll)
        SetupReceiveChart()
        SetupCutChart()
        SetupRollChart()
        SetupSaleChart()
        SetupInvoiceChart()
        ShowReceiveReport()
    End Sub

    ''' <summary>
    ''' Each Show method selects its page and then reloads it, so returning to a page always
    ''' refreshes its chart from the database with that page's current year and metric.
    ''' </summary>
    Private Sub btn_report_receive_Click(sender As Object, e As EventArgs) Handles btn_report_receive.Click
        ShowReceiveReport()
    End Sub

    Private Sub btn_report_cut_Click(sender As Object, e As EventArgs) Handles btn_report_cut.Click
        ShowCutReport()
    End Sub

    Private Sub btn_report_roll_Click(sender As Object, e As EventArgs) Handles btn_report_roll.Click
        ShowRollReport()
    End Sub

    Private Sub btn_report_sale_Click(sender As Object, e As EventArgs) Handles btn_report_sale.Click
        ShowSaleReport()
    End Sub

    Private Sub btn_report_invoice_Click(sender As Object, e As EventArgs) Handles btn_report_invoice.Click
        ShowInvoiceReport()
    End Sub

    ''' <summary>
    ''' Year navigation only adjusts the page's year field and reloads that page; it does not change
    ''' which page is selected.
    ''' </summary>
    Private Sub btn_Previous_report_receive_Click(sender As Object, e As EventArgs) Handles btn_Previous_report_receive.Click
        receiveReportYear -= 1
        LoadReceiveReport()
    End Sub

    Private Sub btn_Next_report_receive_Click(sender As Object, e As EventArgs) Handles btn_Next_report_receive.Click
        receiveReportYear += 1
        LoadReceiveReport()
    End Sub

    ''' <summary>
    ''' Resets to the calendar year at the moment of the click, not the year at which the form was
    ''' opened.
    ''' </summary>
    Private Sub btn_current_recieve_Click(sender As Object, e As EventArgs) Handles btn_current_recieve.Click
        receiveReportYear = Today.Year
        LoadReceiveReport()
    End Sub

    Private Sub btn_Previous_report_cut_Click(sender As Object, e As EventArgs) Handles btn_Previous_report_cut.Click
        cutReportYear -= 1
        LoadCutReport()
    End Sub

    Private Sub btn_Next_report_cut_Click(sender As Object, e As EventArgs) Handles btn_Next_report_cut.Click
        cutReportYear += 1
        LoadCutReport()
    End Sub

    Private Sub btn_current_cut_Click(sender As Object, e As EventArgs) Handles btn_current_cut.Click
        cutReportYear = Today.Year
        LoadCutReport()
    End Sub

    Private Sub btn_Previous_report_roll_Click(sender As Object, e As EventArgs) Handles btn_Previous_report_roll.Click
        rollReportYear -= 1
        LoadRollReport()
    End Sub

    Private Sub btn_Next_report_roll_Click(sender As Object, e As EventArgs) Handles btn_Next_report_roll.Click
        rollReportYear += 1
        LoadRollReport()
    End Sub

    Private Sub btn_current_roll_Click(sender As Object, e As EventArgs) Handles btn_current_roll.Click
        rollReportYear = Today.Year
        LoadRollReport()
    End Sub

    Private Sub btn_Previous_report_sale_Click(sender As Object, e As EventArgs) Handles btn_Previous_report_sale.Click
        saleReportYear -= 1
        LoadSaleReport()
    End Sub

    Private Sub btn_Next_report_sale_Click(sender As Object, e As EventArgs) Handles btn_Next_report_sale.Click
        saleReportYear += 1
        LoadSaleReport()
    End Sub

    Private Sub btn_current_sale_Click(sender As Object, e As EventArgs) Handles btn_current_sale.Click
        saleReportYear = Today.Year
        LoadSaleReport()
    End Sub

    Private Sub btn_Previous_report_invoice_Click(sender As Object, e As EventArgs) Handles btn_Previous_report_invoice.Click
        invoiceReportYear -= 1
        LoadInvoiceReport()
    End Sub

    Private Sub btn_Next_report_invoice_Click(sender As Object, e As EventArgs) Handles btn_Next_report_invoice.Click
        invoiceReportYear += 1
        LoadInvoiceReport()
    End Sub

    Private Sub btn_current_invoice_Click(sender As Object, e As EventArgs) Handles btn_current_invoice.Click
        invoiceReportYear = Today.Year
        LoadInvoiceReport()
    End Sub

    ''' <summary>
    ''' The page check makes a combo change reload only while its own page is visible; a change made
    ''' while another page is selected is picked up at that page's next Load, since the Bind methods
    ''' read the combo text then.
    ''' </summary>
    Private Sub ComboBox_qty_price_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_qty_price_receive.SelectedIndexChanged
        If NavigationFrame1.SelectedPage Is NavigationPage1 Then
            LoadReceiveReport()
        End If
    End Sub

    Private Sub ComboBox_qty_input_out_cut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_qty_input_out_cut.SelectedIndexChanged
        If NavigationFrame1.SelectedPage Is NavigationPage2 Then
            LoadCutReport()
        End If
    End Sub

    Private Sub ComboBox_qty_input_out_roll_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_qty_input_out_roll.SelectedIndexChanged
        If NavigationFrame1.SelectedPage Is NavigationPage3 Then
            LoadRollReport()
        End If
    End Sub

    Private Sub ComboBox_qty_price_sale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_qty_price_sale.SelectedIndexChanged
        If NavigationFrame1.SelectedPage Is NavigationPage4 Then
            LoadSaleReport()
        End If
    End Sub

    Private Sub ComboBox_price_invoice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_price_invoice.SelectedIndexChanged
        If NavigationFrame1.SelectedPage Is NavigationPage5 Then
            LoadInvoiceReport()
        End If
    End Sub

    ''' <summary>
    ''' Clears existing items so repeated setup does not duplicate them, disables typing so only
    ''' listed entries can be chosen, and selects the first entry, the all label, so every series
    ''' shows by default.
    ''' </summary>
    Private Sub SetupMetricFilter(ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit)
        metricCombo.Properties.Items.Clear()
        metricCombo.Properties.Items.AddRange(New Object() {
            MetricAllText,
            MetricQtyText,
            MetricAmountText
        })
        metricCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        metricCombo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Same pattern as SetupMetricFilter, but with input and output quantity choices for the cut
    ''' and roll pages.
    ''' </summary>
    Private Sub SetupInputOutputMetricFilter(ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit)
        metricCombo.Properties.Items.Clear()
        metricCombo.Properties.Items.AddRange(New Object() {
            MetricAllText,
            MetricInputQtyText,
            MetricOutputQtyText
        })
        metricCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        metricCombo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Four entries: all, invoice total, paid and outstanding, one per series that
    ''' BindMonthlyInvoiceChart can add plus the combined choice.
    ''' </summary>
    Private Sub SetupInvoiceMetricFilter(ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit)
        metricCombo.Properties.Items.Clear()
        metricCombo.Properties.Items.AddRange(New Object() {
            MetricAllText,
            MetricInvoiceTotalText,
            MetricInvoicePaidText,
            MetricInvoiceOutstandingText
        })
        metricCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        metricCombo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Falls back to the all label when the combo text is empty, so an unselected combo shows every
    ''' series rather than none.
    ''' </summary>
    Private Function SelectedMetricMode(ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit) As String
        Dim selectedText As String = metricCombo.Text.Trim()
        If selectedText = "" Then Return MetricAllText
        Return selectedText
    End Function

    ''' <summary>
    ''' Series and titles are cleared here as a one-time reset; each Bind call clears the series
    ''' again before adding new ones.
    ''' </summary>
    Private Sub ConfigureChart(ByVal chart As DevExpress.XtraCharts.ChartControl)
        With chart
            .Dock = DockStyle.Fill
            .BackColor = Color.White
            .BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.False
            .PaletteName = "Office"
            .Series.Clear()
            .Titles.Clear()
            .Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
        End With
    End Sub

    ''' <summary>
    ''' Axis settings need an XY diagram, so callers run this after adding series; if the chart has
    ''' no XYDiagram at that point, the method returns without changing anything.
    ''' </summary>
    Private Sub ConfigureDiagram(ByVal chart As DevExpress.XtraCharts.ChartControl,
                                 ByVal yAxisTitle As String,
                                 ByVal yAxisPattern As String)
        Dim diagram As DevExpress.XtraCharts.XYDiagram = TryCast(chart.Diagram, DevExpress.XtraCharts.XYDiagram)
        If diagram Is Nothing Then Return

        With diagram
            .AxisX.Title.Text = "ประจำเดือน"
            .AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            .AxisX.Label.Font = New Font("Tahoma", 9)
            .AxisX.Label.Angle = -35
            .AxisX.GridLines.Visible = False
            .AxisY.Title.Text = yAxisTitle
            .AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            .AxisY.Label.TextPattern = yAxisPattern
            .AxisY.GridLines.Visible = True
            ' Keeps zero on the Y axis so bars are measured from a zero baseline even when every
            ' monthly value is large.
            .AxisY.WholeRange.AlwaysShowZeroLevel = True
        End With
    End Sub

    ''' <summary>
    ''' Seeds twelve rows in month order with zero totals. FillMonthlyData relies on row index
    ''' monthNo - 1 holding that month, so the rows must not be reordered or removed before filling.
    ''' </summary>
    Private Function CreateMonthlyDataTable(ByVal reportYear As Integer) As DataTable
        Dim result As New DataTable()
        result.Columns.Add("month_no", GetType(Integer))
        result.Columns.Add("month_name", GetType(String))
        result.Columns.Add("total_qty", GetType(Decimal))
        result.Columns.Add("total_amount", GetType(Decimal))

        For monthNo As Integer = 1 To 12
            result.Rows.Add(monthNo, GetThaiMonthShortName(monthNo, reportYear), 0D, 0D)
        Next

        Return result
    End Function

    ''' <summary>
    ''' Copies query rows into the seeded table by month. A row whose month_no does not parse or
    ''' lies outside 1 to 12 is skipped. A total that fails to parse is written as 0; a DBNull gives
    ''' an empty string through ToString. A later row for the same month overwrites an earlier one
    ''' rather than adding to it, and months absent from the query keep their zeros.
    ''' </summary>
    Private Sub FillMonthlyData(ByVal result As DataTable, ByVal source As DataTable)
        For Each sourceRow As DataRow In source.Rows
            Dim monthNo As Integer = 0
            If Not Integer.TryParse(sourceRow("month_no").ToString(), monthNo) Then Continue For
            If monthNo < 1 OrElse monthNo > 12 Then Continue For

            Dim totalQty As Decimal = 0D
            Decimal.TryParse(sourceRow("total_qty").ToString(), totalQty)
            ' Example: a source row with month_no 3 writes into result.Rows(2), the third seeded
            ' row.
            result.Rows(monthNo - 1)("total_qty") = totalQty

            Dim totalAmount As Decimal = 0D
            Decimal.TryParse(sourceRow("total_amount").ToString(), totalAmount)
            result.Rows(monthNo - 1)("total_amount") = totalAmount
        Next
    End Sub

    ''' <summary>
    ''' Adds a quantity series, an amount series or both, depending on the combo. With the quantity
    ''' label, only total_qty is added, the legend is hidden, and the Y axis uses qtyAxisTitle with
    ''' #,##0.##. With the all label, both series are added and the legend shows, but the axis keeps
    ''' the quantity title and pattern, because only the amount choice switches it.
    ''' </summary>
    Private Sub BindMonthlyQtyAmountChart(ByVal chart As DevExpress.XtraCharts.ChartControl,
                                          ByVal reportData As DataTable,
                                          ByVal qtySeriesName As String,
                                          ByVal amountSeriesName As String,
                                          ByVal qtyAxisTitle As String,
                                          ByVal amountAxisTitle As String,
                                          ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit)
        chart.Series.Clear()
        Dim selectedMetric As String = SelectedMetricMode(metricCombo)

        ' The all label passes both checks, so two series are added, quantity first and amount
        ' second.
        If selectedMetric = MetricAllText OrElse selectedMetric = MetricQtyText Then
            chart.Series.Add(CreateBarSeries(qtySeriesName, "total_qty", reportData,
                                             Color.FromArgb(32, 111, 183), Color.FromArgb(164, 211, 245), "{V:#,##0.##}"))
        End If

        If selectedMetric = MetricAllText OrElse selectedMetric = MetricAmountText Then
            chart.Series.Add(CreateBarSeries(amountSeriesName, "total_amount", reportData,
                                             Color.FromArgb(0, 138, 108), Color.FromArgb(167, 224, 208), "{V:#,##0.00}"))
        End If

        ' A legend is shown only when it has at least two series to tell apart.
        chart.Legend.Visibility = If(chart.Series.Count > 1,
                                     DevExpress.Utils.DefaultBoolean.True,
                                     DevExpress.Utils.DefaultBoolean.False)
        ConfigureDiagram(chart,
                         If(selectedMetric = MetricAmountText, amountAxisTitle, qtyAxisTitle),
                         If(selectedMetric = MetricAmountText, "{V:#,##0.00}", "{V:#,##0.##}"))
    End Sub

    ''' <summary>
    ''' Both series are quantities, so the Y axis always uses the quantity label and pattern
    ''' whatever the combo selects; the value columns are the ones seeded by
    ''' CreateMonthlyInputOutputDataTable.
    ''' </summary>
    Private Sub BindMonthlyInputOutputChart(ByVal chart As DevExpress.XtraCharts.ChartControl,
                                            ByVal reportData As DataTable,
                                            ByVal inputSeriesName As String,
                                            ByVal outputSeriesName As String,
                                            ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit)
        chart.Series.Clear()
        Dim selectedMetric As String = SelectedMetricMode(metricCombo)

        If selectedMetric = MetricAllText OrElse selectedMetric = MetricInputQtyText Then
            chart.Series.Add(CreateBarSeries(inputSeriesName, "total_input_qty", reportData,
                                             Color.FromArgb(201, 91, 38), Color.FromArgb(245, 192, 151), "{V:#,##0.##}"))
        End If

        If selectedMetric = MetricAllText OrElse selectedMetric = MetricOutputQtyText Then
            chart.Series.Add(CreateBarSeries(outputSeriesName, "total_output_qty", reportData,
                                             Color.FromArgb(32, 111, 183), Color.FromArgb(164, 211, 245), "{V:#,##0.##}"))
        End If

        chart.Legend.Visibility = If(chart.Series.Count > 1,
                                     DevExpress.Utils.DefaultBoolean.True,
                                     DevExpress.Utils.DefaultBoolean.False)
        ConfigureDiagram(chart, MetricQtyText, "{V:#,##0.##}")
    End Sub

    ''' <summary>
    ''' Every invoice series is a money amount, so the axis title and two-decimal pattern are fixed;
    ''' the series names reuse the combo labels so the legend entries match the filter choices.
    ''' </summary>
    Private Sub BindMonthlyInvoiceChart(ByVal chart As DevExpress.XtraCharts.ChartControl,
                                        ByVal reportData As DataTable,
                                        ByVal metricCombo As DevExpress.XtraEditors.ComboBoxEdit)
        chart.Series.Clear()
        Dim selectedMetric As String = SelectedMetricMode(metricCombo)

        If selectedMetric = MetricAllText OrElse selectedMetric = MetricInvoiceTotalText Then
            chart.Series.Add(CreateBarSeries(MetricInvoiceTotalText, "total_invoice_amount", reportData,
                                             Color.FromArgb(32, 111, 183), Color.FromArgb(164, 211, 245), "{V:#,##0.00}"))
        End If

        If selectedMetric = MetricAllText OrElse selectedMetric = MetricInvoicePaidText Then
            chart.Series.Add(CreateBarSeries(MetricInvoicePaidText, "paid_amount", reportData,
                                             Color.FromArgb(0, 138, 108), Color.FromArgb(167, 224, 208), "{V:#,##0.00}"))
        End If

        If selectedMetric = MetricAllText OrElse selectedMetric = MetricInvoiceOutstandingText Then
            chart.Series.Add(CreateBarSeries(MetricInvoiceOutstandingText, "outstanding_amount", reportData,
                                             Color.FromArgb(201, 91, 38), Color.FromArgb(245, 192, 151), "{V:#,##0.00}"))
        End If

        chart.Legend.Visibility = If(chart.Series.Count > 1,
                                     DevExpress.Utils.DefaultBoolean.True,
                                     DevExpress.Utils.DefaultBoolean.False)
        ConfigureDiagram(chart, MetricAmountText, "{V:#,##0.00}")
    End Sub

    ''' <summary>
    ''' Builds one bar series bound to the monthly table, with month_name as the argument and one
    ''' value column. Example of the label patterns passed in: 1234.5 shows as 1,234.5 with #,##0.##
    ''' and as 1,234.50 with #,##0.00.
    ''' </summary>
    Private Function CreateBarSeries(ByVal seriesName As String,
                                     ByVal valueMember As String,
                                     ByVal reportData As DataTable,
                                     ByVal baseColor As Color,
                                     ByVal lightColor As Color,
                                     ByVal labelPattern As String) As DevExpress.XtraCharts.Series
        Dim result As New DevExpress.XtraCharts.Series(seriesName, DevExpress.XtraCharts.ViewType.Bar)
        result.ArgumentDataMember = "month_name"
        result.ValueDataMembers.AddRange(New String() {valueMember})
        result.DataSource = reportData
        result.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
        result.Label.TextPattern = labelPattern

        ' Styling applies only when the series view is a side-by-side bar view; otherwise the
        ' series keeps the palette colors. ColorEach False gives every bar in a series the same
        ' base color instead of one color per month.
        Dim barView As DevExpress.XtraCharts.SideBySideBarSeriesView = TryCast(result.View, DevExpress.XtraCharts.SideBySideBarSeriesView)
        If barView IsNot Nothing Then
            barView.ColorEach = False
            barView.Color = baseColor
            barView.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Gradient

            ' The fill options are read after FillMode is set to Gradient. If they are not
            ' rectangle gradient options, the second color and direction are left unset. Otherwise
            ' the bars are shaded bottom to top between baseColor and lightColor.
            Dim gradientFill As DevExpress.XtraCharts.RectangleGradientFillOptions =
                TryCast(barView.FillStyle.Options, DevExpress.XtraCharts.RectangleGradientFillOptions)
            If gradientFill IsNot Nothing Then
                gradientFill.Color2 = lightColor
                gradientFill.GradientMode = DevExpress.XtraCharts.RectangleGradientMode.BottomToTop
            End If
        End If

        Return result
    End Function

    Private Sub ShowReceiveReport()
        NavigationFrame1.SelectedPage = NavigationPage1
        LoadReceiveReport()
    End Sub

    Private Sub SetupReceiveChart()
        ConfigureChart(ChartControl_report_receive)
        GroupControl_report_receive.Text = "แสดงกราฟรับเข้าสินค้า"
    End Sub

    ''' <summary>
    ''' Rebuilds the receive chart from freshly queried data and writes the year into the title
    ''' label in the Buddhist era.
    ''' </summary>
    Private Sub LoadReceiveReport()
        Dim reportData As DataTable = GetReceiveMonthlyData(receiveReportYear)
        BindMonthlyQtyAmountChart(ChartControl_report_receive,
                                  reportData, "จำนวนรับเข้า", "ยอดเงินรับเข้า",
                                  "จำนวนรับเข้า", "ยอดเงินรับเข้ารวมภาษี",
                                  ComboBox_qty_price_receive)
        Label_title_report_receive.Text = "จำนวนรับเข้า ปี " & GetThaiBuddhistYear(receiveReportYear)
    End Sub

    ''' <summary>
    ''' Returns twelve monthly rows for reportYear, seeded first so months without receipts remain
    ''' at zero.
    ''' </summary>
    Private Function GetReceiveMonthlyData(ByVal reportYear As Integer) As DataTable
        Dim result As DataTable = CreateMonthlyDataTable(reportYear)
        ' Quantities are summed from item rows joined to headers, while amounts come from headers
        ' alone in a separate CTE; summing net_total over the join would repeat it once per item.
        ' The full outer join keeps a month that has only one of the two totals, and ISNULL turns
        ' the missing side into 0. Headers with a null status are excluded, since ISNULL maps them
        ' to an empty string.
        M_cd.Sql = "
            WITH qty_data AS
            (
                SELECT
                    MONTH(rcv.receive_date) AS month_no,
                    SUM(ISNULL(itm.quantity, 0)) AS total_qty
                FROM tbl_pipe_receive_header rcv
                INNER JOIN tbl_pipe_receive_item itm ON rcv.receive_id = itm.receive_id
                WHERE YEAR(rcv.receive_date) = " & reportYear.ToString() & "
                  AND ISNULL(rcv.receive_status, N'') = N'รับเข้าแล้ว'
                GROUP BY MONTH(rcv.receive_date)
            ),
            amount_data AS
            (
                SELECT
                    MONTH(receive_date) AS month_no,
                    SUM(ISNULL(net_total, 0)) AS total_amount
                FROM tbl_pipe_receive_header
                WHERE YEAR(receive_date) = " & reportYear.ToString() & "
                  AND ISNULL(receive_status, N'') = N'รับเข้าแล้ว'
                GROUP BY MONTH(receive_date)
            )
            SELECT
                COALESCE(qty_data.month_no, amount_data.month_no) AS month_no,
                ISNULL(qty_data.total_qty, 0) AS total_qty,
                ISNULL(amount_data.total_amount, 0) AS total_amount
            FROM qty_data
            FULL OUTER JOIN amount_data ON qty_data.month_no = amount_data.month_no
            ORDER BY COALESCE(qty_data.month_no, amount_data.month_no)
        "

        ' DirectCast throws InvalidCastException if the call does not return a DataTable; the rows
        ' are merged into the seeded table so all twelve months exist even when the query returns
        ' fewer.
        FillMonthlyData(result, DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable))
        Return result
    End Function

    Private Sub ShowCutReport()
        NavigationFrame1.SelectedPage = NavigationPage2
        LoadCutReport()
    End Sub

    Private Sub SetupCutChart()
        ConfigureChart(ChartControl_report_cut)
        GroupControl_report_cut.Text = "แสดงกราฟงานตัด"
    End Sub

    Private Sub LoadCutReport()
        ' The first literal is the process type that selects which production headers count; the
        ' second is passed as cancelledStatus, and headers with that status are excluded.
        Dim reportData As DataTable = GetProductionMonthlyData(cutReportYear, "ตัด", "ยกเลิก")
        BindMonthlyInputOutputChart(ChartControl_report_cut,
                                    reportData, "จำนวนต้นทางงานตัด", "จำนวนปลายทางงานตัด",
                                    ComboBox_qty_input_out_cut)
        Label_title_report_cut.Text = "จำนวนงานตัด ปี " & GetThaiBuddhistYear(cutReportYear)
    End Sub

    Private Sub ShowRollReport()
        NavigationFrame1.SelectedPage = NavigationPage3
        LoadRollReport()
    End Sub

    Private Sub SetupRollChart()
        ConfigureChart(ChartControl_report_roll)
        GroupControl_report_roll.Text = "แสดงกราฟงานรีด"
    End Sub

    Private Sub LoadRollReport()
        ' Uses the same production query as the cut page with a different process-type literal, so
        ' the two pages differ only in which headers they count.
        Dim reportData As DataTable = GetProductionMonthlyData(rollReportYear, "รีดลดขนาด", "ยกเลิก")
        BindMonthlyInputOutputChart(ChartControl_report_roll,
                                    reportData, "จำนวนต้นทางงานรีด", "จำนวนปลายทางงานรีด",
                                    ComboBox_qty_input_out_roll)
        Label_title_report_roll.Text = "จำนวนงานรีด ปี " & GetThaiBuddhistYear(rollReportYear)
    End Sub

    ''' <summary>
    ''' Returns twelve monthly rows of input and output quantities for one process type in
    ''' reportYear.
    ''' </summary>
    Private Function GetProductionMonthlyData(ByVal reportYear As Integer,
                                              ByVal processType As String,
                                              ByVal cancelledStatus As String) As DataTable
        Dim result As DataTable = CreateMonthlyInputOutputDataTable(reportYear)
        ' Input and output quantities are summed in separate CTEs, so neither join multiplies the
        ' other's rows; both apply the same year, status and process filters. Output counts only
        ' rows whose output_type equals the fixed literal; other output rows add 0. Each string
        ' value has its single quotes doubled so it stays inside one N'...' literal.
        M_cd.Sql = "
            WITH input_data AS
            (
                SELECT
                    MONTH(hdr.production_date) AS month_no,
                    SUM(ISNULL(inp.quantity, 0)) AS total_input_qty
                FROM tbl_pipe_production_header hdr
                INNER JOIN tbl_pipe_production_input inp ON hdr.production_id = inp.production_id
                WHERE YEAR(hdr.production_date) = " & reportYear.ToString() & "
                  AND ISNULL(hdr.production_status, N'') <> N'" & cancelledStatus.Replace("'", "''") & "'
                  AND ISNULL(hdr.process_type, N'') = N'" & processType.Replace("'", "''") & "'
                GROUP BY MONTH(hdr.production_date)
            ),
            output_data AS
            (
                SELECT
                    MONTH(hdr.production_date) AS month_no,
                    SUM(CASE
                            WHEN ISNULL(outp.output_type, N'') = N'" & "สินค้าดี".Replace("'", "''") & "'
                            THEN ISNULL(outp.quantity, 0)
                            ELSE 0
                        END) AS total_output_qty
                FROM tbl_pipe_production_header hdr
                INNER JOIN tbl_pipe_production_output outp ON hdr.production_id = outp.production_id
                WHERE YEAR(hdr.production_date) = " & reportYear.ToString() & "
                  AND ISNULL(hdr.production_status, N'') <> N'" & cancelledStatus.Replace("'", "''") & "'
                  AND ISNULL(hdr.process_type, N'') = N'" & processType.Replace("'", "''") & "'
                GROUP BY MONTH(hdr.production_date)
            )
            SELECT
                COALESCE(input_data.month_no, output_data.month_no) AS month_no,
                ISNULL(input_data.total_input_qty, 0) AS total_input_qty,
                ISNULL(output_data.total_output_qty, 0) AS total_output_qty
            FROM input_data
            FULL OUTER JOIN output_data ON input_data.month_no = output_data.month_no
            ORDER BY COALESCE(input_data.month_no, output_data.month_no)
        "

        FillMonthlyInputOutputData(result, DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable))
        Return result
    End Function

    ''' <summary>
    ''' Same seeding as CreateMonthlyDataTable but with input and output columns, under the names
    ''' that FillMonthlyInputOutputData and BindMonthlyInputOutputChart expect.
    ''' </summary>
    Private Function CreateMonthlyInputOutputDataTable(ByVal reportYear As Integer) As DataTable
        Dim result As New DataTable()
        result.Columns.Add("month_no", GetType(Integer))
        result.Columns.Add("month_name", GetType(String))
        result.Columns.Add("total_input_qty", GetType(Decimal))
        result.Columns.Add("total_output_qty", GetType(Decimal))

        For monthNo As Integer = 1 To 12
            result.Rows.Add(monthNo, GetThaiMonthShortName(monthNo, reportYear), 0D, 0D)
        Next

        Return result
    End Function

    ''' <summary>
    ''' Same rules as FillMonthlyData: unparsable or out-of-range months are skipped, unparsable
    ''' totals become 0, and a repeated month overwrites the earlier one.
    ''' </summary>
    Private Sub FillMonthlyInputOutputData(ByVal result As DataTable, ByVal source As DataTable)
        For Each sourceRow As DataRow In source.Rows
            Dim monthNo As Integer = 0
            If Not Integer.TryParse(sourceRow("month_no").ToString(), monthNo) Then Continue For
            If monthNo < 1 OrElse monthNo > 12 Then Continue For

            Dim totalInputQty As Decimal = 0D
            Decimal.TryParse(sourceRow("total_input_qty").ToString(), totalInputQty)
            result.Rows(monthNo - 1)("total_input_qty") = totalInputQty

            Dim totalOutputQty As Decimal = 0D
            Decimal.TryParse(sourceRow("total_output_qty").ToString(), totalOutputQty)
            result.Rows(monthNo - 1)("total_output_qty") = totalOutputQty
        Next
    End Sub

    Private Sub ShowSaleReport()
        NavigationFrame1.SelectedPage = NavigationPage4
        LoadSaleReport()
    End Sub

    Private Sub SetupSaleChart()
        ConfigureChart(ChartControl_report_sale)
        GroupControl_report_sale.Text = "แสดงกราฟขายสินค้า"
    End Sub

    Private Sub LoadSaleReport()
        Dim reportData As DataTable = GetSaleMonthlyData(saleReportYear)
        BindMonthlyQtyAmountChart(ChartControl_report_sale,
                                  reportData, "จำนวนขาย", "ยอดเงินขาย",
                                  "จำนวนขาย", "ยอดเงินขายรวมภาษี",
                                  ComboBox_qty_price_sale)
        Label_title_report_sale.Text = "จำนวนขาย ปี " & GetThaiBuddhistYear(saleReportYear)
    End Sub

    ''' <summary>
    ''' Returns twelve monthly rows of sale quantities and amounts for reportYear.
    ''' </summary>
    Private Function GetSaleMonthlyData(ByVal reportYear As Integer) As DataTable
        Dim result As DataTable = CreateMonthlyDataTable(reportYear)
        ' Same quantity and amount split as the receive query. Instead of requiring one status, it
        ' counts every sale whose status is not CANCELLED, including headers with a null status,
        ' which ISNULL turns into an empty string.
        M_cd.Sql = "
            WITH qty_data AS
            (
                SELECT
                    MONTH(sale.sale_date) AS month_no,
                    SUM(ISNULL(itm.quantity, 0)) AS total_qty
                FROM tbl_pipe_sale_header sale
                INNER JOIN tbl_pipe_sale_item itm ON sale.sale_id = itm.sale_id
                WHERE YEAR(sale.sale_date) = " & reportYear.ToString() & "
                  AND ISNULL(sale.sale_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                GROUP BY MONTH(sale.sale_date)
            ),
            amount_data AS
            (
                SELECT
                    MONTH(sale_date) AS month_no,
                    SUM(ISNULL(net_total, 0)) AS total_amount
                FROM tbl_pipe_sale_header
                WHERE YEAR(sale_date) = " & reportYear.ToString() & "
                  AND ISNULL(sale_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                GROUP BY MONTH(sale_date)
            )
            SELECT
                COALESCE(qty_data.month_no, amount_data.month_no) AS month_no,
                ISNULL(qty_data.total_qty, 0) AS total_qty,
                ISNULL(amount_data.total_amount, 0) AS total_amount
            FROM qty_data
            FULL OUTER JOIN amount_data ON qty_data.month_no = amount_data.month_no
            ORDER BY COALESCE(qty_data.month_no, amount_data.month_no)
        "

        FillMonthlyData(result, DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable))
        Return result
    End Function

    Private Sub ShowInvoiceReport()
        NavigationFrame1.SelectedPage = NavigationPage5
        LoadInvoiceReport()
    End Sub

    Private Sub SetupInvoiceChart()
        ConfigureChart(ChartControl_report_invoice)
        GroupControl_report_invoice.Text = "แสดงกราฟใบแจ้งหนี้"
    End Sub

    ''' <summary>
    ''' The invoice page has no separate quantity choice; the combo only picks which of the three
    ''' money series to draw.
    ''' </summary>
    Private Sub LoadInvoiceReport()
        Dim reportData As DataTable = GetInvoiceMonthlyData(invoiceReportYear)
        BindMonthlyInvoiceChart(ChartControl_report_invoice,
                                reportData, ComboBox_price_invoice)
        Label_title_report_invoice.Text = "ยอดใบแจ้งหนี้/ใบกำกับ ปี " & GetThaiBuddhistYear(invoiceReportYear)
    End Sub

    ''' <summary>
    ''' Three money columns seeded at zero, filled by month index like the other monthly tables.
    ''' </summary>
    Private Function CreateMonthlyInvoiceDataTable(ByVal reportYear As Integer) As DataTable
        Dim result As New DataTable()
        result.Columns.Add("month_no", GetType(Integer))
        result.Columns.Add("month_name", GetType(String))
        result.Columns.Add("total_invoice_amount", GetType(Decimal))
        result.Columns.Add("paid_amount", GetType(Decimal))
        result.Columns.Add("outstanding_amount", GetType(Decimal))

        For monthNo As Integer = 1 To 12
            result.Rows.Add(monthNo, GetThaiMonthShortName(monthNo, reportYear), 0D, 0D, 0D)
        Next

        Return result
    End Function

    ''' <summary>
    ''' Mirrors FillMonthlyData for the three invoice columns; a month missing from the query keeps
    ''' all three at 0.
    ''' </summary>
    Private Sub FillMonthlyInvoiceData(ByVal result As DataTable, ByVal source As DataTable)
        For Each sourceRow As DataRow In source.Rows
            Dim monthNo As Integer = 0
            If Not Integer.TryParse(sourceRow("month_no").ToString(), monthNo) Then Continue For
            If monthNo < 1 OrElse monthNo > 12 Then Continue For

            Dim totalInvoiceAmount As Decimal = 0D
            Decimal.TryParse(sourceRow("total_invoice_amount").ToString(), totalInvoiceAmount)
            result.Rows(monthNo - 1)("total_invoice_amount") = totalInvoiceAmount

            Dim paidAmount As Decimal = 0D
            Decimal.TryParse(sourceRow("paid_amount").ToString(), paidAmount)
            result.Rows(monthNo - 1)("paid_amount") = paidAmount

            Dim outstandingAmount As Decimal = 0D
            Decimal.TryParse(sourceRow("outstanding_amount").ToString(), outstandingAmount)
            result.Rows(monthNo - 1)("outstanding_amount") = outstandingAmount
        Next
    End Sub

    ''' <summary>
    ''' Returns twelve monthly rows of invoice totals split into paid and outstanding for
    ''' reportYear.
    ''' </summary>
    Private Function GetInvoiceMonthlyData(ByVal reportYear As Integer) As DataTable
        Dim result As DataTable = CreateMonthlyInvoiceDataTable(reportYear)
        ' One grouped query over headers is enough because no item join is involved. The two CASE
        ' sums split each invoice on whether its status is PAID, so each month's paid plus
        ' outstanding equals its total. Example: invoices of 1,000 marked PAID and 500 in another
        ' status in one month give total 1,500, paid 1,000, outstanding 500. DRAFT and CANCELLED
        ' invoices are left out of all three sums. A null status counts as outstanding.
        M_cd.Sql = "
            SELECT
                MONTH(iv.iv_date) AS month_no,
                SUM(ISNULL(iv.net_total, 0)) AS total_invoice_amount,
                SUM(CASE
                        WHEN ISNULL(iv.iv_status, N'') = N'" & "PAID".Replace("'", "''") & "'
                        THEN ISNULL(iv.net_total, 0)
                        ELSE 0
                    END) AS paid_amount,
                SUM(CASE
                        WHEN ISNULL(iv.iv_status, N'') <> N'" & "PAID".Replace("'", "''") & "'
                        THEN ISNULL(iv.net_total, 0)
                        ELSE 0
                    END) AS outstanding_amount
            FROM tbl_pipe_iv_header iv
            WHERE YEAR(iv.iv_date) = " & reportYear.ToString() & "
              AND ISNULL(iv.iv_status, N'') NOT IN (
                    N'" & "DRAFT".Replace("'", "''") & "',
                    N'" & "CANCELLED".Replace("'", "''") & "'
              )
            GROUP BY MONTH(iv.iv_date)
            ORDER BY MONTH(iv.iv_date)
        "

        FillMonthlyInvoiceData(result, DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable))
        Return result
    End Function

    ''' <summary>
    ''' Builds an axis label from a month abbreviation and the two-digit Buddhist-era year. Example:
    ''' reportYear 2024 gives 2024 + 543 = 2567, Mod 100 = 67, so each label ends in 67; the 00
    ''' format keeps a leading zero when the Buddhist year ends in a single digit. A month outside 1
    ''' to 12 returns an empty string.
    ''' </summary>
    Private Function GetThaiMonthShortName(ByVal monthNo As Integer, ByVal reportYear As Integer) As String
        Dim yearText As String = ((reportYear + 543) Mod 100).ToString("00")
        Select Case monthNo
            Case 1 : Return "ม.ค." & yearText
            Case 2 : Return "ก.พ." & yearText
            Case 3 : Return "มี.ค." & yearText
            Case 4 : Return "เม.ย." & yearText
            Case 5 : Return "พ.ค." & yearText
            Case 6 : Return "มิ.ย." & yearText
            Case 7 : Return "ก.ค." & yearText
            Case 8 : Return "ส.ค." & yearText
            Case 9 : Return "ก.ย." & yearText
            Case 10 : Return "ต.ค." & yearText
            Case 11 : Return "พ.ย." & yearText
            Case 12 : Return "ธ.ค." & yearText
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Adds 543 to the Gregorian year for the title labels; 2024 shows as 2567.
    ''' </summary>
    Private Function GetThaiBuddhistYear(ByVal reportYear As Integer) As String
        Return (reportYear + 543).ToString()
    End Function
End Class
