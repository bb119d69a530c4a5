' Lists pipe receiving documents from the database in a grid, filtered by date range, keyword,
' supplier and receive type, with a subtotal row after each month and one grand-total row at the
' end. Every filter change, the Activated event and the search controls all go through
' Search_data_to_dataGridView1, which rebuilds the WHERE text, runs one SQL query and refills the
' grid row by row. Bill rows carry their receive id in the row Tag. The edit and print actions
' read that Tag back through GetSelectedReceiveID, so summary rows, which have no Tag, can never
' be edited or printed.
Imports System.ComponentModel

Public Class frmPipeReceiveList

    ''' <summary>
    ''' Column positions in the order SetupDataGridView adds the columns; the fill loop in
    ''' Search_data_to_dataGridView1 writes cells by the same literal numbers, so a column added or
    ''' moved must be changed in all three places.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ReceiveDate As Integer = 2
        Public Const ReceiveNumber As Integer = 3
        Public Const ReceiveType As Integer = 4
        Public Const SupplierName As Integer = 5
        Public Const TotalQty As Integer = 6
        Public Const TotalWeightActual As Integer = 7
        Public Const TotalCost As Integer = 8
        Public Const DiscountAmount As Integer = 9
        Public Const AmountAfterDiscount As Integer = 10
        Public Const VatType As Integer = 11
        Public Const VatAmount As Integer = 12
        Public Const NetTotal As Integer = 13
        Public Const ReceiveStatus As Integer = 14
        Public Const PaymentContext As Integer = 15
        Public Const SupplierInvoiceNo As Integer = 16
        Public Const SupplierInvoiceDate As Integer = 17
        Public Const SupplierTaxInvoiceNo As Integer = 18
        Public Const SupplierTaxInvoiceDate As Integer = 19
        Public Const CreditDays As Integer = 20
        Public Const DueDate As Integer = 21
        Public Const CreatedBy As Integer = 22
        Public Const Remark As Integer = 23
    End Class

    ''' <summary>
    ''' DropDownList style allows only listed items, so a later assignment to Text selects an item
    ''' only if it matches one of them exactly.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        With combo
            .Items.Clear()
            .Items.AddRange(items)
            .DropDownStyle = ComboBoxStyle.DropDownList
        End With
    End Sub

    Private Sub frmPipeReceiveList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts the filter on the whole current month; the first search runs from the Activated
        ' event that follows Load, not from here.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth((Today))


        SetupComboBox(Combo_receive_type, New Object() {"รับจากการผลิต", "ปรับเพิ่มจำนวน", "ซื้อสินค้า", "รับคืนจากลูกค้า", "รับโอนระหว่างคลัง", "ทั้งหมด"})
        ' Setting Text here raises SelectedIndexChanged, but the combo is not focused during Load,
        ' so its handler does not search yet.
        If Combo_receive_type.Items.Count > 0 Then Combo_receive_type.Text = "ทั้งหมด"


        ' The grid columns must exist before any search fills cells by index.
        SetupDataGridView()
    End Sub

    Friend Sub get_data_supplier(SPL_ID As String)
        ' Single quotes in the id are doubled so the value stays inside the SQL literal.
        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_supplier Where supplier_id='" & SPL_ID.Replace("'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' An unknown supplier id leaves both the name box and the grid as they were.
        If dt.Rows.Count = 0 Then Exit Sub
        txt_suppiler_Name.Text = dt.Rows(0).Item("supplier_name").ToString

        ' The search filters by the supplier name text, not the id, so the name must be set before
        ' this call.
        Search_data_to_dataGridView1()
    End Sub
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' Opens the default instance of the supplier picker modally; FormMode tells it which form
        ' called it.
        With frmPipeSuppiler_search_select
            .FormMode = "frmPipeReceiveList"
            .ShowDialog()
        End With
    End Sub
    Private Sub Combo_receive_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_receive_type.SelectedIndexChanged
        ' Only a change made by the user triggers a search, because programmatic assignments to
        ' Text such as the one in Load happen while the combo is unfocused.
        If Combo_receive_type.Focused = True Then
            Search_data_to_dataGridView1()
        End If

    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' This text is the same value the search treats as "no supplier filter", so it clears only
        ' the supplier condition; the dates, keyword and type stay as they are.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Columns are cleared first so a second call rebuilds the layout instead of appending
    ''' duplicate columns.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' DisplayedCells sizes columns to visible content; the money columns below opt out
            ' with AutoSizeMode None so they keep their fixed width of 140.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            .AllowUserToOrderColumns = True

            ' Column 0 is the action button that opens the context menu;
            ' UseColumnTextForButtonValue shows "..." on every button regardless of cell value.
            Dim colAction As New DataGridViewButtonColumn
            colAction.HeaderText = "..."
            colAction.Name = "ColumnAction"
            colAction.Text = "..."
            colAction.UseColumnTextForButtonValue = True
            colAction.Width = 40
            colAction.FillWeight = 40
            .Columns.Add(colAction)

            AddTextColumn("ColumnNo", "ลำดับ", 40, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่รับ", 55, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnReceiveNo", "เลขที่ใบรับ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnType", "ประเภทรับเข้า", 130, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnSupplier", "ผู้จำหน่าย", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnQty", "จำนวน", 60, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnWeight", "น้ำหนักจริง", 110, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnCost", "มูลค่ารวม", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnDiscountAmount", "ส่วนลดท้ายบิล", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnAmountAfterDiscount", "ยอดหลังส่วนลด", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnVatType", "ประเภทภาษี", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnVatAmount", "ภาษี", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnNetTotal", "รวมสุทธิ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะเอกสาร", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPayment", "การชำระเงิน", 150, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnSupplierInvoiceNo", "เลขที่แจ้งหนี้", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnSupplierInvoiceDate", "วันที่แจ้งหนี้", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSupplierTaxInvoiceNo", "เลขที่ใบกำกับ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnSupplierTaxInvoiceDate", "วันที่ใบกำกับ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreditDays", "เครดิต", 70, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDueDate", "ครบกำหนด", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 200, DataGridViewContentAlignment.MiddleLeft)

            ' Freezing the button and row-number columns keeps them visible while the wide grid
            ' scrolls horizontally.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            ' All cells are display-only; edits happen in the receive form, never in the grid.
            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub
    ''' <summary>
    ''' The default AutoSizeMode NotSet makes the column inherit the grid-wide DisplayedCells mode.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment, Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim col As New DataGridViewTextBoxColumn()
        col.Name = name
        col.HeaderText = headerText
        col.AutoSizeMode = autoSizeMode
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub
    Private Sub Create_bil()
        With frmPipeReceive
            ' The form is the shared default instance, so its fields are cleared before reuse;
            ' otherwise the values of the last document shown would remain.
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            ' Modal; when it closes, this form is activated again and the Activated handler
            ' refreshes the list, so a newly saved bill appears without a manual search.
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_create_bil_Click(sender As Object, e As EventArgs) Handles btn_create_bil.Click
        Create_bil()
    End Sub
    Private Sub btn_create_bil2_Click(sender As Object, e As EventArgs) Handles btn_create_bil2.Click
        Create_bil()
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Activated fires after Load and again whenever a dialog opened from this form closes, which
    ''' is how the list refreshes after creating or editing a bill.
    ''' </summary>
    Private Sub frmPipeReceiveList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter runs the search; marking it handled stops the text box from processing the key
        ' further.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks (row -1) and row-header clicks (column -1) are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        ' Making the clicked row current is what GetSelectedReceiveID reads later, so the
        ' context-menu actions apply to this row.
        DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        DataGridView1.Rows(e.RowIndex).Selected = True

        ' The menu opens for any row, including summary rows; edit and print then reject those
        ' rows because they carry no Tag.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "..." Then
            Dim p As New Point(MousePosition.X, MousePosition.Y)
            ContextMenuStrip1.Show(p)
        End If
    End Sub

    ''' <summary>
    ''' Friend so other forms can trigger a refresh; it rebuilds the whole grid from the database on
    ''' every call and shows any failure in a message rather than throwing.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' BETWEEN is inclusive at both ends; both picker values go through the same
                ' M_gn.GetdateStart conversion.
                Dim wdate As String = "rcv.receive_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

                ' Quotes are doubled once here, so the same escaped keyword is reused in all eight
                ' LIKE conditions below.
                Dim keyword As String = txt_search.Text.Trim().Replace("'", "''")
                If keyword <> "" Then
                    ' Each condition is a substring match, and the N prefix keeps the Thai text as
                    ' Unicode; a keyword matching any one of the eight header columns keeps the
                    ' row.
                    wdate &= "
                        AND (
                            rcv.receive_number LIKE N'%" & keyword & "%'
                            OR rcv.receive_type LIKE N'%" & keyword & "%'
                            OR rcv.receive_status LIKE N'%" & keyword & "%'
                            OR rcv.payment_type LIKE N'%" & keyword & "%'
                            OR rcv.payment_status LIKE N'%" & keyword & "%'
                            OR rcv.supplier_invoice_no LIKE N'%" & keyword & "%'
                            OR rcv.supplier_tax_invoice_no LIKE N'%" & keyword & "%'
                            OR rcv.created_by LIKE N'%" & keyword & "%'
                        )"
                End If

                ' The supplier filter compares by name, so two suppliers sharing a name are both
                ' included.
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then wdate &= " AND spl.supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
                ' When the combo shows the last item, the type filter is skipped and every receive
                ' type is listed.
                If Combo_receive_type.Text <> "ทั้งหมด" Then wdate &= " AND rcv.receive_type = '" & Combo_receive_type.Text.Replace("'", "''") & "'"


                ' ItemTotal sums item lines per receive; the LEFT JOIN plus ISNULL give 0 to a
                ' bill with no items. BillMain applies the filter. MonthlySummary groups it by
                ' year and month. TotalSummary has no GROUP BY, so it returns exactly one row even
                ' when nothing matches, giving a single grand-total row of zeros. UNION ALL
                ' matches columns by position, so any column added to BillMain must be added to
                ' both summaries in the same place. The ORDER BY puts the grand total last, then
                ' newest month first, each month's bills (newest first) before its subtotal.
                M_cd.Sql = String.Format("
                    WITH ItemTotal AS (
                        SELECT
                            receive_id,
                            SUM(ISNULL(quantity, 0)) AS total_qty,
                            SUM(ISNULL(weight_actual_kg, 0)) AS total_weight_actual,
                            SUM(ISNULL(total_cost, 0)) AS total_cost
                        FROM tbl_pipe_receive_item
                        GROUP BY receive_id
                    ),
                    BillMain AS (
                        SELECT
                            FORMAT(rcv.receive_date, 'dd MMM yy', 'TH') AS receive_date_th,
                            rcv.receive_id,
                            rcv.receive_number,
                            rcv.receive_date,
                            rcv.receive_type,
                            ISNULL(spl.supplier_name, N'') AS supplier_name,
                            rcv.payment_type,
                            rcv.payment_status,
                            ISNULL(rcv.supplier_invoice_no, N'') AS supplier_invoice_no,
                            CASE WHEN rcv.supplier_invoice_date IS NULL THEN N'' ELSE FORMAT(rcv.supplier_invoice_date, 'dd MMM yy', 'TH') END AS supplier_invoice_date_th,
                            ISNULL(rcv.supplier_tax_invoice_no, N'') AS supplier_tax_invoice_no,
                            CASE WHEN rcv.supplier_tax_invoice_date IS NULL THEN N'' ELSE FORMAT(rcv.supplier_tax_invoice_date, 'dd MMM yy', 'TH') END AS supplier_tax_invoice_date_th,
                            ISNULL(rcv.credit_days, 0) AS credit_days,
                            CASE WHEN rcv.due_date IS NULL THEN N'' ELSE FORMAT(rcv.due_date, 'dd MMM yy', 'TH') END AS due_date_th,
                            CASE WHEN rcv.receive_type = N'ซื้อสินค้า' THEN 1 ELSE 0 END AS is_purchase_context,
                            rcv.receive_status,
                            rcv.created_by,
                            rcv.receive_remark,
                            ISNULL(item.total_qty, 0) AS total_qty,
                            ISNULL(item.total_weight_actual, 0) AS total_weight_actual,
                            ISNULL(rcv.total_cost_before_discount, 0) AS total_cost,
                            ISNULL(rcv.discount_amount, 0) AS discount_amount,
                            ISNULL(rcv.amount_after_discount, 0) AS amount_after_discount,
                            CASE WHEN ISNULL(rcv.vat_type, 0) = 1 THEN N'IN' ELSE N'OUT' END AS vat_type_text,
                            ISNULL(rcv.vat_amount, 0) AS vat_amount,
                            ISNULL(rcv.net_total, 0) AS net_total,
                            CAST(FORMAT(rcv.receive_date, 'yyyy-MM-01') AS DATE) AS group_month,
                            1 AS rows_order
                        FROM tbl_pipe_receive_header rcv
                        LEFT JOIN tbl_pipe_supplier spl ON rcv.supplier_id = spl.supplier_id
                        LEFT JOIN ItemTotal item ON rcv.receive_id = item.receive_id
                        WHERE {0}
                    ),
                    MonthlySummary AS (
                        SELECT
                            FORMAT(MIN(receive_date), 'MMM yy', 'TH') AS receive_date_th,
                            NULL AS receive_id,
                            NULL AS receive_number,
                            MIN(receive_date) AS receive_date,
                            NULL AS receive_type,
                            NULL AS supplier_name,
                            NULL AS payment_type,
                            NULL AS payment_status,
                            NULL AS supplier_invoice_no,
                            NULL AS supplier_invoice_date_th,
                            NULL AS supplier_tax_invoice_no,
                            NULL AS supplier_tax_invoice_date_th,
                            NULL AS credit_days,
                            NULL AS due_date_th,
                            0 AS is_purchase_context,
                            NULL AS receive_status,
                            NULL AS created_by,
                            NULL AS receive_remark,
                            SUM(total_qty) AS total_qty,
                            SUM(total_weight_actual) AS total_weight_actual,
                            SUM(total_cost) AS total_cost,
                            SUM(discount_amount) AS discount_amount,
                            SUM(amount_after_discount) AS amount_after_discount,
                            NULL AS vat_type_text,
                            SUM(vat_amount) AS vat_amount,
                            SUM(net_total) AS net_total,
                            CAST(FORMAT(MIN(receive_date), 'yyyy-MM-01') AS DATE) AS group_month,
                            2 AS rows_order
                        FROM BillMain
                        GROUP BY YEAR(receive_date), MONTH(receive_date)
                    ),
                    TotalSummary AS (
                        SELECT
                            NULL AS receive_date_th,
                            NULL AS receive_id,
                            NULL AS receive_number,
                            NULL AS receive_date,
                            NULL AS receive_type,
                            NULL AS supplier_name,
                            NULL AS payment_type,
                            NULL AS payment_status,
                            NULL AS supplier_invoice_no,
                            NULL AS supplier_invoice_date_th,
                            NULL AS supplier_tax_invoice_no,
                            NULL AS supplier_tax_invoice_date_th,
                            NULL AS credit_days,
                            NULL AS due_date_th,
                            0 AS is_purchase_context,
                            NULL AS receive_status,
                            NULL AS created_by,
                            NULL AS receive_remark,
                            ISNULL(SUM(total_qty), 0) AS total_qty,
                            ISNULL(SUM(total_weight_actual), 0) AS total_weight_actual,
                            ISNULL(SUM(total_cost), 0) AS total_cost,
                            ISNULL(SUM(discount_amount), 0) AS discount_amount,
                            ISNULL(SUM(amount_after_discount), 0) AS amount_after_discount,
                            NULL AS vat_type_text,
                            ISNULL(SUM(vat_amount), 0) AS vat_amount,
                            ISNULL(SUM(net_total), 0) AS net_total,
                            NULL AS group_month,
                            3 AS rows_order
                        FROM BillMain
                    )
                    SELECT * FROM (
                        SELECT * FROM BillMain
                        UNION ALL
                        SELECT * FROM MonthlySummary
                        UNION ALL
                        SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY
                        CASE WHEN rows_order = 3 THEN 1 ELSE 0 END,
                        group_month DESC,
                        rows_order,
                        receive_date DESC,
                        receive_id DESC
                ", wdate)

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

                ' The grid is unbound, so rows are rebuilt from scratch; row i of the grid always
                ' matches row i of dt.
                .Rows.Clear()
                Dim rowNo As Integer = 0

                ' Example order for bills in March and February: March bills, the March subtotal,
                ' February bills, the February subtotal, then the grand total.
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 26

                    ' rows_order comes from the query: 1 is a bill, 2 a monthly subtotal, 3 the
                    ' grand total.
                    Dim rowOrder As Integer = CInt(dt.Rows(i)("rows_order"))

                    If rowOrder = 1 Then
                        ' The sequence number counts bill rows only, so it restarts nowhere and
                        ' skips the summary rows.
                        rowNo += 1
                        ' The Tag is set only on bill rows; GetSelectedReceiveID relies on its
                        ' absence to reject summary rows.
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("receive_id").ToString(), dt.Rows(i)("receive_number").ToString())

                        .Rows(i).Cells(0).Value = "..."
                        .Rows(i).Cells(1).Value = rowNo
                        .Rows(i).Cells(2).Value = dt.Rows(i)("receive_date_th").ToString()
                        .Rows(i).Cells(3).Value = dt.Rows(i)("receive_number").ToString()
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue

                        .Rows(i).Cells(4).Value = dt.Rows(i)("receive_type").ToString()
                        .Rows(i).Cells(5).Value = dt.Rows(i)("supplier_name").ToString()
                        .Rows(i).Cells(14).Value = dt.Rows(i)("receive_status").ToString()
                        .Rows(i).Cells(14).Style.ForeColor = GetReceiveStatusColor(dt.Rows(i)("receive_status").ToString())
                        .Rows(i).Cells(15).Value = GetPaymentContextText(dt.Rows(i))
                        .Rows(i).Cells(16).Value = dt.Rows(i)("supplier_invoice_no").ToString()
                        .Rows(i).Cells(17).Value = dt.Rows(i)("supplier_invoice_date_th").ToString()
                        .Rows(i).Cells(18).Value = dt.Rows(i)("supplier_tax_invoice_no").ToString()
                        .Rows(i).Cells(19).Value = dt.Rows(i)("supplier_tax_invoice_date_th").ToString()
                        ' credit_days is never NULL for bill rows, because BillMain wraps it in
                        ' ISNULL, so CInt is safe; zero shows as blank.
                        .Rows(i).Cells(20).Value = If(CInt(dt.Rows(i)("credit_days")) > 0, dt.Rows(i)("credit_days").ToString(), "")
                        .Rows(i).Cells(21).Value = dt.Rows(i)("due_date_th").ToString()
                        ' Greys the payment and supplier-invoice columns unless the receive type
                        ' is purchase, as computed in is_purchase_context.
                        ApplyPurchaseContextStyle(.Rows(i), CInt(dt.Rows(i)("is_purchase_context")) = 1)
                        .Rows(i).Cells(22).Value = dt.Rows(i)("created_by").ToString()
                        .Rows(i).Cells(23).Value = dt.Rows(i)("receive_remark").ToString()

                    ElseIf rowOrder = 2 Then
                        ' The monthly caption uses the 'MMM yy' text that MonthlySummary puts in
                        ' receive_date_th.
                        SetSummaryRowStyle(.Rows(i), "รวม (" & dt.Rows(i)("receive_date_th").ToString() & ")", False)

                    ElseIf rowOrder = 3 Then
                        SetSummaryRowStyle(.Rows(i), "รวมทั้งหมด", True)
                    End If

                    ' The quantity and amount columns are written for every row kind, so subtotals
                    ' and the grand total line up under the bill figures.
                    .Rows(i).Cells(6).Value = FormatNumberValue(dt.Rows(i)("total_qty"), "#,##0.00")
                    .Rows(i).Cells(7).Value = FormatNumberValue(dt.Rows(i)("total_weight_actual"), "#,##0.00")
                    .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_cost"), "#,##0.00")
                    .Rows(i).Cells(8).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(i)("discount_amount"), "#,##0.00")
                    .Rows(i).Cells(10).Value = M_gn.SafeToDoubleString(dt.Rows(i)("amount_after_discount"), "#,##0.00")

                    ' Summary rows return NULL here, and DBNull.ToString gives an empty string, so
                    ' the cell shows blank.
                    .Rows(i).Cells(11).Value = dt.Rows(i)("vat_type_text").ToString()
                    .Rows(i).Cells(11).Style.ForeColor = Color.Gray

                    .Rows(i).Cells(12).Value = M_gn.SafeToDoubleString(dt.Rows(i)("vat_amount"), "#,##0.00")

                    .Rows(i).Cells(13).Value = M_gn.SafeToDoubleString(dt.Rows(i)("net_total"), "#,##0.00")
                    .Rows(i).Cells(13).Style.ForeColor = Color.Blue
                Next

                ' Scrolls to and selects the last row, which is the grand total because the query
                ' orders it last.
                If .Rows.Count > 0 Then
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If
            End With
        Catch ex As Exception
            ' The message includes the exception text; the Finally block still restores the
            ' cursor.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Joins payment type and status with " / ", dropping whichever is empty. Example: "cash" and
    ''' "" gives "cash"; "credit" and "unpaid" gives "credit / unpaid". NULLs read as empty because
    ''' DBNull.ToString is empty.
    ''' </summary>
    Private Function GetPaymentContextText(row As DataRow) As String
        Dim receivePaymentType As String = row.Item("payment_type").ToString()
        Dim receivePaymentStatus As String = row.Item("payment_status").ToString()

        If receivePaymentType = "" AndAlso receivePaymentStatus = "" Then Return ""
        If receivePaymentStatus = "" Then Return receivePaymentType
        If receivePaymentType = "" Then Return receivePaymentStatus
        Return receivePaymentType & " / " & receivePaymentStatus
    End Function
    ''' <summary>
    ''' Trims before matching, and any status not listed, including an empty one, is shown red.
    ''' </summary>
    Private Function GetReceiveStatusColor(receiveStatus As String) As Color
        Select Case receiveStatus.Trim()
            Case "รับเข้าแล้ว"
                Return Color.Green
            Case "ยกเลิก"
                Return Color.Gray
            Case Else
                Return Color.Red
        End Select
    End Function
    ''' <summary>
    ''' Black for purchase receipts and gray otherwise, so the invoice and payment details stand out
    ''' only where they apply.
    ''' </summary>
    Private Sub ApplyPurchaseContextStyle(row As DataGridViewRow, isPurchaseContext As Boolean)
        Dim detailForeColor As Color = If(isPurchaseContext, Color.Black, Color.Gray)
        ' Columns 15 to 21 are payment context, supplier invoice number and date, tax invoice
        ' number and date, credit days and due date.
        Dim detailColumnIndexes() As Integer = {15, 16, 17, 18, 19, 20, 21}

        For Each colIndex In detailColumnIndexes
            row.Cells(colIndex).Style.ForeColor = detailForeColor
        Next
    End Sub
    ''' <summary>
    ''' Used for both monthly subtotals and the grand total; only the grand total gets bold text.
    ''' </summary>
    Private Sub SetSummaryRowStyle(row As DataGridViewRow, caption As String, isGrandTotal As Boolean)
        row.Height = 24
        ' Replaces the button cell in column 0 with a plain text cell, so summary rows show no
        ' "..." button.
        row.Cells(0) = New DataGridViewTextBoxCell() : If row.Cells.Count > row.DataGridView.ColumnCount Then row.Cells.RemoveAt(1)

        ' The caption goes in the receive-number column, right-aligned so it sits beside the
        ' figures.
        row.Cells(3).Value = caption
        row.Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Shades every cell of the row to set summary rows apart from bill rows.
        For c As Integer = 0 To DataGridView1.Columns.Count - 1
            row.Cells(c).Style.BackColor = Color.LightGray
            If isGrandTotal Then row.Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
        Next
    End Sub
    ''' <summary>
    ''' NULL, DBNull and unparseable text all format as zero. Example with "#,##0.00": 1234.5 gives
    ''' "1,234.50" and DBNull gives "0.00".
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D.ToString(formatText)
        End If

        Dim result As Decimal = 0D
        ' The TryParse result is ignored on purpose, because a failed parse leaves result at 0.
        Decimal.TryParse(value.ToString(), result)
        Return result.ToString(formatText)
    End Function

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        ' Returns 0 for summary rows or no selection, so the check below blocks both.
        Dim receiveID As Integer = GetSelectedReceiveID()
        If receiveID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบรับเข้าที่ต้องการแก้ไข !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Reuses the shared receive form in edit mode; closing it reactivates this form, and the
        ' list is refreshed.
        With frmPipeReceive
            .FormMode = "Edit"
            .EditID = receiveID
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click
        Dim receiveID As Integer = GetSelectedReceiveID()
        If receiveID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบรับเข้าที่ต้องการพิมพ์ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Printing is keyed only by receive id, read from the selected row's Tag.
        M_pipe_preview_bill.Fuc_Print_Pipe_Receive(receiveID)
    End Sub

    ''' <summary>
    ''' Reads Item1 of the Tag tuple set by the fill loop; anything missing, of another type or not
    ''' an integer gives 0.
    ''' </summary>
    Private Function GetSelectedReceiveID() As Integer
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing Then Return 0
        ' TryCast returns Nothing instead of throwing if the Tag is of some other type.
        Dim tag = TryCast(DataGridView1.CurrentRow.Tag, Tuple(Of String, String))
        If tag Is Nothing Then Return 0
        Dim receiveID As Integer = 0
        Integer.TryParse(tag.Item1, receiveID)
        Return receiveID
    End Function
    ''' <summary>
    ''' Runs each time the menu opens, so a permission change takes effect without reopening the
    ''' form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_edit.Enabled = False
        ' Starts disabled with the restricted caption; only users with permission chk_31 get the
        ' enabled item.
        btn_edit.Text = "3. แก้ใขข้อมูล(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_31") = True Then
            btn_edit.Enabled = True
            btn_edit.Text = "3. แก้ใขข้อมูล"
        End If
    End Sub
    ''' <summary>
    ''' Shared by both report buttons so they produce the same report.
    ''' </summary>
    Private Sub print_report()
        M_pipe_preview_report.Fuc_Print_ReportPipeReceive()
    End Sub

    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        print_report()
    End Sub
    Private Sub btn_print_report2_Click(sender As Object, e As EventArgs) Handles btn_print_report2.Click
        print_report()
    End Sub

End Class
