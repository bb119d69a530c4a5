''' <summary>
''' Builds a per-shop profit and commission summary for a date range and shows it in DataGridView1,
''' with one row per shop and a grand-total row at the end. Load reads the signed-in user's
''' permission flags (Chk_12, Chk_15), fills the shop combo and sets the default month range.
''' Search_Data runs the aggregate query and rebuilds the grid, and it is called from Activated,
''' shop selection, the search button and the column checkbox. The CellPainting handler draws the
''' total-sales column as a bar against the shop target. The print buttons run a similar query that
''' adds bank details and hand it to a Telerik report shown modally.
''' </summary>
Public Class frm_Shop_List_Profits
    Dim Bil_ID As String
    Dim Chk_12 As String
    Dim Chk_15 As String
    Dim shopid As String
    Dim shopName As String
    ''' <summary>
    ''' Set True just before Search_Data and reset only on its last line, so it blocks re-entry
    ''' while a search runs, and after an exception part-way through it stops further Activated
    ''' refreshes.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Bil_Sale_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        '----------Check_User_Acount
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim SelectUser As DataTable = M_cd.cmd_excuteTeDataTable()
        Chk_12 = SelectUser.Rows(0)("Chk_12").ToString()
        Chk_15 = SelectUser.Rows(0)("Chk_15").ToString()

        '=======combobox===============================
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' This entry is appended after the database names, and Search_Data and
        ' Print_report_commision both treat this exact text as "no shop filter".
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        '----Select_Shop
        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
        Dim SelectShop As DataTable = M_cd.cmd_excuteTeDataTable()
        Txt_Shop_Name.Text = SelectShop.Rows(0)("shop_Name").ToString
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ' The index-based widths and the later Rows.Add calls assume the designer defines 15
        ' columns in a fixed order, with 3 as the target, 8 as the net sales and 14 as the
        ' commission.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            '--กำหนดความกว้าง
            .Columns.Item(0).Width = 40
            .Columns.Item(1).Width = 50 '//รหัส
            .Columns.Item(2).Width = 250 '//ชื่อร้าน
            .Columns.Item(3).Width = 80 '//เป้ายอด
            .Columns.Item(4).Width = 60 '//จำนวน
            .Columns.Item(8).Width = 200 '//รวมยอดขาย

            '----กำหนดคุณสมบัติ
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With
    End Sub

    ''' <summary>
    ''' Activated fires on every return to this form, including after the modal report preview
    ''' closes, so the grid is re-queried each time unless LoadErrorShown is still True.
    ''' </summary>
    Private Sub frm_Shop_List_Profits_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' Looks up the ID of the chosen shop by name for the label, then refreshes the grid for
        ' that shop.
        M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Convert.ToString(Txt_Shop_Name.SelectedItem).Replace("'", "''") & "'"
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & M_cd.cmd_excuteScalar()

        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub CheckEdit1_excolum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_excolum.CheckedChanged
        ' Refreshes only when the change happens while the editor has focus, so value changes made
        ' from code don't trigger a query.
        If CheckEdit1_excolum.EditorContainsFocus Then
            Search_Data()
        End If
    End Sub
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        '--ซ่อน-แสดงคอลัมน์
        With DataGridView1
            ' Columns 4 to 7 (quantity, cost, sale price and discount) are hidden first and shown
            ' again only when the checkbox is ticked.
            For i As Integer = 4 To 7
                .Columns(i).Visible = False
            Next
            If CheckEdit1_excolum.Checked = True Then
                For i As Integer = 4 To 7
                    .Columns(i).Visible = True
                Next
            End If
        End With

        ' Builds the WHERE text that is substituted into {0} of the query; both ends of the range
        ' go through GetdateStart.
        Dim Select_Date As String = "sale.Bil_Date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        If Txt_Shop_Name.Text <> "ทั้งหมด" Then
            Select_Date &= " AND sh.Shop_Name = '" & Txt_Shop_Name.Text.Replace("'", "''") & "'" ' กันชื่อร้านที่มี ' ทำพัง
        End If

        ' CostSummary gives one row per bill, with its line totals and its VAT-inclusive amount
        ' split into cash or transfer by pay type, and any other pay type counts in neither. The
        ' outer query joins each bill back to TB_Bil_Sale and groups by shop, so bill-level fields
        ' such as the discount are summed once per bill. Commission is profit times the percent
        ' over 100, so a profit of 10,000 at 5 gives 500. A missing target or percent reads as 0.
        M_cd.Sql = String.Format("
         WITH CostSummary AS (
            SELECT 
                sale.Bil_Shop_ID, 
                sh.Shop_Name, 
				ISNULL(MIN(sh.Shop_target),0) AS Shop_target,
                ISNULL(MIN(sh.Shop_com_persen),0) AS Shop_com_persen,
                sale.Bil_ID, 
                SUM(inout.BilS_Qty_Out) AS BilS_Qty_Out, 
                SUM(inout.BilS_Total_Cost) AS Total_Cost, 
                SUM(inout.BilS_Total_Sale) AS Total_Sale, 
                (CASE WHEN sale.Bil_Pay_Type = 'เงินสด' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END) AS Cash_money,
                (CASE WHEN sale.Bil_Pay_Type = 'เงินโอน' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END) AS Tranfer_money
            FROM dbo.TB_Bil_Sale AS sale
            INNER JOIN dbo.TB_BilS_in_Out AS inout ON sale.Bil_ID = inout.BilS_ID
            INNER JOIN dbo.tb_Shop AS sh ON sale.Bil_Shop_ID = sh.Shop_ID
            WHERE {0}
            GROUP BY 
                sale.Bil_Shop_ID, 
                sh.Shop_Name, 
                sale.Bil_ID, 
                (CASE WHEN sale.Bil_Pay_Type = 'เงินสด' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END),
                (CASE WHEN sale.Bil_Pay_Type = 'เงินโอน' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END)
        )
        SELECT 
            c.Bil_Shop_ID,
            c.Shop_Name,
			c.Shop_target,
            SUM(c.BilS_Qty_Out) AS Bil_T_Qty,
            SUM(c.Total_Cost) AS BilS_PriceC, 
            SUM(c.Total_Sale) AS Bil_T_PriceS,
            SUM(sale.Bil_Discount) AS Bil_Discount,
            SUM(sale.Bil_T_PriceSNext) AS Bil_T_PriceSNext, 
            (SUM(sale.Bil_T_PriceSNext) - SUM(c.Total_Cost)) AS Profits,
            SUM(c.Cash_money) AS Cash_money,
            SUM(c.Tranfer_money) AS Tranfer_money,
            -- ค่าตอบแทน = กำไร × (เปอร์เซ็น / 100)
	        c.Shop_com_persen,
            (SUM(sale.Bil_T_PriceSNext) - SUM(c.Total_Cost)) * (c.Shop_com_persen / 100.0) AS Commission
        FROM dbo.TB_Bil_Sale sale
        INNER JOIN CostSummary c ON sale.Bil_ID = c.Bil_ID
        GROUP BY 
            c.Bil_Shop_ID, 
            c.Shop_Name,
			c.Shop_target,
            c.Shop_com_persen
        ORDER BY 
            c.Bil_Shop_ID ASC;
                    ", Select_Date)
        Dim selectprofit As DataTable = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)
        ' Rows are cleared and rebuilt on every search, with the grand-total row re-added at the
        ' end.
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To selectprofit.Rows.Count - 1
            'คำนวณเปอร์เซ็นต์กำไร = (ผลกำไร / ต้นทุน) * 100
            Dim profit_pesen As Double = 0.0
            ' Profit percent is against cost, not sales: a profit of 200 on a cost of 1,000 shows
            ' 20.00 %. A shop with zero cost shows 0.00 %.
            If CDbl(selectprofit.Rows(i)("BilS_PriceC")) <> 0 Then ' กันหารด้วย 0
                profit_pesen = (CDbl(selectprofit.Rows(i)("Profits")) / CDbl(selectprofit.Rows(i)("BilS_PriceC"))) * 100
            End If
            Dim RowIndex As Integer = DataGridView1.Rows.Add(
             i + 1,
             selectprofit.Rows(i)("Bil_Shop_ID").ToString,
             selectprofit.Rows(i)("Shop_Name").ToString,
             CDbl(selectprofit.Rows(i)("Shop_target")).ToString("#,##0"),
             CDbl(selectprofit.Rows(i)("Bil_T_Qty")).ToString("#,##0"),
             If(Chk_15 = "1", CDbl(selectprofit.Rows(i)("BilS_PriceC")).ToString("#,##0.00"), "0.00"),
             CDbl(selectprofit.Rows(i)("Bil_T_PriceS")).ToString("#,##0.00"),
             CDbl(selectprofit.Rows(i)("Bil_Discount")).ToString("#,##0.00"),
             CDbl(selectprofit.Rows(i)("Bil_T_PriceSNext")).ToString("#,##0.00"), '//รวมยอดขาย
             CDbl(selectprofit.Rows(i)("Profits")).ToString("#,##0.00"),
             profit_pesen.ToString("#,##0.00") & " %",
             CDbl(selectprofit.Rows(i)("Cash_money")).ToString("#,##0.00"),
             CDbl(selectprofit.Rows(i)("Tranfer_money")).ToString("#,##0.00"),
             CDbl(selectprofit.Rows(i)("Shop_com_persen")).ToString("#,##0.00"),
             CDbl(selectprofit.Rows(i)("Commission")).ToString("#,##0.00"))

            With DataGridView1.Rows(RowIndex)
                .Height = 28
                .Cells(3).Style.BackColor = Color.LightGray
                .Cells(8).Style.ForeColor = Color.Blue
                If CDbl(selectprofit.Rows(i)("Cash_money")) > 0 Then
                    .Cells(11).Style.ForeColor = Color.Green
                    .Cells(11).Style.BackColor = Color.LightGray
                End If
                If CDbl(selectprofit.Rows(i)("Tranfer_money")) > 0 Then
                    .Cells(12).Style.ForeColor = Color.Green
                    .Cells(12).Style.BackColor = Color.LightGray
                End If
                ' Zero or negative profit colours both the profit and the profit-percent cells
                ' red.
                If CDbl(selectprofit.Rows(i)("Profits")) <= 0 Then
                    .Cells(9).Style.ForeColor = Color.Red
                    .Cells(10).Style.ForeColor = Color.Red
                End If
                If CDbl(selectprofit.Rows(i)("Bil_Discount")) > 0 Then
                    .Cells(7).Style.ForeColor = Color.OrangeRed
                End If
            End With

        Next
        '---จำนวน
        Dim t_Qty As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Bil_T_Qty"))
        '---ต้นทุน
        Dim t_costing As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("BilS_PriceC"))
        '---ราคาขาย
        Dim t_Price_sale As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Bil_T_PriceS"))
        '---ส่วนลด
        Dim t_dicount As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Bil_Discount"))
        '---รวมยอดขาย
        Dim t_sale As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Bil_T_PriceSNext"))
        '---ผลกำไร
        Dim t_profit As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Profits"))
        '---เงินสด
        Dim t_Cash_money As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Cash_money"))
        '---โอน
        Dim t_Tranfer_money As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Tranfer_money"))
        'ผลตอบแทน
        Dim t_Commission As Double = selectprofit.AsEnumerable().Sum(Function(r) r.Field(Of Double)("Commission"))
        'ผลกำไร%
        Dim t_profit_persen As Double = 0.0
        ' Total sales minus total profit equals total cost, so this matches the per-row rule:
        ' sales of 1,200 with a profit of 200 give 200 / 1,000 = 20 %.
        If t_sale - t_profit <> 0 Then ' เพื่อเลี่ยงหารด้วย 0
            t_profit_persen = (t_profit / (t_sale - t_profit)) * 100
        End If

        ' The label sits in column 3, so the target column holds text in this row, and column 13
        ' is left blank because a sum of percentages has no meaning.
        Dim Grand_Total_Index As Integer = DataGridView1.Rows.Add(
            "", "", "", "ยอดรวม",
            t_Qty.ToString("#,##0"),
            If(Chk_15 = "1", t_costing.ToString("#,##0.00"), "0.00"),
            t_Price_sale.ToString("#,##0.00"),
            t_dicount.ToString("#,##0.00"),
            t_sale.ToString("#,##0.00"),
            t_profit.ToString("#,##0.00"),
            t_profit_persen.ToString("#,##0.00") & " %",
            t_Cash_money.ToString("#,##0.00"),
            t_Tranfer_money.ToString("#,##0.00"),
            "",
            t_Commission.ToString("#,##0.00"))
        With DataGridView1.Rows(Grand_Total_Index)
            .Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            For c As Integer = 0 To .Cells.Count - 1
                .Cells(c).Style.BackColor = Color.LightGray
            Next

            .Cells(8).Style.ForeColor = Color.Blue
            .Cells(11).Style.ForeColor = Color.Green
            .Cells(12).Style.ForeColor = Color.Green
        End With
        ' Reached only if nothing above throws, which lets the next Activated run a search again.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub


    Private Enum Columns
        _Columns = 8
    End Enum
    ''' <summary>
    ''' Paints only column 8 (net sales) as a progress bar; every other cell keeps the default
    ''' drawing because Handled stays False.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            If e.ColumnIndex <> 8 Then Exit Sub ' เงื่อนไขเสริม ถ้าต้องการระบายเฉพาะ column นี้ (รวมยอดขาย)

            e.Handled = True ' กัน default draw
            ' The bar's 100 % mark is the shop target from column 3 or 30,000, whichever is
            ' larger. The total row's column 3 holds the label text, which fails to parse, so that
            ' row is measured against 30,000.
            Dim total As Double = 30000
            Dim MaxcolumnIndex As Integer = 3

            Dim val As Double
            ' Double.TryParse with the current culture accepts the thousands separators added by
            ' the "#,##0" format, so "45,000" reads as 45000.
            If Double.TryParse(DataGridView1.Rows(e.RowIndex).Cells(MaxcolumnIndex).Value?.ToString(), val) Then
                If val > total Then total = val
            End If

            'ดึงค่ารวมยอดขาย
            Dim profit As Double
            If Not Double.TryParse(DataGridView1.Rows(e.RowIndex).Cells(8).Value?.ToString(), profit) Then profit = 0

            ' คำนวณ % และเตรียมสี
            Dim percentProfit As Double = 0
            If total > 0 Then
                ' Example: sales of 36,000 against a target of 45,000 give 80 %, which falls in
                ' the GreenYellow band; sales of 9,000 against the 30,000 floor give 30 % and
                ' OrangeRed.
                percentProfit = (profit / total) * 100
            End If

            Dim ColorText As Color = Color.Red

            If percentProfit < 25 Then
                ColorText = Color.Red
            ElseIf percentProfit < 50 Then
                ColorText = Color.OrangeRed
            ElseIf percentProfit < 80 Then
                ColorText = Color.Orange
            ElseIf percentProfit < 100 Then
                ColorText = Color.GreenYellow
            Else
                ColorText = Color.LightGreen
            End If
            ' แสดงผลเปอร์เซ็นต์ใน Cell
            M_grid_chart.Bar.PintaDegradado(ColorText, e, CInt(percentProfit), 100, Color.LimeGreen)

        Catch ex As Exception
            'ถ้าเกิด Error จะแสดงสีส้ม
            Dim ColorError As Color = Color.OrangeRed
            ' Any exception while painting falls back to an empty bar, so one bad cell doesn't
            ' stop the grid from drawing.
            M_grid_chart.Bar.PintaDegradado(ColorError, e, 0, 100, Color.Orange)
        End Try
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ' The clicked row's ID and name are kept in the fields, and btn_print_commision later
            ' prints for this shopName. The grand-total row has an empty ID, so it never opens the
            ' menu.
            shopid = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            shopName = DataGridView1.Rows(e.RowIndex).Cells(2).Value

            ' ถ้าในคอลัมน์เดียวใส่ชื่อ "ผลตอบแทน" ให้แสดงปุ่ม
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "ผลตอบแทน" Then
                If shopid <> "" Then
                    ContextMenuStrip1.Show(MousePosition) ' แสดงเมนูตรงตำแหน่งเมาส์
                End If
            End If
        End If
    End Sub
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        Dim formDate As String = M_gn.GetdateStart(DateTimePicker1.Value)
        Dim endDate As String = M_gn.GetdateStart(DateTimePicker2.Value)
        ' This local shopName shadows the field, so this button prints for whatever the combo
        ' shows, including the all-shops entry.
        Dim shopName As String = Txt_Shop_Name.Text
        Print_report_commision(formDate, endDate, shopName)
    End Sub
    Private Sub btn_print_commision_Click(sender As Object, e As EventArgs) Handles btn_print_commision.Click
        Dim formDate As String = M_gn.GetdateStart(DateTimePicker1.Value)
        Dim endDate As String = M_gn.GetdateStart(DateTimePicker2.Value)
        ' Uses the shopName field, which is set only by a click on a grid cell, not the combo
        ' text.
        Print_report_commision(formDate, endDate, shopName)
    End Sub

    Private Sub Print_report_commision(ByVal formDate As String, ByVal endDate As String, ByVal shopName As String)
        Cursor.Current = Cursors.WaitCursor
        ' The date range is read straight from the pickers; the formDate and endDate parameters
        ' are not used in this text.
        Dim Select_Date As String = "sale.Bil_Date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        If shopName <> "ทั้งหมด" Then
            Select_Date &= " AND sh.Shop_Name = '" & shopName.Replace("'", "''") & "'" ' ป้องกัน SQL Injection เบื้องต้น
        End If

        ' The same aggregation as Search_Data, but also grouped by the shop's bank fields so that
        ' the report can print them for each shop.
        M_cd.Sql = String.Format("
         WITH CostSummary AS (
            SELECT 
                sale.Bil_Shop_ID, 
                sh.Shop_Name,
				sh.BankName,
				sh.BookName,
				sh.BookID,
                ISNULL(MIN(sh.Shop_com_persen),0) AS Shop_com_persen,
                sale.Bil_ID, 
                SUM(inout.BilS_Qty_Out) AS BilS_Qty_Out, 
                SUM(inout.BilS_Total_Cost) AS Total_Cost, 
                SUM(inout.BilS_Total_Sale) AS Total_Sale, 
                (CASE WHEN sale.Bil_Pay_Type = 'เงินสด' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END) AS Cash_money,
                (CASE WHEN sale.Bil_Pay_Type = 'เงินโอน' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END) AS Tranfer_money
            FROM dbo.TB_Bil_Sale AS sale
            INNER JOIN dbo.TB_BilS_in_Out AS inout ON sale.Bil_ID = inout.BilS_ID
            INNER JOIN dbo.tb_Shop AS sh ON sale.Bil_Shop_ID = sh.Shop_ID
            WHERE {0}
            GROUP BY 
                sale.Bil_Shop_ID, 
                sh.Shop_Name,
				sh.BankName,
				sh.BookName,
				sh.BookID,
                sale.Bil_ID, 
                (CASE WHEN sale.Bil_Pay_Type = 'เงินสด' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END),
                (CASE WHEN sale.Bil_Pay_Type = 'เงินโอน' 
                      THEN sale.Bil_T_PriceSNext_Vat ELSE 0 END)
        )
        SELECT 
            c.Bil_Shop_ID,
            c.Shop_Name,
			c.BankName,
			c.BookName,
			c.BookID,
            SUM(c.BilS_Qty_Out) AS Bil_T_Qty,
            SUM(c.Total_Cost) AS BilS_PriceC, 
            SUM(c.Total_Sale) AS Bil_T_PriceS,
            SUM(sale.Bil_Discount) AS Bil_Discount,
            SUM(sale.Bil_T_PriceSNext) AS Bil_T_PriceSNext, 
            (SUM(sale.Bil_T_PriceSNext) - SUM(c.Total_Cost)) AS Profits,
            SUM(c.Cash_money) AS Cash_money,
            SUM(c.Tranfer_money) AS Tranfer_money,
            -- ค่าตอบแทน = กำไร × (เปอร์เซ็น / 100)
	        c.Shop_com_persen,
            (SUM(sale.Bil_T_PriceSNext) - SUM(c.Total_Cost)) * (c.Shop_com_persen / 100.0) AS Commission
        FROM dbo.TB_Bil_Sale sale
        INNER JOIN CostSummary c ON sale.Bil_ID = c.Bil_ID
        GROUP BY 
            c.Bil_Shop_ID, 
            c.Shop_Name,
			c.BankName,
			c.BookName,
			c.BookID,
            c.Shop_com_persen
        ORDER BY 
            c.Bil_Shop_ID ASC;
                    ", Select_Date)
        Dim frm As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Dim rpt = New Report_commision_shop()

        Dim cs = New Telerik.Reporting.SqlDataSource()

        ' An empty setting selects Cn_Report, and any other value selects Cn_Report2; the query is
        ' the same either way.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cs.ConnectionString = M_cd.Cn_Report
            cs.SelectCommand = M_cd.Sql

        Else
            cs.ConnectionString = M_cd.Cn_Report2
            cs.SelectCommand = M_cd.Sql
        End If

        Dim Date_formDate As DateTime = DateTimePicker1.Value
        Dim Date_endDate As DateTime = DateTimePicker2.Value

        '-----แปลงเป็น พ.ศ.
        Dim formDate_save As String = Date_formDate.ToString("dd MMM ", System.Globalization.CultureInfo.GetCultureInfo("th-TH")) & (Date_formDate.Year + 543)
        Dim endDate_save As String = Date_endDate.ToString("dd MMM ", System.Globalization.CultureInfo.GetCultureInfo("th-TH")) & (Date_endDate.Year + 543)

        '---ส่่วนหัว
        rpt.txt_formdate.Value = "จาก " & formDate_save & " ถึง " & endDate_save

        rpt.DataSource = cs
        frm.ReportViewer_PrintPreview.ReportSource = rpt
        frm.ReportViewer_PrintPreview.RefreshReport()
        ' ShowDialog blocks until the preview closes, and then the Activated handler of this form
        ' runs Search_Data again.
        frm.ShowDialog()
        Cursor.Current = Cursors.Default
        frm = Nothing

    End Sub

End Class
