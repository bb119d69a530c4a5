''' <summary>
''' Lists pipe sale documents for a date range, optionally narrowed to one customer, one sale status
''' and a free-text match, and starts add, edit, print and layout actions for the chosen sale. Load
''' sets the default filters and builds the grid columns in an order that must match the
''' GridColumnIndex constants. Every search path (activation, search button, Enter key, status pick,
''' reset, customer pick) goes through Search_data_to_dataGridView1, which runs LoadSearchResults
''' under a wait cursor. LoadSearchResults runs one SQL statement that returns sale rows, then
''' monthly subtotal rows, then a grand total row, and stores each row's sale_id in its Tag.
''' CustomerID is shared filter state: zero means no customer filter, get_data_customer sets it and
''' reset clears it. Row actions read the sale id back from the current row's Tag, and summary rows
''' carry zero, so they count as no selection.
''' </summary>
Public Class frmPipeSale_list
    ''' <summary>
    ''' Customer filter used by LoadSearchResults; only values above zero add a customer condition,
    ''' so 0 means all customers.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Positions of the grid columns; each value must equal the order in which SetupDataGridView
    ''' adds the columns (the button column first, then 17 text columns), because rows are filled
    ''' and clicks are matched by these numbers.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const SaleDate As Integer = 2
        Public Const SaleNumber As Integer = 3
        Public Const QuotationNumber As Integer = 4 'อ้างอิงเสนอราคา
        Public Const NextRefNumber As Integer = 5 'อ้างอิง IV
        Public Const CustomerOrderNumber As Integer = 6 'อ้างอิงออเดอร์
        Public Const CustomerShortName As Integer = 7
        Public Const CustomerName As Integer = 8
        Public Const TotalQty As Integer = 9
        Public Const TotalWeightActual As Integer = 10
        Public Const TotalAmount As Integer = 11
        Public Const VatAmount As Integer = 12
        Public Const NetTotal As Integer = 13
        Public Const PaymentType As Integer = 14
        Public Const SaleStatus As Integer = 15
        Public Const CreatedBy As Integer = 16
        Public Const Remark As Integer = 17
    End Class

    Private Sub frmPipeSale_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The default range starts on the first day of the current month and ends on the last day
        ' of the following month, so it always spans two whole calendar months.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))

        ' The status list is loaded with the True argument, and the next line then selects the
        ' same text that LoadSearchResults treats as no status filter.
        SetupComboBox(Combo_sale_status, M_pipe_production_process.GetPipeSaleStatusDisplayItems(True))
        Combo_sale_status.Text = "ทั้งหมด"
        ' The customer box shows the same no-filter text while CustomerID is still 0.
        txt_cus_name.Text = "ทั้งหมด"

        ' Columns are built last; until they exist, Search_data_to_dataGridView1 returns without
        ' querying.
        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' DropDownList limits the user to the supplied items, so the status text always comes from the
    ''' status list that GetPipeSaleStatusCode maps back to a code.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items() As Object)

        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    Private Sub SetupDataGridView()

        With DataGridView1

            ' Clearing first keeps a repeated call from adding a second set of columns, which
            ' would shift every index in GridColumnIndex.
            .Columns.Clear()
            .Font = New Font("Tahoma", 10)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' This grid-wide mode applies to every column added with NotSet; columns given None
            ' keep their fixed width, and AllCells sizes the customer name to its longest value.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True
            .ShowCellToolTips = True

            ' Index 0 (ActionButton). Because UseColumnTextForButtonValue is True, the button
            ' shows the column text rather than the cell value; clicks are handled in
            ' DataGridView1_CellClick.
            Dim btnCol As New DataGridViewButtonColumn
            btnCol.HeaderText = "..."
            btnCol.Name = "ColumnAction"
            btnCol.Text = "..."
            btnCol.UseColumnTextForButtonValue = True
            btnCol.Width = 40
            .Columns.Add(btnCol)

            ' The header texts are shown to users; the column names are not used for lookup
            ' anywhere in this form, since code addresses columns by GridColumnIndex position.
            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ขาย", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSaleNo", "เลขที่ใบขาย", 130, DataGridViewContentAlignment.MiddleCenter, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnQuotationNo", "อ้างอิงเสนอราคา", 140, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnNextRef", "อ้างอิง IV", 140, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerOrderNo", "อ้างอิงออเดอร์", 140, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.AllCells)
            AddTextColumn("ColumnTotalQty", "จำนวนเบิก", 80, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalWeightActual", "น้ำหนักรวม (กก.)", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnTotalAmount", "รวมราคา", 130, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnVatAmount", "ภาษี..", 130, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnNetTotal", "รวมสุทธิ", 130, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnPaymentType", "ชำระเงิน", 130, DataGridViewContentAlignment.MiddleCenter, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะ", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 140, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' The two reference columns can hold several comma-separated numbers, so they get a
            ' fixed width with no wrapping and show only the shortened form from SetReferenceCell;
            ' the header tooltip points users to the double-click list in
            ' DataGridView1_CellDoubleClick.
            For Each colIndex As Integer In {GridColumnIndex.NextRefNumber, GridColumnIndex.CustomerOrderNumber}
                With .Columns(colIndex)
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                    .Width = 140
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DefaultCellStyle.WrapMode = DataGridViewTriState.False
                    .HeaderCell.ToolTipText = "ดับเบิลคลิกที่เลขอ้างอิงเพื่อดูและคัดลอกรายการทั้งหมด"
                End With
            Next

            ' Every column, the button column included, is read-only, so cell values change only
            ' through LoadSearchResults.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)

        End With

    End Sub

    ''' <summary>
    ''' With NotSet the column inherits the grid's DisplayedCells mode, so the given width is only a
    ''' starting value that autosizing may replace; pass None to keep the width fixed.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment, Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)

        Dim newColumn As New DataGridViewTextBoxColumn
        newColumn.Name = name
        newColumn.HeaderText = headerText
        newColumn.AutoSizeMode = autoSizeMode
        newColumn.Width = width
        newColumn.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(newColumn)

    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Runs whenever the form becomes active, including when a modal dialog opened from it closes,
    ''' so the list reloads after adding or editing a sale.
    ''' </summary>
    Private Sub frmPipeSale_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub
    Private Sub Combo_sale_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_sale_status.SelectedIndexChanged
        ' The Focused check skips changes made from code, such as Load and btn_reset setting the
        ' text; reset runs its own search afterwards.
        If Not Combo_sale_status.Focused Then Return
        Search_data_to_dataGridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress

        ' Chr(13) is the Enter key; marking it handled suppresses the key's default handling in
        ' the text box before the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click

        ' Resetting CustomerID to 0 removes the customer condition from the next query; the date
        ' pickers are left unchanged.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"

        txt_search.Text = ""
        Combo_sale_status.Text = "ทั้งหมด"

        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Shared by both create buttons. It uses the default instance of frmPipeSale, clears it, puts
    ''' it in AddNew mode and shows it modally; when it closes, the Activated handler reloads this
    ''' list.
    ''' </summary>
    Private Sub Create_bil()

        With frmPipeSale
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With

    End Sub

    Private Sub btn_create_bil_Click(sender As Object, e As EventArgs) Handles btn_create_bil.Click
        Create_bil()
    End Sub

    Private Sub btn_create_bil2_Click(sender As Object, e As EventArgs) Handles btn_create_bil2.Click
        Create_bil()
    End Sub

    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick

        ' The select form is told which form opened it through FormMode; get_data_customer is
        ' Friend so that the chosen customer can be passed back here.
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeSale_list"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Loads one customer by id, stores its numeric id and name as the active filter, then searches
    ''' again. When no row matches, the previous filter and text stay unchanged and no search runs.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)

        ' Single quotes are doubled so the id stays inside the SQL string literal.
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' CInt needs customer_id to be numeric; the value becomes the integer compared in
        ' LoadSearchResults.
        CustomerID = CInt(dt.Rows(0)("customer_id"))
        txt_cus_name.Text = dt.Rows(0)("customer_name").ToString

        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Entry point for every refresh; the wait cursor is set here and the previous cursor state is
    ''' restored in Finally even when the query throws.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()

        ' LoadSearchResults writes cells by fixed column position, so it must not run before
        ' SetupDataGridView has built the columns.
        If DataGridView1.Columns.Count = 0 Then Return

        Dim previousCursor As Cursor = Cursor.Current
        Dim previousUseWaitCursor As Boolean = UseWaitCursor

        Try
            UseWaitCursor = True
            Cursor.Current = Cursors.WaitCursor

            LoadSearchResults()
        Finally
            UseWaitCursor = previousUseWaitCursor
            Cursor.Current = previousCursor
        End Try
    End Sub

    ''' <summary>
    ''' Builds the WHERE clause in dateCondition, runs one query that returns sale, month and total
    ''' rows, then rebuilds the grid from scratch.
    ''' </summary>
    Private Sub LoadSearchResults()

        ' Despite its name, dateCondition collects the whole WHERE clause; the customer, status
        ' and text conditions are appended to it with AND.
        Dim dateCondition As String =
            "WHERE sale.sale_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
            "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        If CustomerID > 0 Then
            dateCondition &= " AND sale.customer_id = " & CustomerID.ToString()
        End If
        ' Blank text or the all text adds no status condition; any other display text is turned
        ' into its stored status code first, and NULL statuses compare as empty.
        If Combo_sale_status.Text.Trim() <> "" AndAlso Combo_sale_status.Text.Trim() <> "ทั้งหมด" Then
            dateCondition &= " AND ISNULL(sale.sale_status, N'') = N'" & M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text).Replace("'", "''") & "'"
        End If

        ' Quotes are doubled once here, and the same escaped text is reused in every LIKE pattern
        ' below.
        Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")
        If searchText <> "" Then
            ' A match in any one field keeps the sale: sale number, invoice numbers, quotation,
            ' customer order, customer full or short name, or remark. The invoice list (next_ref)
            ' can be filtered here because the clause is inserted after the OUTER APPLY that
            ' defines it.
            dateCondition &=
                vbCrLf & "                AND (" & vbCrLf &
                "                    sale.sale_number LIKE N'%" & searchText & "%'" & vbCrLf &
                "                    OR ISNULL(next_ref.next_ref_number, N'') LIKE N'%" & searchText & "%'" & vbCrLf &
                "                    OR ISNULL(sale.quotation_number, N'') LIKE N'%" & searchText & "%'" & vbCrLf &
                "                    OR ISNULL(sale.customer_order_number, N'') LIKE N'%" & searchText & "%'" & vbCrLf &
                "                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'" & vbCrLf &
                "                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'" & vbCrLf &
                "                    OR ISNULL(sale.sale_remark, N'') LIKE N'%" & searchText & "%'" & vbCrLf &
                "                )" & vbCrLf &
                "            "
        End If

        ' base_data yields one row per sale. Item quantity, weight and amount are summed over the
        ' joined items, while VAT and net total come from the header and are grouped, so they are
        ' counted once per sale. Weight is weight_actual_kg times quantity per item, for example
        ' 2.5 kg x 4 plus 1 kg x 10 gives 20.00.
        M_cd.Sql =
            vbCrLf &
            "         WITH base_data AS" & vbCrLf &
            "                    (" & vbCrLf &
            "                        SELECT" & vbCrLf &
            "                            sale.sale_id," & vbCrLf &
            "                            sale.sale_number," & vbCrLf &
            "                            sale.sale_date," & vbCrLf &
            "                            FORMAT(sale.sale_date, 'dd MMM yy', 'TH') AS sale_date_th," & vbCrLf &
            "                            CONVERT(CHAR(6), sale.sale_date, 112) AS doc_month_key," & vbCrLf &
            "                            FORMAT(sale.sale_date, 'MMM yy', 'th-TH') AS doc_month_th," & vbCrLf &
            "                            ISNULL(sale.quotation_number, N'') AS quotation_number," & vbCrLf &
            "                            ISNULL(sale.customer_order_number, N'') AS customer_order_number," & vbCrLf &
            "                            ISNULL(cus.customer_short_name, N'') AS customer_short_name," & vbCrLf &
            "                            ISNULL(cus.customer_name, N'') AS customer_name," & vbCrLf &
            "                            ISNULL(SUM(itm.quantity), 0) AS total_qty," & vbCrLf &
            "                            ISNULL(SUM(ISNULL(itm.weight_actual_kg, 0) * ISNULL(itm.quantity, 0)), 0) AS total_weight_actual," & vbCrLf &
            "                            ISNULL(SUM(itm.total_amount), 0) AS total_amount," & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & vbTab & "        ISNULL(sale.vat_amount, 0) AS vat_amount," & vbCrLf &
            "                            ISNULL(sale.net_total, 0) AS net_total," & vbCrLf &
            "                            ISNULL(sale.payment_type, N'') AS payment_type," & vbCrLf &
            "                            ISNULL(sale.sale_status, N'') AS sale_status," & vbCrLf &
            "                            ISNULL(sale.created_by, N'') AS created_by," & vbCrLf &
            "                            ISNULL(sale.sale_remark, N'') AS sale_remark," & vbCrLf &
            "                            ISNULL(next_ref.next_ref_number, N'') AS next_ref_number" & vbCrLf &
            "                        FROM tbl_pipe_sale_header sale" & vbCrLf &
            "                        LEFT JOIN tbl_pipe_sale_item itm ON sale.sale_id = itm.sale_id" & vbCrLf &
            "                        LEFT JOIN tbl_pipe_customer cus ON sale.customer_id = cus.customer_id" & vbCrLf &
            "                        OUTER APPLY" & vbCrLf &
            "                        (" & vbCrLf &
            "                            SELECT STUFF((" & vbCrLf &
            "                                SELECT DISTINCT N', ' + ih.iv_number" & vbCrLf &
            "                                FROM tbl_pipe_iv_item ii" & vbCrLf &
            "                                INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id" & vbCrLf &
            "                                WHERE ii.sale_id = sale.sale_id" & vbCrLf &
            "                                  AND ISNULL(ih.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'" & vbCrLf &
            "                                FOR XML PATH(''), TYPE).value('.', 'NVARCHAR(MAX)'), 1, 2, N'') AS next_ref_number" & vbCrLf &
            "                        ) next_ref" & vbCrLf &
            "                        " & dateCondition & vbCrLf &
            "                        GROUP BY" & vbCrLf &
            "                            sale.sale_id, sale.sale_number, sale.sale_date, sale.quotation_number, sale.customer_order_number," & vbCrLf &
            "                            cus.customer_short_name, cus.customer_name, sale.vat_amount, sale.net_total, sale.payment_type," & vbCrLf &
            "                            sale.sale_status, sale.created_by, sale.sale_remark, next_ref.next_ref_number" & vbCrLf &
            "                    )" & vbCrLf &
            "                    SELECT" & vbCrLf &
            "                        0 AS sort_group, sale_id AS sort_id, doc_month_key," & vbCrLf &
            "                        N'DETAIL' AS row_kind," & vbCrLf &
            "                        sale_id, sale_number, sale_date_th, quotation_number, customer_order_number, customer_short_name, customer_name," & vbCrLf &
            "                        total_qty, total_weight_actual, total_amount,vat_amount , net_total, payment_type, sale_status, created_by, sale_remark, next_ref_number" & vbCrLf &
            "                    FROM base_data" & vbCrLf &
            "                    UNION ALL" & vbCrLf &
            "                    SELECT" & vbCrLf &
            "                        1 AS sort_group, 0 AS sort_id, doc_month_key," & vbCrLf &
            "                        N'MONTH' AS row_kind," & vbCrLf &
            "                        0 AS sale_id, N'รวมเดือน ' + MAX(doc_month_th) AS sale_number, N'' AS sale_date_th," & vbCrLf &
            "                        N'' AS quotation_number, N'' AS customer_order_number, N'' AS customer_short_name, N'' AS customer_name," & vbCrLf &
            "                        SUM(total_qty) AS total_qty, SUM(total_weight_actual) AS total_weight_actual, SUM(total_amount) AS total_amount, SUM(vat_amount) AS vat_amount, SUM(net_total) AS net_total," & vbCrLf &
            "                        N'' AS payment_type, N'' AS sale_status, N'' AS created_by, N'' AS sale_remark, N'' AS next_ref_number" & vbCrLf &
            "                    FROM base_data" & vbCrLf &
            "                    GROUP BY doc_month_key" & vbCrLf &
            "                    UNION ALL" & vbCrLf &
            "                    SELECT" & vbCrLf &
            "                        2 AS sort_group, 0 AS sort_id, N'' AS doc_month_key," & vbCrLf &
            "                        N'TOTAL' AS row_kind," & vbCrLf &
            "                        0 AS sale_id, N'รวมทั้งหมด' AS sale_number, N'' AS sale_date_th," & vbCrLf &
            "                        N'' AS quotation_number, N'' AS customer_order_number, N'' AS customer_short_name, N'' AS customer_name," & vbCrLf &
            "                        SUM(total_qty) AS total_qty, SUM(total_weight_actual) AS total_weight_actual, SUM(total_amount) AS total_amount, SUM(vat_amount) AS vat_amount, SUM(net_total) AS net_total," & vbCrLf &
            "                        N'' AS payment_type, N'' AS sale_status, N'' AS created_by, N'' AS sale_remark, N'' AS next_ref_number" & vbCrLf &
            "                    FROM base_data" & vbCrLf &
            "                    ORDER BY sort_group, doc_month_key DESC, sort_id DESC" & vbCrLf &
            "        "

        ' The result columns are read by name below, so the aliases in the query must keep these
        ' names.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Rows are cleared and re-added on each search, so any cell styling from an earlier search
        ' does not carry over.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1

            ' Sale rows sort first (sort_group 0), newest month first and, within a month, highest
            ' sale_id first; month subtotal rows (group 1) follow all sale rows, and the single
            ' total row (group 2) comes last.
            Dim rowIndex As Integer = DataGridView1.Rows.Add
            Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
            Dim rowKind As String = dt.Rows(i)("row_kind").ToString

            row.Height = 28
            ' Summary rows have sale_id 0, so GetSelectedSaleID returns 0 for them and every row
            ' action treats them as no selection.
            row.Tag = CInt(dt.Rows(i)("sale_id"))
            row.Cells(GridColumnIndex.ActionButton).Value = If(rowKind = "DETAIL", "...", "")
            ' Sale rows come before all summary rows, so i + 1 numbers them 1 to n without gaps;
            ' summary rows get no number.
            row.Cells(GridColumnIndex.RowNo).Value = If(rowKind = "DETAIL", (i + 1).ToString, "")
            row.Cells(GridColumnIndex.SaleDate).Value = dt.Rows(i)("sale_date_th").ToString
            row.Cells(GridColumnIndex.SaleNumber).Value = dt.Rows(i)("sale_number").ToString
            row.Cells(GridColumnIndex.SaleNumber).Style.ForeColor = Color.Blue
            row.Cells(GridColumnIndex.QuotationNumber).Value = dt.Rows(i)("quotation_number").ToString
            row.Cells(GridColumnIndex.QuotationNumber).ToolTipText = dt.Rows(i)("quotation_number").ToString
            SetReferenceCell(row.Cells(GridColumnIndex.NextRefNumber), dt.Rows(i)("next_ref_number").ToString)
            SetReferenceCell(row.Cells(GridColumnIndex.CustomerOrderNumber), dt.Rows(i)("customer_order_number").ToString)
            row.Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString
            row.Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString
            row.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString
            row.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString
            ' Even when no sale matches, the total row still returns, because an aggregate with no
            ' GROUP BY yields one row with NULL sums; FormatNumberValue shows those sums as zero.
            row.Cells(GridColumnIndex.TotalQty).Value = FormatNumberValue(dt.Rows(i)("total_qty"), "#,##0")
            row.Cells(GridColumnIndex.TotalWeightActual).Value = FormatNumberValue(dt.Rows(i)("total_weight_actual"), "#,##0.00")
            row.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("total_amount"), "#,##0.00")
            row.Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(dt.Rows(i)("vat_amount"), "#,##0.00")
            row.Cells(GridColumnIndex.NetTotal).Value = FormatNumberValue(dt.Rows(i)("net_total"), "#,##0.00")
            row.Cells(GridColumnIndex.PaymentType).Value = dt.Rows(i)("payment_type").ToString
            ' The stored code is shown as display text here, and ApplySaleStatusColor later maps
            ' that text back to a code to choose its colour.
            row.Cells(GridColumnIndex.SaleStatus).Value = M_pipe_production_process.GetPipeSaleStatusDisplay(dt.Rows(i)("sale_status").ToString)
            row.Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString
            row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("sale_remark").ToString

            If rowKind = "DETAIL" Then
                ApplySaleStatusColor(row)
            Else
                ApplySummaryRowStyle(row, rowKind)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Splits a comma-separated list, trims the parts and drops empty ones. The cell shows the
    ''' first number with a count of the rest, and the tooltip keeps the full list one per line. For
    ''' "IV01, IV03, IV07" the cell shows "IV01 (+2)" and the tooltip has three lines; an empty
    ''' input gives an empty value and tooltip.
    ''' </summary>
    Private Sub SetReferenceCell(cell As DataGridViewCell, referenceText As String)
        Dim references As String() = referenceText.
            Split(","c).
            Select(Function(value) value.Trim()).
            Where(Function(value) value <> "").
            ToArray()
        cell.ToolTipText = String.Join(Environment.NewLine, references)
        cell.Value = If(references.Length > 0, references(0), "")
        If references.Length > 1 Then
            cell.Value = cell.Value.ToString() & " (+" & (references.Length - 1).ToString() & ")"
        End If
    End Sub

    ''' <summary>
    ''' Only the two reference columns respond; the full list is read from the cell tooltip that
    ''' SetReferenceCell filled, so a row with no references opens nothing.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        If e.ColumnIndex <> GridColumnIndex.NextRefNumber AndAlso e.ColumnIndex <> GridColumnIndex.CustomerOrderNumber Then Return

        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        Dim referenceText As String = row.Cells(e.ColumnIndex).ToolTipText
        If String.IsNullOrWhiteSpace(referenceText) Then Return

        Using detailForm As New Form
            ' Cells(3) is the SaleNumber position in GridColumnIndex, so the title pairs the
            ' column header with the sale number, or with the summary label on summary rows.
            detailForm.Text = DataGridView1.Columns(e.ColumnIndex).HeaderText & " - " & row.Cells(3).Value.ToString
            detailForm.StartPosition = FormStartPosition.CenterParent
            detailForm.Size = New Size(640, 450)
            detailForm.MinimizeBox = False
            detailForm.ShowInTaskbar = False

            Using detailTextBox As New TextBox
                detailTextBox.Multiline = True
                detailTextBox.ReadOnly = True
                detailTextBox.WordWrap = False
                detailTextBox.ScrollBars = ScrollBars.Both
                detailTextBox.Dock = DockStyle.Fill
                detailTextBox.Font = DataGridView1.Font
                detailTextBox.Text = referenceText
                detailForm.Controls.Add(detailTextBox)
                ' Shown modally with this form as owner, and both Using blocks dispose the form
                ' and text box once it closes.
                detailForm.ShowDialog(Me)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The TOTAL row gets a grey background and month rows a pale blue one; both are bold, and the
    ''' label colour set during filling is replaced with dark blue.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowKind As String)
        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL", Color.FromArgb(230, 230, 230), Color.FromArgb(245, 248, 255))
        row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        row.Cells(GridColumnIndex.SaleNumber).Style.ForeColor = Color.DarkBlue
    End Sub

    ''' <summary>
    ''' Returns the number formatted with the given pattern. Nothing, DBNull and text that does not
    ''' parse all become 0, because TryParse leaves numberValue at 0 when it fails; for example
    ''' 1234.5 with "#,##0.00" gives "1,234.50".
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D.ToString(formatText)

        Dim numberValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), numberValue)
        Return numberValue.ToString(formatText)
    End Function

    ''' <summary>
    ''' Reads the status display text back to a code: COMPLETED shows green, CANCELLED grey, and
    ''' every other code, including an empty status, red.
    ''' </summary>
    Private Sub ApplySaleStatusColor(row As DataGridViewRow)

        Select Case M_pipe_production_process.GetPipeSaleStatusCode(row.Cells(GridColumnIndex.SaleStatus).Value.ToString)
            Case "COMPLETED"
                row.Cells(GridColumnIndex.SaleStatus).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(GridColumnIndex.SaleStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.SaleStatus).Style.ForeColor = Color.Red
        End Select

    End Sub

    ''' <summary>
    ''' A click on the button column first moves CurrentCell to that row, because GetSelectedSaleID
    ''' and the menu actions read the current row rather than the clicked one.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)

            ' Summary rows carry sale id 0, so clicking their button opens no menu.
            If GetSelectedSaleID() <= 0 Then Return
            ContextMenuStrip1.Show(Cursor.Position)
        End If

    End Sub

    ''' <summary>
    ''' Returns the sale id stored in the current row's Tag, or 0 when there is no current row, no
    ''' Tag or a Tag that is not an integer; callers treat any value of 0 or less as nothing
    ''' selected.
    ''' </summary>
    Private Function GetSelectedSaleID() As Integer

        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing Then Return 0

        Dim saleID As Integer = 0
        Integer.TryParse(DataGridView1.CurrentRow.Tag.ToString(), saleID)
        Return saleID

    End Function

    ''' <summary>
    ''' Opens the shared frmPipeSale instance in Edit mode for the selected sale id; unlike
    ''' Create_bil it does not call Clear_TextBox before showing.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        Dim saleID As Integer = GetSelectedSaleID()
        If saleID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบขาย/เบิกสินค้าที่ต้องการแก้ไข", "แจ้งเตือน")
            Exit Sub
        End If

        With frmPipeSale
            .FormMode = "Edit"
            .EditID = saleID
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Opening is cancelled whenever the current row has no sale id, whatever opened the menu.
        Dim hasSelectedSale As Boolean = GetSelectedSaleID() > 0
        If Not hasSelectedSale Then
            e.Cancel = True
            Return
        End If
        ' The permission is applied each time the menu opens, so btn_edit follows the current
        ' user's rights before any item is clicked.
        M_permiss.ApplyPipeFactoryEditPermission(btn_edit, "3. แก้ไขข้อมูล")

    End Sub

    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click

        Dim saleID As Integer = GetSelectedSaleID()
        If saleID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบขาย/เบิกที่ต้องการพิมพ์", "แจ้งเตือน")
            Exit Sub
        End If

        M_pipe_preview_bill.Fuc_Print_preview_Delivery(saleID)
    End Sub

    ''' <summary>
    ''' Shared by the two price buttons: True prints the delivery document with prices, False
    ''' without, both for the selected sale.
    ''' </summary>
    Private Sub PrintDeliveryWithPriceOption(showPrices As Boolean)

        Dim saleID As Integer = GetSelectedSaleID()
        If saleID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบขาย/เบิกสินค้าที่ต้องการพิมพ์", "แจ้งเตือน")
            Exit Sub
        End If

        M_pipe_preview_bill.Fuc_Print_preview_Delivery_P(saleID, showPrices)

    End Sub

    Private Sub btn_print_preview_bil_price_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil_price.Click
        PrintDeliveryWithPriceOption(True)
    End Sub

    Private Sub btn_print_preview_bil_not_price_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil_not_price.Click
        PrintDeliveryWithPriceOption(False)
    End Sub

    ''' <summary>
    ''' Shared by both report buttons; no filter values from this form are passed to the report
    ''' call.
    ''' </summary>
    Private Sub print_report()
        M_pipe_preview_report.Fuc_Print_ReportPipeSale_list()
    End Sub
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        print_report()
    End Sub

    Private Sub btn_print_report2_Click(sender As Object, e As EventArgs) Handles btn_print_report2.Click
        print_report()
    End Sub

    ''' <summary>
    ''' The layout dialog is given the selected sale id for its preview; this can be 0 when no sale
    ''' row is current.
    ''' </summary>
    Private Sub btn_LayoutSetting_Click(sender As Object, e As EventArgs) Handles btn_LayoutSetting.Click
        Using frm As New frmPipePrintLayoutSetting()
            frm.ReportName = "Print_preview_Delivery_P"
            frm.PreviewID = GetSelectedSaleID()
            frm.ShowDialog(Me)
        End Using
    End Sub

End Class
