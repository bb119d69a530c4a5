' Lists customer pipe orders for a date range, optionally narrowed by keyword, customer and order
' status, in a read-only grid with one row per order plus monthly and grand-total rows. Load sets
' the default range and builds the grid columns. Every refresh path (activation, the search
' button, Enter in the search box, a user change of status, reset, and a customer picked through
' get_data_customer) ends in Search_data_to_dataGridView1, which runs one SQL query and writes
' cells by the GridColumnIndex positions. Detail rows keep their order id and number in Tag. A
' cell click copies those into _id and _name, which the context-menu edit and print actions then
' read.
Imports System.ComponentModel

Public Class frmPipeCustomerOrderList
    ''' <summary>
    ''' Zero means no customer filter. get_data_customer sets it to the chosen customer and reset
    ''' puts it back to zero.
    ''' </summary>
    Friend CustomerID As Integer = 0
    Private SelectedOrderID As Integer = 0
    ''' <summary>
    ''' Order id of the last clicked row, kept as text. A click outside the cells sets it to "0" and
    ''' a click on a summary row sets it to Nothing. The edit and print-preview handlers convert it
    ''' to a number.
    ''' </summary>
    Private _id As String
    Private _name As String
    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean

    ''' <summary>
    ''' These indexes must match the order in which SetupDataGridView adds columns: the button
    ''' column first, then each AddTextColumn call in turn. Changing one without the other writes
    ''' values into the wrong columns. When the user drags columns, only DisplayIndex changes, so
    ''' Cells(index) still reaches the right column.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const OrderDate As Integer = 2
        Public Const OrderNumber As Integer = 3
        Public Const CustomerName As Integer = 4
        Public Const ReferenceNo As Integer = 5
        Public Const RequiredDate As Integer = 6
        Public Const ProductionProcess As Integer = 7
        Public Const TotalQty As Integer = 8
        Public Const TotalAmount As Integer = 9
        Public Const DiscountAmount As Integer = 10
        Public Const AmountAfterDiscount As Integer = 11
        Public Const VatType As Integer = 12
        Public Const VatAmount As Integer = 13
        Public Const NetTotal As Integer = 14
        Public Const OrderStatus As Integer = 15
        Public Const PaymentType As Integer = 16
        Public Const PaymentStatus As Integer = 17
        Public Const CreditDays As Integer = 18
        Public Const DueDate As Integer = 19
        Public Const CreatedBy As Integer = 20
        Public Const Remark As Integer = 21
    End Class

    ''' <summary>
    ''' Defaults to the current month, with the status combo on its catch-all entry. The grid is
    ''' built here, and the first query comes from the Activated event that follows Load.
    ''' </summary>
    Private Sub frmPipeCustomerOrderList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' Each entry except the last is compared literally with ord.order_status in the search
        ' filter. The last entry is the catch-all value that the search skips.
        SetupComboBox(Combo_order_status, New Object() {"รอผลิต",
                                                        "กำลังผลิต",
                                                        "ผลิตเสร็จ",
                                                        "รอส่งมอบ",
                                                        "ส่งมอบแล้ว",
                                                        "ยกเลิก",
                                                        "ทั้งหมด"
                                                        })
        ' Setting Text selects the matching item. Because the combo is not focused yet, the
        ' SelectedIndexChanged handler does not query.
        Combo_order_status.Text = "ทั้งหมด"

        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' Clearing first keeps the list from growing if this is called again. DropDownList limits the
    ''' Text value to listed entries, so the status filter only ever sees one of them.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Rebuilds all columns from scratch. The Columns.Add order decides each column's index and
    ''' must follow GridColumnIndex.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Columns left at AutoSizeMode NotSet inherit this DisplayedCells mode, so their width
            ' argument is only a starting size. The money columns pass None and keep their fixed
            ' 140 width.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToOrderColumns = True

            ' Index 0. Its header text "..." is what DataGridView1_CellClick checks before it
            ' opens the context menu.
            Dim BtnColumn As New DataGridViewButtonColumn
            BtnColumn.HeaderText = "..."
            BtnColumn.Name = "ColumnAction"
            BtnColumn.Text = "..."
            BtnColumn.UseColumnTextForButtonValue = True
            BtnColumn.Width = 40
            .Columns.Add(BtnColumn)

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ออเดอร์", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOrderNo", "เลขที่ออเดอร์", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomer", "ลูกค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnReference", "อ้างอิงเลข po ลูกค้า", 130, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRequiredDate", "วันที่ต้องการ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnProductionProcess", "เข้ากระบวนการ", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnQty", "จำนวนสั่ง", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalAmount", "มูลค่ารายการ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnDiscount", "ส่วนลดท้ายบิล", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnAfterDiscount", "หลังส่วนลด", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnVatType", "ประเภทภาษี", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnVat", "ภาษี", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnNet", "รวมสุทธิ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะออเดอร์", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPayment", "รูปแบบชำระ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPaymentStatus", "สถานะชำระ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCredit", "เครดิต", 70, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDueDate", "ครบกำหนด", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 200, DataGridViewContentAlignment.MiddleLeft)

            ' Keeps the action button and the running number visible while the other columns
            ' scroll sideways.
            .Columns(GridColumnIndex.ActionButton).Frozen = True
            .Columns(GridColumnIndex.RowNo).Frozen = True

            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' Appends a text column, so its index equals the number of columns already present. With the
    ''' default NotSet mode, the grid-wide DisplayedCells sizing applies.
    ''' </summary>
    Private Sub AddTextColumn(name As String,
                              headerText As String,
                              width As Integer,
                              alignment As DataGridViewContentAlignment,
                              Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)

        Dim column As New DataGridViewTextBoxColumn
        column.Name = name
        column.HeaderText = headerText
        column.AutoSizeMode = autoSizeMode
        column.Width = width
        column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(column)
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, including when a modal dialog opened from
    ''' here closes (order editor, customer picker). This refreshes the grid after edits without a
    ''' button press.
    ''' </summary>
    Private Sub frmPipeCustomerOrderList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' The Focused test limits the query to user changes. Load and reset set Text in code, and
    ''' reset then searches on its own.
    ''' </summary>
    Private Sub Combo_order_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_order_status.SelectedIndexChanged
        If Combo_order_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Enter starts the search. Handled stops the key from reaching the text box.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Clears the customer, keyword and status filters but leaves both dates unchanged.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_order_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Prepares the shared order form for a new entry and opens it modally. Clear_TextBox runs
    ''' before the mode is set. When the dialog closes, the Activated handler re-runs the search.
    ''' </summary>
    Private Sub Create_bil()
        With frmPipeCustomerOrder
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

    ''' <summary>
    ''' Opens the customer picker modally with this form's name as its mode. get_data_customer is
    ''' the Friend entry point that applies a chosen customer.
    ''' </summary>
    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeCustomerOrderList"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Looks up the customer by id, doubling any quote so it stays inside the literal. If no row is
    ''' found, it returns without changing the filter or searching. Otherwise it stores the numeric
    ''' id and display name and refreshes the grid.
    ''' </summary>
    Friend Sub get_data_customer(ByVal CUS_ID As String)

        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_customer Where customer_id='" & CUS_ID.Replace("'", "''") & "'")
        Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable()

        If dt_data.Rows.Count = 0 Then Exit Sub
        CustomerID = CInt(dt_data.Rows(0)("customer_id"))
        txt_cus_name.Text = dt_data.Rows(0)("customer_name").ToString()

        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Builds a WHERE fragment from the filters, places it into the {0} slot of the BaseData CTE,
    ''' and rewrites every grid row from the result. The guard covers calls made before
    ''' SetupDataGridView, since the cell writes address columns by index.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        If DataGridView1.Columns.Count = 0 Then Return

        Try
            Cursor.Current = Cursors.WaitCursor

            ' BETWEEN includes both ends. The other filters below are appended to this text with
            ' AND, so the date range always applies.
            Dim strPatt As String = "ord.customer_order_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
            ' Doubled quotes keep the keyword inside the N'' literals. For example, O'Neil becomes
            ' O''Neil.
            Dim KeySearch As String = txt_search.Text.Trim.Replace("'", "''")

            ' One keyword is matched as a substring against order fields and customer fields,
            ' joined by OR. A row passes if any one of them contains it.
            If KeySearch <> "" Then
                strPatt &=
                    "
                    AND (
                        ord.customer_order_number LIKE N'%" & KeySearch & "%'
                        OR ord.customer_reference_no LIKE N'%" & KeySearch & "%'
                        OR ord.order_status LIKE N'%" & KeySearch & "%'
                        OR ord.production_process LIKE N'%" & KeySearch & "%'
                        OR ord.payment_type LIKE N'%" & KeySearch & "%'
                        OR ord.payment_status LIKE N'%" & KeySearch & "%'
                        OR cus.customer_code LIKE N'%" & KeySearch & "%'
                        OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & KeySearch & "%'
                        OR cus.customer_name LIKE N'%" & KeySearch & "%'
                        OR ord.created_by LIKE N'%" & KeySearch & "%'
                    )"
            End If

            If CustomerID > 0 Then
                strPatt = strPatt & " AND ord.customer_id = " & CustomerID.ToString()
            End If

            ' Empty text and the catch-all entry both mean no status filter. Any other entry must
            ' equal the stored status exactly.
            If Combo_order_status.Text.Trim <> "" AndAlso Combo_order_status.Text <> "ทั้งหมด" Then
                strPatt = strPatt & " AND ord.order_status = N'" & Combo_order_status.Text.Replace("'", "''") & "'"
            End If

            ' ItemTotal sums ordered quantity per order. ItemProcess labels each item from its
            ' first active transform by transform_id, falling back to the product type code.
            ' ProcessSummary counts distinct non-empty labels per order. ProcessMismatch counts
            ' items whose label differs from the header process, skipping headers that are empty
            ' or carry the same ready-sale markers that IsReadySaleProductionProcess checks.
            ' BaseData applies the filter, formats dates in the TH locale, and gives cash orders a
            ' blank due date and zero credit days. Three row kinds are then unioned: details, one
            ' total per month_key, and one grand total.
            M_cd.Sql = String.Format("
                WITH ItemTotal AS (
                    SELECT
                        customer_order_id,
                        SUM(ISNULL(quantity_ordered, 0)) AS total_qty
                    FROM tbl_pipe_customer_order_item
                    GROUP BY customer_order_id
                ),
                ItemProcess AS (
                    SELECT
                        itm.customer_order_id,
                        CASE
                            WHEN ISNULL(tr.process_group_name, N'') <> N'' THEN tr.process_group_name
                            WHEN UPPER(ISNULL(tr.process_group_code, N'')) = N'ROLL' THEN N'งานรีดลดขนาด'
                            WHEN UPPER(ISNULL(tr.process_group_code, N'')) = N'CUT' THEN N'งานตัด'
                            WHEN UPPER(ISNULL(typ.type_code, N'')) = N'ROLL' THEN N'งานรีดลดขนาด'
                            WHEN UPPER(ISNULL(typ.type_code, N'')) IN (N'RAW', N'CUT') THEN N'งานตัด'
                            ELSE N''
                        END AS item_process
                    FROM tbl_pipe_customer_order_item itm
                    LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                    LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
                    OUTER APPLY (
                        SELECT TOP(1)
                            process_group_code,
                            process_group_name
                        FROM tbl_pipe_product_transform
                        WHERE output_pipe_id = itm.pipe_id
                          AND ISNULL(is_active, 1) = 1
                        ORDER BY transform_id
                    ) tr
                ),
                ProcessSummary AS (
                    SELECT
                        customer_order_id,
                        COUNT(DISTINCT NULLIF(item_process, N'')) AS item_process_count
                    FROM ItemProcess
                    GROUP BY customer_order_id
                ),
                ProcessMismatch AS (
                    SELECT
                        ord.customer_order_id,
                        SUM(CASE
                            WHEN NULLIF(ip.item_process, N'') IS NOT NULL
                             AND ISNULL(ord.production_process, N'') <> N''
                             AND ISNULL(ord.production_process, N'') NOT LIKE N'%พร้อมขาย%'
                             AND ISNULL(ord.production_process, N'') NOT LIKE N'%ไม่ต้องผลิต%'
                             AND UPPER(ISNULL(ord.production_process, N'')) NOT LIKE N'%READY%'
                             AND UPPER(ISNULL(ord.production_process, N'')) NOT LIKE N'%SALE%'
                             AND UPPER(ISNULL(ord.production_process, N'')) NOT LIKE N'%NO_PRODUCTION%'
                             AND ip.item_process <> ord.production_process THEN 1
                            ELSE 0
                        END) AS process_mismatch_count
                    FROM tbl_pipe_customer_order_header ord
                    LEFT JOIN ItemProcess ip ON ord.customer_order_id = ip.customer_order_id
                    GROUP BY ord.customer_order_id
                ),
                BaseData AS (
                    SELECT
                        ord.customer_order_id,
                        ord.customer_order_date,
                        FORMAT(ord.customer_order_date, 'dd MMM yy', 'TH') AS order_date_th,
                        FORMAT(ord.customer_order_date, 'yyyyMM') AS month_key,
                        FORMAT(ord.customer_order_date, 'MMMM yyyy', 'TH') AS month_name_th,
                        CASE WHEN ord.required_date IS NULL THEN N'' ELSE FORMAT(ord.required_date, 'dd MMM yy', 'TH') END AS required_date_th,
                        CASE
                            WHEN ISNULL(ord.payment_type, N'') IN (N'เงินสด', N'Cash') THEN N''
                            WHEN ord.due_date IS NULL THEN N''
                            ELSE FORMAT(ord.due_date, 'dd MMM yy', 'TH')
                        END AS due_date_th,
                        ord.customer_order_number,
                        ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_name,
                        ISNULL(cus.customer_name, N'') AS customer_full_name,
                        ISNULL(ord.customer_reference_no, N'') AS customer_reference_no,
                        ISNULL(ord.production_process, N'') AS production_process,
                        ISNULL(ps.item_process_count, 0) AS item_process_count,
                        ISNULL(pm.process_mismatch_count, 0) AS process_mismatch_count,
                        ISNULL(item.total_qty, 0) AS total_qty,
                        ISNULL(ord.total_before_discount, 0) AS total_before_discount,
                        ISNULL(ord.discount_amount, 0) AS discount_amount,
                        ISNULL(ord.amount_after_discount, 0) AS amount_after_discount,
                        CASE WHEN ISNULL(ord.vat_type, 0) = 1 THEN N'IN' ELSE N'OUT' END AS vat_type_text,
                        ISNULL(ord.vat_amount, 0) AS vat_amount,
                        ISNULL(ord.net_total, 0) AS net_total,
                        ISNULL(ord.order_status, N'') AS order_status,
                        ISNULL(ord.payment_type, N'') AS payment_type,
                        ISNULL(ord.payment_status, N'') AS payment_status,
                        CASE
                            WHEN ISNULL(ord.payment_type, N'') IN (N'เงินสด', N'Cash') THEN 0
                            ELSE ISNULL(ord.credit_days, 0)
                        END AS credit_days,
                        ISNULL(ord.created_by, N'') AS created_by,
                        ISNULL(ord.order_remark, N'') AS order_remark
                    FROM tbl_pipe_customer_order_header ord
                    LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                    LEFT JOIN ItemTotal item ON ord.customer_order_id = item.customer_order_id
                    LEFT JOIN ProcessSummary ps ON ord.customer_order_id = ps.customer_order_id
                    LEFT JOIN ProcessMismatch pm ON ord.customer_order_id = pm.customer_order_id
                    WHERE {0}
                )
                SELECT *
                FROM (
                SELECT
                    N'DETAIL' AS row_type,
                    month_key,
                    1 AS row_sort,
                    customer_order_id,
                    order_date_th,
                    required_date_th,
                    due_date_th,
                    customer_order_number,
                    customer_name,
                    customer_full_name,
                    customer_reference_no,
                    production_process,
                    item_process_count,
                    process_mismatch_count,
                    total_qty,
                    total_before_discount,
                    discount_amount,
                    amount_after_discount,
                    vat_type_text,
                    vat_amount,
                    net_total,
                    order_status,
                    payment_type,
                    payment_status,
                    credit_days,
                    created_by,
                    order_remark
                FROM BaseData
                UNION ALL
                SELECT
                    N'MONTH_TOTAL' AS row_type,
                    month_key,
                    2 AS row_sort,
                    NULL AS customer_order_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'' AS due_date_th,
                    N'รวมรายเดือน' AS customer_order_number,
                    month_name_th AS customer_name,
                    month_name_th AS customer_full_name,
                    N'' AS customer_reference_no,
                    N'' AS production_process,
                    0 AS item_process_count,
                    0 AS process_mismatch_count,
                    SUM(total_qty),
                    SUM(total_before_discount),
                    SUM(discount_amount),
                    SUM(amount_after_discount),
                    N'' AS vat_type_text,
                    SUM(vat_amount),
                    SUM(net_total),
                    N'' AS order_status,
                    N'' AS payment_type,
                    N'' AS payment_status,
                    0 AS credit_days,
                    N'' AS created_by,
                    N'' AS order_remark
                FROM BaseData
                GROUP BY month_key, month_name_th
                UNION ALL
                SELECT
                    N'GRAND_TOTAL' AS row_type,
                    N'999999' AS month_key,
                    3 AS row_sort,
                    NULL AS customer_order_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'' AS due_date_th,
                    N'รวมสุทธิ' AS customer_order_number,
                    N'' AS customer_name,
                    N'' AS customer_full_name,
                    N'' AS customer_reference_no,
                    N'' AS production_process,
                    0 AS item_process_count,
                    0 AS process_mismatch_count,
                    SUM(total_qty),
                    SUM(total_before_discount),
                    SUM(discount_amount),
                    SUM(amount_after_discount),
                    N'' AS vat_type_text,
                    SUM(vat_amount),
                    SUM(net_total),
                    N'' AS order_status,
                    N'' AS payment_type,
                    N'' AS payment_status,
                    0 AS credit_days,
                    N'' AS created_by,
                    N'' AS order_remark
                FROM BaseData
                ) AS AllRows
                ORDER BY
                    CASE WHEN row_sort = 3 THEN 1 ELSE 0 END,
                    month_key DESC,
                    row_sort,
                    customer_order_id DESC
            ", strPatt)

            Dim dt_data As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
            SelectedOrderID = 0
            ' The grid is emptied first, so grid row rw always matches data row rw inside the
            ' loop.
            DataGridView1.Rows.Clear()

            ' Only detail rows take a number. If March has three orders and February two, March
            ' gets 1 to 3, its month total stays blank, and February continues with 4 and 5.
            Dim running_no As Integer = 1
            ' Rows arrive in query order: the grand total (month_key '999999') is forced last,
            ' months run newest first, details come before their month total, and details run by
            ' descending id. With no matching orders, the ungrouped grand-total SELECT still
            ' returns one row with NULL sums.
            For rw = 0 To dt_data.Rows.Count - 1
                DataGridView1.Rows.Add()

                Dim DGRW = DataGridView1.Rows(rw)
                Dim topRowType As String = dt_data.Rows(rw)("row_type").ToString()
                DGRW.Height = 28

                If topRowType = "DETAIL" Then
                    ' Only detail rows get a Tag. DataGridView1_CellClick treats a Nothing Tag as
                    ' a summary row.
                    DGRW.Tag = Tuple.Create(Of String, String)(dt_data.Rows(rw)("customer_order_id").ToString(), dt_data.Rows(rw)("customer_order_number").ToString())
                    DGRW.Cells(GridColumnIndex.ActionButton).Value = "..."
                    DGRW.Cells(GridColumnIndex.RowNo).Value = running_no
                    running_no += 1
                Else
                    DGRW.Tag = Nothing
                    DGRW.Cells(GridColumnIndex.ActionButton).Value = ""
                    DGRW.Cells(GridColumnIndex.RowNo).Value = ""
                End If

                DGRW.Cells(GridColumnIndex.OrderDate).Value = dt_data.Rows(rw)("order_date_th").ToString()
                DGRW.Cells(GridColumnIndex.OrderNumber).Value = dt_data.Rows(rw)("customer_order_number").ToString()
                ' For summary rows, ApplySummaryRowStyle later replaces this blue with the row
                ' color.
                DGRW.Cells(GridColumnIndex.OrderNumber).Style.ForeColor = Color.Blue

                DGRW.Cells(GridColumnIndex.CustomerName).Value = dt_data.Rows(rw)("customer_name").ToString()
                DGRW.Cells(GridColumnIndex.CustomerName).ToolTipText = dt_data.Rows(rw)("customer_full_name").ToString()
                DGRW.Cells(GridColumnIndex.ReferenceNo).Value = dt_data.Rows(rw)("customer_reference_no").ToString()
                DGRW.Cells(GridColumnIndex.RequiredDate).Value = dt_data.Rows(rw)("required_date_th").ToString()
                DGRW.Cells(GridColumnIndex.ProductionProcess).Value = dt_data.Rows(rw)("production_process").ToString()
                ' Runs after Value is written, because it may replace the text with the ready-sale
                ' label or add a mixed or mismatch suffix.
                ApplyProductionProcessCellStyle(DGRW.Cells(GridColumnIndex.ProductionProcess),
                                                dt_data.Rows(rw)("production_process").ToString(),
                                                CInt(dt_data.Rows(rw)("item_process_count")),
                                                CInt(dt_data.Rows(rw)("process_mismatch_count")),
                                                topRowType)

                ' Quantity goes through FormatNumberValue, which turns NULL or unparsable values
                ' into 0.00. The money columns use the same two-decimal format.
                DGRW.Cells(GridColumnIndex.TotalQty).Value = FormatNumberValue(dt_data.Rows(rw)("total_qty"), "#,##0.00")
                DGRW.Cells(GridColumnIndex.TotalAmount).Value = SafeToDoubleString(dt_data.Rows(rw)("total_before_discount"), "#,##0.00")
                DGRW.Cells(GridColumnIndex.DiscountAmount).Value = SafeToDoubleString(dt_data.Rows(rw)("discount_amount"), "#,##0.00")
                DGRW.Cells(GridColumnIndex.AmountAfterDiscount).Value = SafeToDoubleString(dt_data.Rows(rw)("amount_after_discount"), "#,##0.00")
                DGRW.Cells(GridColumnIndex.VatType).Value = dt_data.Rows(rw)("vat_type_text").ToString()
                DGRW.Cells(GridColumnIndex.VatAmount).Value = SafeToDoubleString(dt_data.Rows(rw)("vat_amount"), "#,##0.00")

                DGRW.Cells(GridColumnIndex.NetTotal).Value = SafeToDoubleString(dt_data.Rows(rw)("net_total"), "#,##0.00")
                DGRW.Cells(GridColumnIndex.NetTotal).Style.ForeColor = Color.Blue

                DGRW.Cells(GridColumnIndex.OrderStatus).Value = dt_data.Rows(rw)("order_status").ToString()
                DGRW.Cells(GridColumnIndex.OrderStatus).Style.ForeColor = GetOrderStatusColor(dt_data.Rows(rw)("order_status").ToString())

                DGRW.Cells(GridColumnIndex.PaymentType).Value = dt_data.Rows(rw)("payment_type").ToString()
                DGRW.Cells(GridColumnIndex.PaymentType).Style.ForeColor = GetPaymentTypeColor(dt_data.Rows(rw)("payment_type").ToString())

                DGRW.Cells(GridColumnIndex.PaymentStatus).Value = dt_data.Rows(rw)("payment_status").ToString()
                DGRW.Cells(GridColumnIndex.PaymentStatus).Style.ForeColor = GetPaymentStatusColor(dt_data.Rows(rw)("payment_status").ToString())

                ' Zero shows as blank. This covers cash orders, whose credit days the query forces
                ' to 0, and every summary row.
                DGRW.Cells(GridColumnIndex.CreditDays).Value = If(CInt(dt_data.Rows(rw)("credit_days")) > 0, dt_data.Rows(rw)("credit_days").ToString(), "")
                DGRW.Cells(GridColumnIndex.DueDate).Value = dt_data.Rows(rw)("due_date_th").ToString()
                DGRW.Cells(GridColumnIndex.CreatedBy).Value = dt_data.Rows(rw)("created_by").ToString()
                DGRW.Cells(GridColumnIndex.Remark).Value = dt_data.Rows(rw)("order_remark").ToString()

                ' Applied last, so the row colors replace the blue set above on the order-number
                ' and net-total cells.
                If topRowType <> "DETAIL" Then
                    ApplySummaryRowStyle(DataGridView1.Rows(rw), topRowType)
                End If

            Next
        Catch ex As Exception
            ' Any query or cell-filling error shows a message. Rows already added stay in the
            ' grid.
            M_cd.msg_confirm("แสดงรายการออเดอร์ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' _id starts at "0" so a header click (row or column -1) leaves nothing selected. The menu
    ''' opens only for the column whose header is "...", found by header text rather than position.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        _id = CStr(0)

        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim DGVR = .Rows(e.RowIndex)
                If DGVR.Tag IsNot Nothing Then
                    Dim tag As Tuple(Of String, String) = CType(DGVR.Tag, Tuple(Of String, String))
                    _id = tag.Item1       ' customer_order_id
                    _name = tag.Item2     ' customer_order_number
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' MousePosition is in screen coordinates, which ContextMenuStrip.Show(Point)
                    ' expects.
                    Dim ms As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(ms)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Grand totals get light yellow on dark blue and month totals alice blue on maroon. The two
    ''' cells with their own blue are reset, because a cell's Style overrides the row default.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowType As String)
        row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        row.DefaultCellStyle.BackColor = If(rowType = "GRAND_TOTAL", Color.LightYellow, Color.AliceBlue)
        row.DefaultCellStyle.ForeColor = If(rowType = "GRAND_TOTAL", Color.DarkBlue, Color.Maroon)
        row.Cells(GridColumnIndex.OrderNumber).Style.ForeColor = row.DefaultCellStyle.ForeColor
        row.Cells(GridColumnIndex.NetTotal).Style.ForeColor = row.DefaultCellStyle.ForeColor
    End Sub

    ''' <summary>
    ''' Checks run in priority order. Summary rows only clear the tooltip. Ready-sale text replaces
    ''' the value. More than one item process marks the order as mixed and skips the mismatch check.
    ''' Otherwise a positive mismatch count adds a suffix. For example, counts 2 and 3 give only the
    ''' mixed suffix, while 1 and 3 give the mismatch suffix with 3 in the tooltip.
    ''' </summary>
    Private Sub ApplyProductionProcessCellStyle(cell As DataGridViewCell, productionProcess As String, itemProcessCount As Integer, processMismatchCount As Integer, rowType As String)
        If rowType <> "DETAIL" Then
            cell.ToolTipText = ""
            Exit Sub
        End If

        If IsReadySaleProductionProcess(productionProcess) Then
            cell.Value = "พร้อมขาย"
            cell.Style.ForeColor = Color.DarkGreen
            cell.ToolTipText = "ออเดอร์นี้ไม่ต้องผ่านใบตัด/ใบรีด สามารถนำไปเปิดใบขายได้"
            Exit Sub
        End If

        cell.Style.ForeColor = GetProductionProcessColor(productionProcess)
        cell.ToolTipText = ""

        If itemProcessCount > 1 Then
            cell.Value = productionProcess & " (คละ)"
            cell.Style.ForeColor = Color.Red
            cell.ToolTipText = "ออเดอร์นี้มีรายการสินค้าหลายกลุ่มกระบวนการในใบเดียวกัน กรุณาตรวจสอบก่อนนำไปออกใบตัด/ใบรีด"
            Exit Sub
        End If

        If processMismatchCount > 0 Then
            cell.Value = productionProcess & " (ไม่ตรง)"
            cell.Style.ForeColor = Color.Red
            cell.ToolTipText = "มีรายการสินค้าไม่ตรงกับกระบวนการหัวบิล จำนวน " & processMismatchCount.ToString("#,##0") & " รายการ"
        End If
    End Sub

    ''' <summary>
    ''' Ready-sale is tested first, then the roll words before the cut words, so text containing
    ''' both is colored violet. Empty text is gray and any other text slate gray.
    ''' </summary>
    Private Function GetProductionProcessColor(productionProcess As String) As Color
        Dim process As String = productionProcess.Trim()

        If IsReadySaleProductionProcess(process) Then
            Return Color.DarkGreen
        End If

        If process.Contains("รีด") OrElse process.ToUpper().Contains("ROLL") Then
            Return Color.DarkViolet
        End If

        If process.Contains("ตัด") OrElse process.ToUpper().Contains("CUT") Then
            Return Color.Blue
        End If

        If process = "" Then
            Return Color.Gray
        End If

        Return Color.DarkSlateGray
    End Function

    ''' <summary>
    ''' Null becomes empty. The Latin markers are matched case-insensitively through ToUpper, so
    ''' "Ready stock" matches READY. The Thai markers must appear as written.
    ''' </summary>
    Private Function IsReadySaleProductionProcess(processText As String) As Boolean
        Dim cleanText As String = If(processText, "").Trim()
        Dim upperText As String = cleanText.ToUpper()

        Return cleanText.Contains("พร้อมขาย") OrElse
               cleanText.Contains("ไม่ต้องผลิต") OrElse
               upperText.Contains("READY") OrElse
               upperText.Contains("SALE") OrElse
               upperText.Contains("NO_PRODUCTION")
    End Function

    ''' <summary>
    ''' Matching is exact after trimming. The combo's fifth entry gives green, the sixth gray, and
    ''' the third and fourth blue. Everything else, including the first and second entries and empty
    ''' text, gives red.
    ''' </summary>
    Private Function GetOrderStatusColor(orderStatus As String) As Color
        If orderStatus.Trim() = "กำลังผลิต" OrElse orderStatus.Trim() = "กำลังผลิต" Then
            Return Color.Red
        ElseIf orderStatus.Trim() = "ส่งมอบแล้ว" Then
            Return Color.Green
        ElseIf orderStatus.Trim() = "ยกเลิก" Then
            Return Color.Gray
        ElseIf orderStatus.Trim() = "กำลังผลิต" OrElse orderStatus.Trim() = "ผลิตเสร็จ" OrElse orderStatus.Trim() = "รอส่งมอบ" Then
            Return Color.Blue
        Else
            Return Color.Red
        End If
    End Function

    ''' <summary>
    ''' Only the exact cash label is green. Every other value, including empty, is red.
    ''' </summary>
    Private Function GetPaymentTypeColor(PaymentType As String) As Color
        Select Case PaymentType.Trim()
            Case "เงินสด"
                Return Color.Green
            Case Else
                Return Color.Red
        End Select
    End Function

    ''' <summary>
    ''' Paid labels are green, unpaid labels red, empty gray, and any unlisted text blue.
    ''' </summary>
    Private Function GetPaymentStatusColor(paymentStatus As String) As Color
        Select Case paymentStatus.Trim()
            Case "ชำระแล้ว", "จ่ายแล้ว", "รับเงินแล้ว"
                Return Color.Green
            Case "ค้างชำระ", "ยังไม่ชำระ", "รอชำระ"
                Return Color.Red
            Case ""
                Return Color.Gray
            Case Else
                Return Color.Blue
        End Select
    End Function

    ''' <summary>
    ''' NULL, DBNull and unparsable text all come out as zero because TryParse leaves number at 0.
    ''' For example, 1234.5 gives "1,234.50" with the format used here. Parsing follows the current
    ''' culture.
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return Decimal.Zero.ToString(formatText)
        End If

        Dim number As Decimal
        Decimal.TryParse(value.ToString(), number)
        Return number.ToString(formatText)
    End Function

    ''' <summary>
    ''' Needs an order selected through DataGridView1_CellClick. When _id is "0", a message is shown
    ''' and nothing else happens. The order form then opens modally in edit mode, and closing it
    ''' triggers the Activated refresh.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        If CDbl(_id) <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบออเดอร์ที่ต้องการแก้ไข !", "แจ้งเตือน")
            Exit Sub
        End If

        With frmPipeCustomerOrder
            .FormMode = "Edit"
            .EditID = CInt(_id)
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Edit permission is checked again every time the menu opens, so btn_edit follows the current
    ''' rights.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ApplyPipeFactoryEditPermission(btn_edit, "3. แก้ไขข้อมูล")
    End Sub

    ''' <summary>
    ''' Both print buttons produce the same order-list report.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        Fuc_Print_ReportPipeCus_order_list()
    End Sub

    Private Sub btn_print_report2_Click(sender As Object, e As EventArgs) Handles btn_print_report2.Click
        Fuc_Print_ReportPipeCus_order_list()
    End Sub

    ''' <summary>
    ''' Previews the order from the last clicked row, converting its text id to Integer.
    ''' </summary>
    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click
        Fuc_Print_preview_customer_order(CInt(_id))
    End Sub

End Class
