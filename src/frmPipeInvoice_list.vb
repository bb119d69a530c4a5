' Lists pipe invoices in a grid with filters for date range, customer, status and free text, and
' opens invoice entry, edit, print and layout dialogs from it. Each search goes through
' Search_data_to_dataGridView1, which guards against re-entry and shows a wait cursor. It then
' calls LoadSearchResults, which builds one SQL query returning invoice rows followed by per-month
' and grand-total rows. RenderSearchResults turns these into styled grid rows, writing cells by
' the fixed positions in GridColumnIndex. Those positions must match the order in which
' SetupDataGridView adds the columns.
Imports System.ComponentModel

Public Class frmPipeInvoice_list
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Customer filter; 0 means all customers. It is set by get_data_customer and cleared by the
    ''' reset button.
    ''' </summary>
    Friend CustomerID As Integer = 0
    ''' <summary>
    ''' While True, form activation does not trigger a reload. It is raised around the customer
    ''' search dialog and the reference popup.
    ''' </summary>
    Private suppressActivationRefresh As Boolean
    ''' <summary>
    ''' Re-entry guard for Search_data_to_dataGridView1, so a search started while another is still
    ''' running is dropped.
    ''' </summary>
    Private isLoadingResults As Boolean
    ''' <summary>
    ''' Bold copy of the grid font, created on the first render and shared by summary rows and
    ''' due-date warnings. It is disposed with the form.
    ''' </summary>
    Private emphasisFont As Font


    ''' <summary>
    ''' Load runs before the first Activated event, so the columns and default filters exist before
    ''' the first search.
    ''' </summary>
    Private Sub frmPipeInvoice_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of this month to the last day of next month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))

        ' Passing True asks the helper for a status list that includes the "all" entry, which is
        ' then selected as the default.
        SetupComboBox(Combo_iv_status, M_pipe_production_process.GetPipeIVStatusDisplayItems(True))
        Combo_iv_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"

        ' Column creation comes last; Search_data_to_dataGridView1 does nothing while the grid has
        ' no columns.
        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' DropDownList style limits the status box to the listed items, so the text always maps to a
    ''' known status display.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Builds all columns in the order that GridColumnIndex expects. The button column comes first
    ''' at index 0, and each text column follows in sequence up to the remark column at index 18.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            ' UseColumnTextForButtonValue shows "..." on every button. CellClick still only opens
            ' the menu for rows that carry an invoice id.
            Dim actionButtonColumn As New DataGridViewButtonColumn()
            actionButtonColumn.HeaderText = "..."
            actionButtonColumn.Name = "ColumnAction"
            actionButtonColumn.Text = "..."
            actionButtonColumn.UseColumnTextForButtonValue = True
            actionButtonColumn.Width = 40
            .Columns.Add(actionButtonColumn)

            ' Columns without an explicit mode keep NotSet and so follow the grid-wide
            ' AutoSizeColumnsMode of None.
            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ IV", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnIVNo", "เลขที่ IV", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnNextRef", "อ้างอิงวางบิล", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSaleNo", "อ้างอิง IS", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnTotalQty", "จำนวนขาย", 80, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalWeightActual", "น้ำหนักรวม (กก.)", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnAmountAfterDiscount", "ยอดรวมสินค้า", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnVatAmount", "ภาษีมูลค่าเพิ่ม", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnNetTotal", "ยอดรวมสุทธิ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnDueDate", "วันครบกำหนด", 95, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDaysRemaining", "วันคงเหลือ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPaymentType", "รูปแบบชำระเงิน", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnStatus", "สถานะบิล", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' Every column is read-only, including the button column. Clicks still raise
            ' CellClick, which drives the actions.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)

            ' Index 5 is the sale reference column. It is fixed at 140 with wrapping off so a
            ' value such as "IS001 (+2)" stays on one line, and its tooltip tells the user to
            ' click it.
            With .Columns(5)
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Width = 140
                .DefaultCellStyle.WrapMode = DataGridViewTriState.False
                .ToolTipText = "คลิกเลขอ้างอิงที่มี (+) เพื่อดูทั้งหมด"
            End With
        End With
    End Sub

    ''' <summary>
    ''' Creates one text column and appends it to DataGridView1, so its index is the number of
    ''' columns added before it.
    ''' </summary>
    Private Sub AddTextColumn(name As String,
                              headerText As String,
                              width As Integer,
                              alignment As DataGridViewContentAlignment,
                              Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim column As New DataGridViewTextBoxColumn()

        column.Name = name
        column.HeaderText = headerText
        column.AutoSizeMode = autoSizeMode
        column.Width = width
        column.DefaultCellStyle.Alignment = alignment

        DataGridView1.Columns.Add(column)
    End Sub

    ''' <summary>
    ''' Every activation reloads the grid, for example after an invoice dialog closes, unless
    ''' suppressActivationRefresh is set.
    ''' </summary>
    Private Sub frmPipeInvoice_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If suppressActivationRefresh Then
            Return
        End If

        Call Search_data_to_dataGridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Reacts only while the combo has focus, so the programmatic Text assignments in Load and
    ''' reset do not start a search.
    ''' </summary>
    Private Sub Combo_iv_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_iv_status.SelectedIndexChanged
        If Combo_iv_status.Focused Then
            Call Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter (character 13) runs the search. Marking the key handled keeps the text box from
        ' processing it further.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Call Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Clears every filter except the date range, then searches again.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_iv_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Shared by both create buttons. It resets the invoice form's fields and puts it in AddNew
    ''' mode before opening it modally.
    ''' </summary>
    Private Sub Create_bil()
        With frmPipeInvoice
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_create_bil_Click(sender As Object, e As EventArgs) Handles btn_create_bil.Click
        Call Create_bil()
    End Sub

    Private Sub btn_create_bil2_Click(sender As Object, e As EventArgs) Handles btn_create_bil2.Click
        Call Create_bil()
    End Sub

    ''' <summary>
    ''' The refresh suppression is undone in Finally, so an exception from the dialog cannot leave
    ''' activation reloads switched off.
    ''' </summary>
    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        suppressActivationRefresh = True
        Try
            With frmPipeCustomer_search_select
                .FormMode = "frmPipeInvoice_list"
                .ShowDialog()
            End With
        Finally
            suppressActivationRefresh = False
        End Try
    End Sub

    ''' <summary>
    ''' Called with a customer id. On a match it stores the numeric id as the filter, shows the
    ''' name, and reloads. An unknown id leaves the current filter as it is.
    ''' </summary>
    Friend Sub get_data_customer(ByVal CUS_ID As String)
        ' Single quotes are doubled so the id text cannot break out of the string literal.
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
        If DT.Rows.Count = 0 Then Exit Sub

        CustomerID = CInt(DT.Rows(0)("customer_id"))
        txt_cus_name.Text = DT.Rows(0)("customer_name").ToString
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Entry point for every reload path: activation, the buttons, Enter, the status change and
    ''' customer selection.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        ' Searching is skipped until SetupDataGridView has built the columns, because rendering
        ' writes cells by fixed column index.
        If DataGridView1.Columns.Count = 0 Then
            Exit Sub
        End If

        If isLoadingResults Then
            Exit Sub
        End If

        ' The current cursor and UseWaitCursor are saved first so the Finally block can put them
        ' back exactly as they were, even when the query fails.
        Dim previousCursor As Cursor = System.Windows.Forms.Cursor.Current
        Dim previousWaitCursor As Boolean = UseWaitCursor

        ' The guard is cleared in Finally, so a failed load does not block later searches.
        isLoadingResults = True
        Try
            UseWaitCursor = True
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Call LoadSearchResults()
        Finally
            isLoadingResults = False
            UseWaitCursor = previousWaitCursor
            System.Windows.Forms.Cursor.Current = previousCursor
        End Try
    End Sub

    ''' <summary>
    ''' Builds the WHERE clause from the filters and runs a single query. The query returns detail
    ''' rows, one summary row per month, and one grand-total row, already in display order.
    ''' </summary>
    Private Sub LoadSearchResults()
        ' Both ends of the date range pass through GetdateStart before being embedded, and BETWEEN
        ' includes both ends.
        Dim whereSql As String = "WHERE iv.iv_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        If CustomerID > 0 Then
            whereSql &= " AND iv.customer_id = " & CustomerID.ToString
        End If

        ' Blank or "ทั้งหมด" means no status filter. Otherwise the display text is mapped back to
        ' the stored status code and compared with NULL treated as empty.
        If Combo_iv_status.Text.Trim <> "" AndAlso Combo_iv_status.Text.Trim <> "ทั้งหมด" Then
            whereSql &= " AND ISNULL(iv.iv_status, N'') = N'" & M_pipe_production_process.GetPipeIVStatusCode(Combo_iv_status.Text).Replace("'", "''") & "'"
        End If

        ' Quotes are doubled once here because the same text is reused in all five LIKE clauses.
        Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")

        ' A non-empty search term matches if it appears anywhere in the invoice number, sale
        ' number, customer name, short name or remark.
        If searchText <> "" Then
            whereSql &= "
                AND (
                    iv.iv_number LIKE N'%" & searchText & "%'
                    OR ISNULL(iv.sale_number, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(iv.iv_remark, N'') LIKE N'%" & searchText & "%'
                )"
        End If

        ' base_data collapses the LEFT JOIN on items to one row per invoice, summing quantity,
        ' weight and item amount. Invoice-level discount, VAT and net total come from the header.
        ' days_remaining is DATEDIFF from today to the due date, so a due date three days ahead
        ' gives 3 and yesterday gives -1. doc_month_key is the first six characters of style 112,
        ' which gives yyyyMM and sorts chronologically as text. OUTER APPLY joins the distinct
        ' non-cancelled billing numbers with ", ", and STUFF removes the leading two characters.
        ' The month rows group base_data by doc_month_key. The total row has no GROUP BY, so it
        ' appears even when nothing matches, with NULL sums. Sorting by sort_group puts all detail
        ' rows first (newest month and highest id first), then the month rows, then the total.
        M_cd.Sql = "
            WITH base_data AS
            (
                SELECT
                    iv.iv_id,
                    iv.iv_number,
                    iv.iv_date,
                    FORMAT(iv.iv_date, 'dd MMM yy', 'TH') AS iv_date_th,
                    FORMAT(iv.due_date, 'dd MMM yy', 'TH') AS due_date_th,
                    CASE
                        WHEN iv.due_date IS NULL THEN NULL
                        ELSE DATEDIFF(DAY, CAST(GETDATE() AS DATE), CAST(iv.due_date AS DATE))
                    END AS days_remaining,
                    CONVERT(CHAR(6), iv.iv_date, 112) AS doc_month_key,
                    FORMAT(iv.iv_date, 'MMM yy', 'th-TH') AS doc_month_th,
                    ISNULL(iv.sale_number, N'') AS sale_number,
                    CASE
                        WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
                        WHEN ISNULL(cus.customer_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'')
                        ELSE ISNULL(cus.customer_short_name, N'')
                    END AS customer_display,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(SUM(itm.quantity), 0) AS total_qty,
                    ISNULL(SUM(ISNULL(itm.weight_actual_kg, 0)), 0) AS total_weight_actual,
                    ISNULL(SUM(itm.total_amount), 0) AS total_amount,
				    ISNULL(iv.discount_amount, 0) AS discount_amount,
			        ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
				    ISNULL(iv.vat_amount, 0) AS vat_amount,
                    ISNULL(iv.net_total, 0) AS net_total,
                    ISNULL(iv.payment_type, N'') AS payment_type,
                    ISNULL(iv.iv_status, N'') AS iv_status,
                    ISNULL(iv.created_by, N'') AS created_by,
                    ISNULL(iv.iv_remark, N'') AS iv_remark,
                    ISNULL(next_ref.next_ref_number, N'') AS next_ref_number
                FROM tbl_pipe_iv_header iv
                LEFT JOIN tbl_pipe_iv_item itm ON iv.iv_id = itm.iv_id
                LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
                OUTER APPLY
                (
                    SELECT STUFF((
                        SELECT DISTINCT N', ' + bh.billing_number
                        FROM tbl_pipe_billing_item bi
                        INNER JOIN tbl_pipe_billing_header bh ON bi.billing_id = bh.billing_id
                        WHERE bi.iv_id = iv.iv_id
                          AND ISNULL(bh.billing_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                        FOR XML PATH(''), TYPE).value('.', 'NVARCHAR(MAX)'), 1, 2, N'') AS next_ref_number
                ) next_ref
                " & whereSql & "
                GROUP BY
                    iv.iv_id, iv.iv_number, iv.iv_date, iv.sale_number,
                    iv.due_date,
                    cus.customer_short_name, cus.customer_name, iv.discount_amount, iv.amount_after_discount, iv.vat_amount, iv.net_total, iv.payment_type,
                    iv.iv_status, iv.created_by, iv.iv_remark, next_ref.next_ref_number
            )
            SELECT
                0 AS sort_group, iv_id AS sort_id, doc_month_key,
                N'DETAIL' AS row_kind,
                iv_id, iv_number, iv_date_th, sale_number, customer_display, customer_short_name, customer_name,
                due_date_th, days_remaining,
                total_qty, total_weight_actual, total_amount, discount_amount, amount_after_discount, vat_amount, net_total,
                payment_type, iv_status, created_by, iv_remark, next_ref_number
            FROM base_data
            UNION ALL
            SELECT
                1 AS sort_group, 0 AS sort_id, doc_month_key,
                N'MONTH' AS row_kind,
                0 AS iv_id, N'รวมเดือน ' + MAX(doc_month_th) AS iv_number, N'' AS iv_date_th,
                N'' AS sale_number, N'' AS customer_display, N'' AS customer_short_name, N'' AS customer_name,
                N'' AS due_date_th, NULL AS days_remaining,
                SUM(total_qty) AS total_qty, SUM(total_weight_actual) AS total_weight_actual, SUM(total_amount) AS total_amount, SUM(discount_amount) AS discount_amount,
                SUM(amount_after_discount) AS amount_after_discount, SUM(vat_amount) AS vat_amount, SUM(net_total) AS net_total,
                N'' AS payment_type, N'' AS iv_status, N'' AS created_by, N'' AS iv_remark, N'' AS next_ref_number
            FROM base_data
            GROUP BY doc_month_key
            UNION ALL
            SELECT
                2 AS sort_group, 0 AS sort_id, N'' AS doc_month_key,
                N'TOTAL' AS row_kind,
                0 AS iv_id, N'รวมทั้งหมด' AS iv_number, N'' AS iv_date_th,
                N'' AS sale_number, N'' AS customer_display, N'' AS customer_short_name, N'' AS customer_name,
                N'' AS due_date_th, NULL AS days_remaining,
                SUM(total_qty) AS total_qty, SUM(total_weight_actual) AS total_weight_actual, SUM(total_amount) AS total_amount, SUM(discount_amount) AS discount_amount,
                SUM(amount_after_discount) AS amount_after_discount, SUM(vat_amount) AS vat_amount, SUM(net_total) AS net_total,
                N'' AS payment_type, N'' AS iv_status, N'' AS created_by, N'' AS iv_remark, N'' AS next_ref_number
            FROM base_data
            ORDER BY sort_group, doc_month_key DESC, sort_id DESC
        "

        ' The DataTable is handed straight to RenderSearchResults, which replaces the grid's
        ' contents.
        Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
        RenderSearchResults(DT)
    End Sub

    ''' <summary>
    ''' Builds all grid rows in memory first, then swaps them into the grid in one AddRange call, so
    ''' the grid is cleared and refilled only once per search.
    ''' </summary>
    Private Sub RenderSearchResults(ByVal dt As DataTable)
        Dim RowsList As New System.Collections.Generic.List(Of DataGridViewRow)(dt.Rows.Count)

        ' Created lazily on the first render, because it copies whatever font the grid has at that
        ' moment.
        If emphasisFont Is Nothing Then
            emphasisFont = New Font(DataGridView1.Font, FontStyle.Bold)
        End If

        ' Each cell is addressed through GridColumnIndex, so these assignments depend on the
        ' column order set up in SetupDataGridView.
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim row As New DataGridViewRow()
            row.CreateCells(DataGridView1)
            row.Height = 28

            Dim rowKind As String = dt.Rows(i)("row_kind").ToString()
            ' The row Tag holds iv_id. Summary rows carry 0, which GetSelectedIVID treats as "no
            ' invoice", so menus and edits ignore them.
            row.Tag = CInt(dt.Rows(i)("iv_id"))
            row.Cells(GridColumnIndex.ActionButton).Value = If(rowKind = "DETAIL", "...", "")
            ' Row numbers use the table index plus one. Detail rows always come first in the
            ' query's order, so they are numbered 1..n without gaps, and summary rows stay blank.
            row.Cells(GridColumnIndex.RowNo).Value = If(rowKind = "DETAIL", (i + 1).ToString, "")
            row.Cells(GridColumnIndex.IVDate).Value = dt.Rows(i)("iv_date_th").ToString
            row.Cells(GridColumnIndex.IVNumber).Value = dt.Rows(i)("iv_number").ToString
            row.Cells(GridColumnIndex.IVNumber).Style.ForeColor = Color.Blue
            row.Cells(GridColumnIndex.NextRefNumber).Value = dt.Rows(i)("next_ref_number").ToString
            ' Sale references may hold several comma-separated values; SetReferenceCell shows the
            ' first one plus a count.
            SetReferenceCell(row.Cells(GridColumnIndex.SaleNumber), dt.Rows(i)("sale_number").ToString)
            row.Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString
            row.Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString
            row.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString
            row.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString
            row.Cells(GridColumnIndex.TotalQty).Value = FormatNumberValue(dt.Rows(i)("total_qty"), "#,##0.##")
            row.Cells(GridColumnIndex.TotalWeightActual).Value = FormatNumberValue(dt.Rows(i)("total_weight_actual"), "#,##0.00")
            ' The "TotalAmount" cell shows amount_after_discount, the header's post-discount
            ' figure, not the summed item amount.
            row.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("amount_after_discount"), "#,##0.00")
            row.Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(dt.Rows(i)("vat_amount"), "#,##0.00")
            row.Cells(GridColumnIndex.NetTotal).Value = FormatNumberValue(dt.Rows(i)("net_total"), "#,##0.00")
            row.Cells(GridColumnIndex.DueDate).Value = dt.Rows(i)("due_date_th").ToString
            ' The formatted text is shown, and the raw day count is kept in the cell Tag next to
            ' it.
            row.Cells(GridColumnIndex.DaysRemaining).Value = FormatDaysRemaining(dt.Rows(i)("days_remaining"), dt.Rows(i)("iv_status").ToString)
            row.Cells(GridColumnIndex.DaysRemaining).Tag = dt.Rows(i)("days_remaining")
            row.Cells(GridColumnIndex.PaymentType).Value = dt.Rows(i)("payment_type").ToString
            row.Cells(GridColumnIndex.IVStatus).Value = M_pipe_production_process.GetPipeIVStatusDisplay(dt.Rows(i)("iv_status").ToString)
            row.Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString
            row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("iv_remark").ToString

            ' Status colours and due-date warnings only make sense for invoices. MONTH and TOTAL
            ' rows get the summary style instead.
            If rowKind = "DETAIL" Then
                ApplyStatusColor(row)
                ApplyDueDateWarning(row, dt.Rows(i)("days_remaining"))
            Else
                ApplySummaryRowStyle(row, rowKind)
            End If

            RowsList.Add(row)
        Next

        ' Clear and AddRange run inside Suspend/ResumeLayout, and the Finally block makes sure
        ' layout resumes even if adding rows throws.
        DataGridView1.SuspendLayout()
        Try
            DataGridView1.Rows.Clear()
            If RowsList.Count > 0 Then
                DataGridView1.Rows.AddRange(RowsList.ToArray)
            End If
            ' Columns 6 and 7 (short name and customer name) are fitted to their content after the
            ' new rows are in place.
            DataGridView1.AutoResizeColumn(6, DataGridViewAutoSizeColumnMode.AllCells)
            DataGridView1.AutoResizeColumn(7, DataGridViewAutoSizeColumnMode.AllCells)
        Finally
            DataGridView1.ResumeLayout()
        End Try

        DataGridView1.Invalidate()
    End Sub

    ''' <summary>
    ''' TOTAL rows get a grey background and MONTH rows a pale blue one. Both use the bold emphasis
    ''' font, and the label in the IV number column turns dark blue.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(ByVal row As DataGridViewRow, ByVal rowKind As String)
        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL", Color.FromArgb(230, 230, 230), Color.FromArgb(245, 248, 255))
        row.DefaultCellStyle.Font = emphasisFont
        row.Cells(GridColumnIndex.IVNumber).Style.ForeColor = Color.DarkBlue
    End Sub

    Private Sub ApplyStatusColor(ByVal row As DataGridViewRow)
        ' The cell holds display text, so it is mapped back to a status code. Any code not listed,
        ' including an empty one, is shown in red.
        Select Case M_pipe_production_process.GetPipeIVStatusCode(row.Cells(GridColumnIndex.IVStatus).Value.ToString())
            Case "PAID"
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Blue
                ' For paid invoices the days cell is also blue. ApplyDueDateWarning skips PAID
                ' rows, so this colour is not overridden.
                row.Cells(GridColumnIndex.DaysRemaining).Style.ForeColor = Color.Blue
            Case "COMPLETED"
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    ''' <summary>
    ''' Turns the day count into Thai text: -5 gives "เกิน 5 วัน", 0 gives "ครบกำหนดวันนี้", and 3
    ''' gives "อีก 3 วัน".
    ''' </summary>
    Private Function FormatDaysRemaining(ByVal value As Object, ByVal ivStatus As String) As String
        ' Paid status is checked before the NULL test, so a paid invoice shows the paid label even
        ' without a due date.
        If M_pipe_production_process.GetPipeIVStatusCode(ivStatus) = "PAID" Then
            Return "รับชำระแล้ว"
        End If

        ' Rows with no due date, including summary rows whose days_remaining is NULL, show an
        ' empty cell.
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If

        Dim daysRemaining As Integer = 0
        If Not Integer.TryParse(value.ToString(), daysRemaining) Then
            Return ""
        End If

        If daysRemaining < 0 Then
            Return "เกิน " & Math.Abs(daysRemaining).ToString & " วัน"
        ElseIf daysRemaining = 0 Then
            Return "ครบกำหนดวันนี้"
        End If

        Return "อีก " & daysRemaining.ToString & " วัน"
    End Function

    ''' <summary>
    ''' Highlights the due date and days cells of unpaid, non-cancelled invoices that are overdue or
    ''' due within three days.
    ''' </summary>
    Private Sub ApplyDueDateWarning(ByVal row As DataGridViewRow, ByVal value As Object)
        If value Is Nothing OrElse IsDBNull(value) Then
            Exit Sub
        End If

        Dim statusCode As String = M_pipe_production_process.GetPipeIVStatusCode(row.Cells(GridColumnIndex.IVStatus).Value.ToString())
        ' Cancelled and paid invoices never get a warning, however far past due they are.
        If statusCode = "CANCELLED" OrElse statusCode = "PAID" Then
            Exit Sub
        End If

        Dim daysRemaining As Integer = 0
        If Not Integer.TryParse(value.ToString(), daysRemaining) Then
            Exit Sub
        End If

        Dim warningColor As Color = Color.Empty

        ' The cases are tested in order: -10 gives DarkRed, -3 and 0 give Red, 2 gives Orange, and
        ' 4 or more exits with no styling.
        Select Case daysRemaining
            Case Is <= -7
                warningColor = Color.DarkRed
            Case -6 To -1
                warningColor = Color.Red
            Case 0
                warningColor = Color.Red
            Case 1 To 3
                warningColor = Color.Orange
            Case Else
                Exit Sub
        End Select

        ' SelectionForeColor is set as well, so the warning colour stays visible when the row is
        ' selected.
        For Each cellIndex As Integer In {GridColumnIndex.DueDate, GridColumnIndex.DaysRemaining}
            With row.Cells(cellIndex).Style
                .ForeColor = warningColor
                .SelectionForeColor = warningColor
                .Font = emphasisFont
            End With
        Next
    End Sub

    ''' <summary>
    ''' NULL becomes zero, so the total row of an empty result shows "0.00" rather than a blank.
    ''' Text that cannot be parsed also becomes 0.
    ''' </summary>
    Private Function FormatNumberValue(ByVal value As Object, ByVal formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D.ToString(formatText)
        End If

        Dim number As Decimal = 0D
        ' If parsing fails, TryParse leaves number at 0, so the format below still produces a
        ' value.
        Decimal.TryParse(value.ToString(), number)
        Return number.ToString(formatText)
    End Function

    ''' <summary>
    ''' Splits a comma-separated reference list, trims each entry and drops empty ones. "IS001,
    ''' IS002, IS003" shows as "IS001 (+2)" in blue, and the tooltip lists all three on separate
    ''' lines.
    ''' </summary>
    Private Sub SetReferenceCell(ByVal cell As DataGridViewCell, ByVal referenceText As String)
        Dim referenceValues As String()
        referenceValues = referenceText.Split(","c _
                                                       ).Select(Function(value)
                                                                    Return value.Trim()
                                                                End Function).Where(Function(value)
                                                                                        Return value <> ""
                                                                                    End Function).ToArray()

        cell.ToolTipText = String.Join(Environment.NewLine, referenceValues)
        ' An empty or all-comma input leaves no values, so the cell shows an empty string and the
        ' tooltip is empty.
        cell.Value = If(referenceValues.Length > 0, referenceValues(0), "")
        cell.Style.WrapMode = DataGridViewTriState.[False]

        ' The suffix counts the references that are hidden; a single reference gets no suffix and
        ' keeps the default colour.
        If referenceValues.Length > 1 Then
            cell.Value = cell.Value.ToString() & " (+" & (referenceValues.Length - 1).ToString() & ")"
            cell.Style.ForeColor = Color.Blue
        End If
    End Sub

    ''' <summary>
    ''' Opens a read-only text window listing every reference of the clicked sale cell. It reads the
    ''' list from the tooltip that SetReferenceCell built.
    ''' </summary>
    Private Sub ShowSaleReferences(ByVal e As DataGridViewCellEventArgs)
        If e.RowIndex < 0 OrElse e.ColumnIndex <> GridColumnIndex.SaleNumber Then
            Exit Sub
        End If

        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        Dim reportText As String = row.Cells(e.ColumnIndex).ToolTipText

        ' The tooltip contains a newline only when there are at least two references, so single
        ' references open nothing.
        If String.IsNullOrWhiteSpace(reportText) OrElse Not reportText.Contains(Environment.NewLine) Then
            Exit Sub
        End If

        ' The window and text box are created in Using blocks, so both are disposed when the modal
        ' dialog closes.
        Using frm As New Form()
            frm.Text = DataGridView1.Columns(e.ColumnIndex).HeaderText & " - " & row.Cells(GridColumnIndex.IVNumber).Value.ToString()
            frm.StartPosition = FormStartPosition.CenterParent
            frm.Size = New Size(640, 450)
            frm.MinimizeBox = False
            frm.ShowInTaskbar = False

            Using txtReport As New TextBox()
                txtReport.Multiline = True
                txtReport.ReadOnly = True
                txtReport.WordWrap = False
                txtReport.ScrollBars = ScrollBars.Both
                txtReport.Dock = DockStyle.Fill
                txtReport.Font = DataGridView1.Font
                txtReport.Text = reportText

                frm.Controls.Add(txtReport)

                ' Refresh is suppressed while the popup is open so that activation does not reload
                ' the grid underneath it.
                suppressActivationRefresh = True
                Try
                    frm.ShowDialog(Me)
                Finally
                    suppressActivationRefresh = False
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Header clicks (index -1) are ignored. Sale cells open the reference list, and the button
    ''' column opens the action menu.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
            Exit Sub
        End If

        If e.ColumnIndex = GridColumnIndex.SaleNumber Then
            ShowSaleReferences(e)
            Exit Sub
        End If

        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            ' The clicked cell becomes current first, because GetSelectedIVID reads CurrentRow.
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ' The menu is shown at the mouse position, and only for rows whose Tag holds an
            ' invoice id, so summary rows get nothing.
            If GetSelectedIVID() > 0 Then
                ContextMenuStrip1.Show(System.Windows.Forms.Cursor.Position)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the invoice id of the current row. It returns 0 when there is no row or Tag, for
    ''' summary rows, or when the Tag text does not parse.
    ''' </summary>
    Private Function GetSelectedIVID() As Integer
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing Then
            Return 0
        End If

        Dim ivId As Integer = 0
        Integer.TryParse(DataGridView1.CurrentRow.Tag.ToString(), ivId)
        Return ivId
    End Function

    ''' <summary>
    ''' Opens the invoice form in Edit mode for the selected invoice. It warns instead when a
    ''' summary row or no row is current.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        Dim selectedIVID As Integer = GetSelectedIVID()
        If selectedIVID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบแจ้งหนี้ที่ต้องการแก้ไข", "แจ้งเตือน")
            Exit Sub
        End If

        With frmPipeInvoice
            .FormMode = "Edit"
            .EditID = selectedIVID
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' The menu is cancelled when no invoice row is current. Otherwise the edit permission is
    ''' applied to btn_edit before the menu appears.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If GetSelectedIVID() <= 0 Then
            e.Cancel = True
            Exit Sub
        End If

        M_permiss.ApplyPipeFactoryEditPermission(btn_edit, "3. แก้ไขข้อมูล")
    End Sub

    ''' <summary>
    ''' Previews the selected invoice by id, and warns when no invoice row is current.
    ''' </summary>
    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click
        Dim selectedIVID As Integer = GetSelectedIVID()
        If selectedIVID <= 0 Then
            M_cd.msg_confirm("Please select invoice before print", "แจ้งเตือน")
            Exit Sub
        End If

        M_pipe_preview_bill.Fuc_Print_preview_Invoice(selectedIVID)

    End Sub

    ''' <summary>
    ''' Both report buttons run the same list report.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click, btn_print_report2.Click
        M_pipe_preview_report.Fuc_Print_ReportPipeInvoice_list()
    End Sub

    ''' <summary>
    ''' Opens the print layout settings for the invoice preview. PreviewID is 0 when no invoice row
    ''' is current.
    ''' </summary>
    Private Sub btn_LayoutSetting_Click(sender As Object, e As EventArgs) Handles btn_LayoutSetting.Click
        With frmPipePrintLayoutSetting
            .ReportName = "Print_preview_Invoice"
            .PreviewID = GetSelectedIVID()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Releases the shared bold font created in RenderSearchResults; the check covers forms that
    ''' never rendered results.
    ''' </summary>
    Private Sub InvoiceList_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If emphasisFont IsNot Nothing Then
            emphasisFont.Dispose()
            emphasisFont = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Fixed grid column positions. Each constant must equal the position at which
    ''' SetupDataGridView adds its column: the button column at 0, then the text columns in the
    ''' order they are added.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const IVDate As Integer = 2
        Public Const IVNumber As Integer = 3
        Public Const NextRefNumber As Integer = 4
        Public Const SaleNumber As Integer = 5
        Public Const CustomerShortName As Integer = 6
        Public Const CustomerName As Integer = 7
        Public Const TotalQty As Integer = 8
        Public Const TotalWeightActual As Integer = 9
        Public Const TotalAmount As Integer = 10
        Public Const VatAmount As Integer = 11
        Public Const NetTotal As Integer = 12
        Public Const DueDate As Integer = 13
        Public Const DaysRemaining As Integer = 14
        Public Const PaymentType As Integer = 15
        Public Const IVStatus As Integer = 16
        Public Const CreatedBy As Integer = 17
        Public Const Remark As Integer = 18
    End Class
End Class
