' Shows customer order items for a chosen date range as a read-only grid, with optional filters
' for a customer, search text and order status. The filter controls and form events all lead to
' Search_data_to_dataGridView1. That method builds one SQL query whose rows are the item details,
' one total row per month and one grand total row. It then copies the result into the grid by the
' column positions in GridColumnIndex and colours cells by status and row type. The customer
' filter lives in CustomerID, which a customer search dialog sets through get_data_customer and
' the reset button clears.
Option Explicit On
Option Strict Off
Imports DevExpress.XtraEditors.Controls

Public Class frmPipeCustomerOrder_Item
    ''' <summary>
    ''' Customer filter for the search: any value above zero adds a customer_id condition, and zero
    ''' means all customers. get_data_customer sets it and btn_reset_Click puts it back to zero.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Set while the Activated search runs, so the reactivation that follows closing an error
    ''' message does not search again.
    ''' </summary>
    Private activatedSearchRunning As Boolean = False

    ''' <summary>
    ''' Each constant is the position of a column as SetupDataGridView adds it, so the two lists
    ''' must change together. Letting users drag columns only changes DisplayIndex, not Index, so
    ''' these positions still hold after a drag.
    ''' </summary>
    Private Class GridColumnIndex

        Public Const RowNo As Integer = 0
        Public Const OrderDate As Integer = 1
        Public Const OrderNumber As Integer = 2
        Public Const CustomerName As Integer = 3
        Public Const ProductCode As Integer = 4
        Public Const ProductName As Integer = 5
        Public Const PipeSize As Integer = 6

        Public Const Qty As Integer = 7
        Public Const WeightStd As Integer = 8
        Public Const UnitPrice As Integer = 9
        Public Const DiscountAmount As Integer = 10
        Public Const TotalAmount As Integer = 11
        Public Const ProductionRequired As Integer = 12
        Public Const ItemStatus As Integer = 13
        Public Const OrderStatus As Integer = 14
        Public Const RequiredDate As Integer = 15
        Public Const PaymentType As Integer = 16
        Public Const Remark As Integer = 17

    End Class
    ''' <summary>
    ''' Defaults the date range to the current month and selects the combo's last item, which the
    ''' search treats as no status filter. Building the grid here means the columns exist before
    ''' Activated runs the first search.
    ''' </summary>
    Private Sub frmPipeCustomerOrder_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        Me.DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        SetupComboBox(Combo_order_status, New Object() _
        {
            "รอผลิต",
            "กำลังผลิต",
            "ผลิตเสร็จ",
            "รอส่งมอบ",
            "ส่งมอบแล้ว",
            "ยกเลิก",
            "ทั้งหมด"
        })
        ' The combo is still unfocused at this point, so the SelectedIndexChanged this raises does
        ' not start a search.
        Combo_order_status.Text = "ทั้งหมด"
        SetupDataGridView()
    End Sub
    ''' <summary>
    ''' DropDownList lets the user pick only from the given items, so the status filter text is
    ''' always one of them.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub
    ''' <summary>
    ''' Rebuilds all columns from scratch. The order of the AddTextColumn calls must match
    ''' GridColumnIndex, because rows are filled by position.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Columns that pass no size mode inherit DisplayedCells, so their given width is only
            ' a starting width. The three money columns pass None, which keeps them at a fixed
            ' 140.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToOrderColumns = True

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ออเดอร์", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOrderNo", "เลขที่ออเดอร์", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomer", "ลูกค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeSize", "ขนาด", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnQty", "จำนวนสั่ง", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightStd", "น้ำหนัก STD", 110, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnUnitPrice", "ราคา/หน่วย", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnDiscount", "ส่วนลด", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnTotal", "รวมราคา", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnProduction", "ต้องผลิต", 80, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnItemStatus", "สถานะรายการ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOrderStatus", "สถานะออเดอร์", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnRequiredDate", "วันที่ต้องการ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPayment", "รูปแบบชำระ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)
            ' Marks every column read-only, so the grid is for viewing only and no cell edits can
            ' be made.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next
            EnablePipeGridSorting(DataGridView1)
            ' The payment column is hidden but is still filled and coloured during each search.
            If .Columns.Contains("ColumnPayment") Then
                .Columns("ColumnPayment").Visible = False
            End If
        End With
    End Sub
    Private Sub AddTextColumn(ByVal name As String,
                          ByVal headerText As String,
                          ByVal width As Integer,
                          ByVal alignment As DataGridViewContentAlignment,
                          Optional ByVal autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        ' Adds one text column. With the default NotSet the column follows the grid-wide auto-size
        ' mode; any other value overrides it for this column only.
        Dim column As New DataGridViewTextBoxColumn()
        column.Name = name
        column.HeaderText = headerText
        column.AutoSizeMode = autoSizeMode
        column.Width = width
        column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(column)
    End Sub
    ''' <summary>
    ''' Reloads the grid each time the form gains focus, for example when a dialog closes. The flag
    ''' stops the nested activation caused by closing the error message box inside the search from
    ''' running a second search.
    ''' </summary>
    Private Sub frmPipeCustomerOrder_Item_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If activatedSearchRunning Then Exit Sub
        activatedSearchRunning = True
        Call Search_data_to_dataGridView1()
        activatedSearchRunning = False
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_to_dataGridView1()
    End Sub
    Private Sub Combo_order_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_order_status.SelectedIndexChanged
        ' Only a change the user makes in the combo triggers a search. Text set in code, as in
        ' Load and reset, happens while the combo is unfocused and is ignored.
        If Combo_order_status.Focused = True Then
            Call Search_data_to_dataGridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Marking Enter as handled stops the text box from processing the key itself, then the
        ' search runs.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_data_to_dataGridView1()
        End If
    End Sub
    Private Sub txt_cus_name_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeCustomerOrder_Item"
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Looks up one customer by id and, when found, stores the id as the filter, shows the name and
    ''' reloads the grid. If no row matches, the current filter and grid stay unchanged. Single
    ''' quotes in the id are doubled so they stay inside the SQL literal.
    ''' </summary>
    Friend Sub get_data_customer(ByVal CUS_ID As String)
        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_customer Where customer_id='" & CUS_ID.Replace("'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Option Strict Off lets the database value convert to Integer on assignment.
        CustomerID = dt.Rows(0)("customer_id")
        Me.txt_cus_name.Text = dt.Rows(0)("customer_name").ToString
        Call Search_data_to_dataGridView1()

    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_order_status.Text = "ทั้งหมด"
        Call Search_data_to_dataGridView1()
    End Sub
    ''' <summary>
    ''' Builds the WHERE clause from the current filters, runs one query that returns detail and
    ''' total rows together, and refills the grid. Errors are shown in a message instead of being
    ''' thrown to the caller.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        ' Cells are written by position, so nothing is done until SetupDataGridView has created
        ' the columns.
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        Try
            Cursor.Current = Cursors.WaitCursor

            ' The date range is always applied, and BETWEEN includes both bounds as the M_gn
            ' helper returns them.
            Dim Value_Where As String =
                "ord.customer_order_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

            ' Single quotes are doubled so the text cannot end the SQL literal it is placed in.
            ' Empty text after trimming adds no search condition.
            Dim SearchText As String = txt_search.Text.Trim.Replace("'", "''")

            If SearchText <> "" Then
                ' The text is a contains match, with % on both sides, against order, customer,
                ' product and status fields. The N prefix keeps Unicode text intact. A NULL short
                ' name becomes empty, so it compares as an empty string instead of being NULL.
                Value_Where &= "
                    AND (
                        ord.customer_order_number LIKE N'%" & SearchText & "%'
                        OR ord.customer_reference_no LIKE N'%" & SearchText & "%'
                        OR ord.order_status LIKE N'%" & SearchText & "%'
                        OR ord.payment_type LIKE N'%" & SearchText & "%'
                        OR cus.customer_code LIKE N'%" & SearchText & "%'
                        OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & SearchText & "%'
                        OR cus.customer_name LIKE N'%" & SearchText & "%'
                        OR prd.pipe_code LIKE N'%" & SearchText & "%'
                        OR prd.pipe_name LIKE N'%" & SearchText & "%'
                        OR prd.pipe_size LIKE N'%" & SearchText & "%'
                        OR itm.item_status LIKE N'%" & SearchText & "%'
                    )"
            End If

            If CustomerID > 0 Then
                Value_Where &= " AND ord.customer_id = " & CustomerID.ToString
            End If

            ' An empty or all-items status adds no condition. Any other selection must equal
            ' order_status exactly.
            If Combo_order_status.Text.Trim() <> "" AndAlso
               Combo_order_status.Text <> "ทั้งหมด" Then
                Value_Where &= " AND ord.order_status = N'" &
                               Combo_order_status.Text.Replace("'", "''") & "'"
            End If

            ' BaseData holds the filtered item rows, and three SELECTs are combined over it:
            ' details, monthly sums grouped by month_key and a grand sum. Unit price is 0 on total
            ' rows because prices are not summed. The ORDER BY puts the grand total last, then
            ' sorts months newest first, with each month's details before its total row and
            ' details by descending ids. For items in two months, the order is: later month
            ' details, later month total, earlier month details, earlier month total, grand total.
            M_cd.Sql = $"
                WITH BaseData AS (
                    SELECT
                        ord.customer_order_id,
                        itm.customer_order_item_id,
                        ord.customer_order_date,
                        FORMAT(ord.customer_order_date, 'yyyyMM') AS month_key,
                        FORMAT(ord.customer_order_date, 'MMMM yyyy', 'TH') AS month_name_th,
                        FORMAT(ord.customer_order_date, 'dd MMM yy', 'TH') AS order_date_th,
                        CASE WHEN ord.required_date IS NULL THEN N'' ELSE FORMAT(ord.required_date, 'dd MMM yy', 'TH') END AS required_date_th,
                        ord.customer_order_number,
                        ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_name,
                        ISNULL(cus.customer_name, N'') AS customer_full_name,
                        ISNULL(prd.pipe_code, N'') AS pipe_code,
                        ISNULL(prd.pipe_name, N'') AS pipe_name,
                        ISNULL(prd.pipe_size, N'') AS pipe_size,
                        ISNULL(itm.quantity_ordered, 0) AS quantity_ordered,
                        ISNULL(itm.weight_std_kg, 0) AS weight_std_kg,
                        ISNULL(itm.unit_price, 0) AS unit_price,
                        ISNULL(itm.discount_amount, 0) AS discount_amount,
                        ISNULL(itm.total_amount, 0) AS total_amount,
                        ISNULL(itm.production_required, 0) AS production_required,
                        ISNULL(itm.item_status, N'') AS item_status,
                        ISNULL(ord.order_status, N'') AS order_status,
                        ISNULL(ord.payment_type, N'') AS payment_type,
                        ISNULL(itm.item_remark, N'') AS item_remark
                    FROM tbl_pipe_customer_order_item itm
                    INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
                    LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                    LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                    WHERE {Value_Where}
                )
                SELECT *
                FROM (
                SELECT
                    N'DETAIL' AS row_type,
                    month_key,
                    1 AS row_sort,
                    customer_order_id,
                    customer_order_item_id,
                    order_date_th,
                    required_date_th,
                    customer_order_number,
                    customer_name,
                    customer_full_name,
                    pipe_code,
                    pipe_name,
                    pipe_size,
                    quantity_ordered,
                    weight_std_kg,
                    unit_price,
                    discount_amount,
                    total_amount,
                    production_required,
                    item_status,
                    order_status,
                    payment_type,
                    item_remark
                FROM BaseData
                UNION ALL
                SELECT
                    N'MONTH_TOTAL' AS row_type,
                    month_key,
                    2 AS row_sort,
                    NULL AS customer_order_id,
                    NULL AS customer_order_item_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'รวมรายเดือน' AS customer_order_number,
                    month_name_th AS customer_name,
                    month_name_th AS customer_full_name,
                    N'' AS pipe_code,
                    N'' AS pipe_name,
                    N'' AS pipe_size,
                    SUM(quantity_ordered),
                    SUM(weight_std_kg),
                    0 AS unit_price,
                    SUM(discount_amount),
                    SUM(total_amount),
                    SUM(production_required),
                    N'' AS item_status,
                    N'' AS order_status,
                    N'' AS payment_type,
                    N'' AS item_remark
                FROM BaseData
                GROUP BY month_key, month_name_th
                UNION ALL
                SELECT
                    N'GRAND_TOTAL' AS row_type,
                    N'999999' AS month_key,
                    3 AS row_sort,
                    NULL AS customer_order_id,
                    NULL AS customer_order_item_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'รวมสุทธิ' AS customer_order_number,
                    N'' AS customer_name,
                    N'' AS customer_full_name,
                    N'' AS pipe_code,
                    N'' AS pipe_name,
                    N'' AS pipe_size,
                    SUM(quantity_ordered),
                    SUM(weight_std_kg),
                    0 AS unit_price,
                    SUM(discount_amount),
                    SUM(total_amount),
                    SUM(production_required),
                    N'' AS item_status,
                    N'' AS order_status,
                    N'' AS payment_type,
                    N'' AS item_remark
                FROM BaseData
                ) AS AllRows
                ORDER BY
                    CASE WHEN row_sort = 3 THEN 1 ELSE 0 END,
                    month_key DESC,
                    row_sort,
                    customer_order_id DESC,
                    customer_order_item_id DESC
            "

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            ' The old rows are removed first, so grid row i lines up with result row i in the loop
            ' below.
            DataGridView1.Rows.Clear()

            ' Counts detail rows only, so numbering runs 1, 2, 3 across months and skips the total
            ' rows.
            Dim rowNo As Integer = 1

            For i As Integer = 0 To dt.Rows.Count - 1
                DataGridView1.Rows.Add()

                Dim row As DataGridViewRow = DataGridView1.Rows(i)
                Dim rowType As String = dt.Rows(i)("row_type").ToString()

                row.Height = 26

                If rowType = "DETAIL" Then
                    ' Only detail rows get a Tag, holding the order id and item id as strings.
                    ' Total rows have NULL ids and get Nothing.
                    row.Tag = Tuple.Create(
                        dt.Rows(i)("customer_order_id").ToString(),
                        dt.Rows(i)("customer_order_item_id").ToString()
                    )
                    row.Cells(GridColumnIndex.RowNo).Value = rowNo
                    rowNo += 1
                Else
                    row.Tag = Nothing
                    row.Cells(GridColumnIndex.RowNo).Value = ""
                End If

                row.Cells(GridColumnIndex.OrderDate).Value =
                    dt.Rows(i)("order_date_th").ToString()

                row.Cells(GridColumnIndex.OrderNumber).Value =
                    dt.Rows(i)("customer_order_number").ToString()

                row.Cells(GridColumnIndex.OrderNumber).Style.ForeColor = Color.Blue

                row.Cells(GridColumnIndex.CustomerName).Value =
                    dt.Rows(i)("customer_name").ToString()
                row.Cells(GridColumnIndex.CustomerName).ToolTipText =
                    dt.Rows(i)("customer_full_name").ToString()

                row.Cells(GridColumnIndex.ProductCode).Value =
                    dt.Rows(i)("pipe_code").ToString()

                row.Cells(GridColumnIndex.ProductName).Value =
                    dt.Rows(i)("pipe_name").ToString()

                row.Cells(GridColumnIndex.PipeSize).Value =
                    dt.Rows(i)("pipe_size").ToString()

                ' Quantity and weight use FormatNumberValue, so a NULL or text that cannot be
                ' parsed shows as 0.00 rather than failing.
                row.Cells(GridColumnIndex.Qty).Value =
                    FormatNumberValue(dt.Rows(i)("quantity_ordered"), "#,##0.00")

                row.Cells(GridColumnIndex.Qty).Style.ForeColor = Color.Blue

                row.Cells(GridColumnIndex.WeightStd).Value =
                    FormatNumberValue(dt.Rows(i)("weight_std_kg"), "#,##0.00")

                row.Cells(GridColumnIndex.UnitPrice).Value =
                    M_gn.SafeToDoubleString(dt.Rows(i)("unit_price"), "#,##0.00")

                row.Cells(GridColumnIndex.DiscountAmount).Value =
                    M_gn.SafeToDoubleString(dt.Rows(i)("discount_amount"), "#,##0.00")

                row.Cells(GridColumnIndex.TotalAmount).Value =
                    M_gn.SafeToDoubleString(dt.Rows(i)("total_amount"), "#,##0.00")

                row.Cells(GridColumnIndex.TotalAmount).Style.ForeColor = Color.Blue

                row.Cells(GridColumnIndex.ProductionRequired).Value =
                    FormatNumberValue(dt.Rows(i)("production_required"), "#,##0")

                row.Cells(GridColumnIndex.ItemStatus).Value =
                    dt.Rows(i)("item_status").ToString()
                ' Item status colouring is applied only to detail rows. Total rows have no item
                ' status, so they keep the summary row style.
                If rowType = "DETAIL" Then
                    ApplyItemStatusCellStyle(row.Cells(GridColumnIndex.ItemStatus), dt.Rows(i)("item_status").ToString())
                End If

                row.Cells(GridColumnIndex.OrderStatus).Value =
                    dt.Rows(i)("order_status").ToString()

                ' Total rows carry an empty order status, which falls to the default branch of
                ' GetOrderStatusColor.
                row.Cells(GridColumnIndex.OrderStatus).Style.ForeColor =
                    GetOrderStatusColor(dt.Rows(i)("order_status").ToString())

                row.Cells(GridColumnIndex.RequiredDate).Value =
                    dt.Rows(i)("required_date_th").ToString()

                row.Cells(GridColumnIndex.PaymentType).Value =
                    dt.Rows(i)("payment_type").ToString()

                row.Cells(GridColumnIndex.PaymentType).Style.ForeColor =
                   GetPaymentTypeColor(dt.Rows(i)("payment_type").ToString())

                row.Cells(GridColumnIndex.Remark).Value =
                    dt.Rows(i)("item_remark").ToString()
                ' The summary style is applied after all cells are filled, so its colours can
                ' override the per-cell ones set above.
                If rowType <> "DETAIL" Then
                    ApplySummaryRowStyle(DataGridView1.Rows(i), rowType)
                End If
            Next

        Catch ex As Exception
            ' Any failure while building the query, running it or filling the grid ends here. Rows
            ' added before the failure stay in the grid.
            M_cd.msg_confirm("แสดงรายละเอียดออเดอร์ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            ' Runs on both success and failure, so the wait cursor never stays on.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Bold for all summary rows, with one colour pair for the grand total and another for monthly
    ''' totals.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(ByVal row As DataGridViewRow, ByVal rowType As String)
        row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)

        If rowType = "GRAND_TOTAL" Then
            row.DefaultCellStyle.BackColor = Color.LightYellow
            row.DefaultCellStyle.ForeColor = Color.DarkBlue
        Else
            row.DefaultCellStyle.BackColor = Color.AliceBlue
            row.DefaultCellStyle.ForeColor = Color.Maroon
        End If

        ' Cells 2 and 11 are OrderNumber and TotalAmount, which were set blue per cell. A cell
        ' style overrides the row default, so they are reset to the row colour here.
        row.Cells(2).Style.ForeColor = row.DefaultCellStyle.ForeColor
        row.Cells(11).Style.ForeColor = row.DefaultCellStyle.ForeColor
    End Sub
    ''' <summary>
    ''' Leading and trailing spaces are ignored. Any status not listed, including an empty one, gets
    ''' red.
    ''' </summary>
    Private Function GetOrderStatusColor(ByVal orderStatus As String) As Color
        Select Case orderStatus.Trim()

            Case "ส่งมอบแล้ว"
                Return Color.Green

            Case "ยกเลิก"
                Return Color.Gray

            Case "กำลังผลิต", "ผลิตเสร็จ", "รอส่งมอบ"
                Return Color.Blue

            Case Else
                Return Color.Red

        End Select
    End Function
    ''' <summary>
    ''' Red marks the listed status; every other item status is shown in black.
    ''' </summary>
    Private Sub ApplyItemStatusCellStyle(ByVal cell As DataGridViewCell, ByVal itemStatus As String)
        If itemStatus.Trim() = "รอผลิต" OrElse itemStatus.Trim() = "รอผลิต" Then
            cell.Style.ForeColor = Color.Red
        Else
            cell.Style.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Only the one listed payment type is green; every other value, including an empty one, is
    ''' red.
    ''' </summary>
    Private Function GetPaymentTypeColor(ByVal PaymentType As String) As Color
        Select Case PaymentType.Trim()
            Case "เงินสด"
                Return Color.Green
            Case Else
                Return Color.Red
        End Select
    End Function

    ''' <summary>
    ''' Returns formatText applied to the value as a Decimal, using 0 for Nothing, DBNull or text
    ''' that does not parse. For example, 1234.5 with "#,##0.00" gives "1,234.50" and NULL gives
    ''' "0.00".
    ''' </summary>
    Private Function FormatNumberValue(ByVal value As Object, ByVal formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D.ToString(formatText)
        End If

        Dim result As Decimal = 0D
        ' The result of TryParse is ignored because a failed parse leaves result at 0, which is
        ' the intended fallback.
        Decimal.TryParse(value.ToString(), result)
        Return result.ToString(formatText)
    End Function

    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        ' Printing is handed to the report module and does not use the rows loaded in this grid.
        Call M_pipe_preview_report.Fuc_Print_ReportPipeCus_order_item()
    End Sub

End Class
