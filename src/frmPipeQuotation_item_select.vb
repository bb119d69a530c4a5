' Lets the user pick items from earlier pipe quotations and hand them to a sale form. On load it
' builds two grids: quotation headers on the left, from a filtered SQL query, and quotation items
' on the right, filled when a header row is clicked or a product search runs. Each row's Tag holds
' the ids behind it, so selection never depends on cell text. A checkbox switches the item grid
' between one quotation's items and every item ever quoted to that customer. Confirm gathers the
' checked item ids and passes them to the owning frmPipeSale's LoadQuotationItems; the dialog
' closes with OK only when that call returns True.
Imports System.Windows.Forms

Public Class frmPipeQuotation_item_select
    ''' <summary>
    ''' Customer filter for the header search and the fallback customer in customer-wide mode; 0
    ''' means no customer filter. get_data_customer sets it and btn_reset_Click clears it.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Cell positions in DataGridView1, in the same order SetupQuotationGrid adds its columns. A
    ''' change to either list must be matched in the other.
    ''' </summary>
    Private Class QuotationGridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const QuotationDate As Integer = 1
        Public Const QuotationNumber As Integer = 2
        Public Const CustomerName As Integer = 3
        Public Const Remark As Integer = 4
        Public Const TotalQty As Integer = 5
        Public Const NetTotal As Integer = 6
        Public Const PaymentType As Integer = 7
        Public Const QuotationStatus As Integer = 8
    End Class

    ''' <summary>
    ''' Cell positions used when writing item rows and when reading the checkbox. Selected (9) is
    ''' the checkbox column, the tenth and last one SetupItemGrid adds.
    ''' </summary>
    Private Class ItemGridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const QuotationDate As Integer = 1
        Public Const ProductCode As Integer = 2
        Public Const ProductName As Integer = 3
        Public Const Quantity As Integer = 4
        Public Const UnitPrice As Integer = 5
        Public Const DiscountAmount As Integer = 6
        Public Const TotalAmount As Integer = 7
        Public Const Remark As Integer = 8
        Public Const Selected As Integer = 9
    End Class

    ''' <summary>
    ''' Stored in each header row's Tag so GetSelectedQuotationInfo can read the quotation and
    ''' customer ids straight from the current row.
    ''' </summary>
    Private Class QuotationHeaderInfo
        Property QuotationID As Integer
        Property QuotationNumber As String
        Property CustomerID As Integer
    End Class

    ''' <summary>
    ''' Stored in each item row's Tag. QuotationItemID is the value GetSelectedQuotationItemIDs
    ''' collects for the sale form.
    ''' </summary>
    Private Class QuotationItemInfo
        Property QuotationID As Integer
        Property QuotationNumber As String
        Property QuotationItemID As Integer
        Property PipeID As Integer
    End Class

    Private Sub frmPipeQuotation_item_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Defaults the date filter to a range from about a year back up to the current month, so
        ' the first search returns recent quotations.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' "ทั้งหมด" is the no-filter entry: Search_data_to_dataGridView1 adds no status condition
        ' when it is the selected text.
        SetupComboBox(Combo_quotation_status, New Object() {"ทั้งหมด", "เปิดใบเสนอราคา", "ลูกค้ายืนยัน", "ไม่อนุมัติ", "ยกเลิก"})
        Combo_quotation_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        lbl_alert.Text = "เลือกใบเสนอราคาด้านซ้าย เพื่อดูรายการสินค้าด้านขวา"

        ' The order matters. Both grids need their columns before ApplyExpandedColumns indexes
        ' them, and before the search, which exits early on a grid with no columns.
        SetupQuotationGrid()
        SetupItemGrid()
        ApplyExpandedColumns()
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' DropDownList stops free typing, so the status text sent to SQL is always one of the listed
    ''' entries. Assigning Text afterwards selects the matching item.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupQuotationGrid()
        With DataGridView1
            .Columns.Clear()
            .Rows.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[False]
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True
            .ReadOnly = True

            AddQuotationTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddQuotationTextColumn("ColumnDate", "วันที่", 90, DataGridViewContentAlignment.MiddleCenter)
            AddQuotationTextColumn("ColumnQuotationNo", "เลขที่ใบเสนอราคา", 140, DataGridViewContentAlignment.MiddleCenter)
            AddQuotationTextColumn("ColumnCustomerName", "ลูกค้า", 140, DataGridViewContentAlignment.MiddleLeft)
            AddQuotationTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)
            AddQuotationTextColumn("ColumnTotalQty", "จำนวน", 80, DataGridViewContentAlignment.MiddleRight)
            ' NetTotal is the only header column with AutoSizeMode None, so it keeps its fixed 140
            ' width. The others use NotSet and inherit the grid's DisplayedCells sizing.
            AddQuotationTextColumn("ColumnNetTotal", "รวมสุทธิ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddQuotationTextColumn("ColumnPaymentType", "ชำระเงิน", 100, DataGridViewContentAlignment.MiddleCenter)
            AddQuotationTextColumn("ColumnStatus", "สถานะ", 110, DataGridViewContentAlignment.MiddleCenter)

            ' Sorting is turned off so rows keep the SQL order and the running row numbers written
            ' into column 0 stay in sequence.
            DisableGridSort(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' Every header column is a read-only text column. The alignment applies to data cells only;
    ''' header alignment is set grid-wide.
    ''' </summary>
    Private Sub AddQuotationTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment, Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim column As New DataGridViewTextBoxColumn With {
            .Name = name,
            .HeaderText = headerText,
            .AutoSizeMode = autoSizeMode,
            .Width = width
        }
        column.DefaultCellStyle.Alignment = alignment
        column.ReadOnly = True
        DataGridView1.Columns.Add(column)
    End Sub

    Private Sub SetupItemGrid()
        With DataGridView2
            .Rows.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True
            ' The grid itself stays editable so the checkbox column can be ticked; every other
            ' column is made read-only one by one below.
            .ReadOnly = False

            ' When the grid already has columns, they are not rebuilt. Only the read-only rule and
            ' the sort mode are applied, so Selected must still point at the checkbox column.
            If .Columns.Count > 0 Then
                For Each column As DataGridViewColumn In .Columns
                    column.ReadOnly = (column.Index <> ItemGridColumnIndex.Selected)
                Next

                .Columns(ItemGridColumnIndex.Selected).ReadOnly = False
                DisableGridSort(DataGridView2)
                Exit Sub
            End If

            ' Created first but added after all text columns, which puts it at index 9 to match
            ' ItemGridColumnIndex.Selected.
            Dim selectColumn As New DataGridViewCheckBoxColumn With {
                .Name = "ColumnSelect",
                .HeaderText = "เลือก",
                .Width = 55,
                .ReadOnly = False
            }

            AddItemTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddItemTextColumn("ColumnProductCode", "รหัสสินค้า", 110, DataGridViewContentAlignment.MiddleCenter)
            AddItemTextColumn("ColumnProductName", "รายการสินค้า", 240, DataGridViewContentAlignment.MiddleLeft)
            AddItemTextColumn("ColumnQuantity", "จำนวน", 80, DataGridViewContentAlignment.MiddleRight)
            AddItemTextColumn("ColumnUnitPrice", "ขาย/หน่วย", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddItemTextColumn("ColumnDiscount", "ส่วนลด", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddItemTextColumn("ColumnTotal", "รวมราคา", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddItemTextColumn("ColumnWeightActual", "น้ำหนัก", 90, DataGridViewContentAlignment.MiddleRight)
            AddItemTextColumn("ColumnRemark", "หมายเหตุ", 180, DataGridViewContentAlignment.MiddleLeft)
            .Columns.Add(selectColumn)

            ' AddItemTextColumn already sets ReadOnly on each text column; this loop also covers
            ' any column added another way, leaving only the checkbox editable.
            For Each column As DataGridViewColumn In .Columns
                If column.Index <> ItemGridColumnIndex.Selected Then
                    column.ReadOnly = True
                End If
            Next

            DisableGridSort(DataGridView2)
        End With
    End Sub

    Private Sub AddItemTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment, Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim column As New DataGridViewTextBoxColumn With {
            .Name = name,
            .HeaderText = headerText,
            .AutoSizeMode = autoSizeMode,
            .Width = width
        }
        column.DefaultCellStyle.Alignment = alignment
        column.ReadOnly = True
        DataGridView2.Columns.Add(column)
    End Sub

    ''' <summary>
    ''' NotSortable removes header-click sorting for every column currently in the grid, so it must
    ''' run after the columns are added.
    ''' </summary>
    Private Sub DisableGridSort(dgv As DataGridView)
        For Each column As DataGridViewColumn In dgv.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the header grid from the date, customer, status and search-text filters. It is
    ''' Friend, so another form can call it.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        ' Guards calls made before SetupQuotationGrid has run, for example via get_data_customer.
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        ' Item rows belong to the previous header selection, so they are cleared along with the
        ' hint text.
        DataGridView2.Rows.Clear()
        lbl_alert.Text = "เลือกใบเสนอราคาด้านซ้าย เพื่อดูรายการสินค้าด้านขวา"

        Dim condition As String = "WHERE q.quotation_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        ' CustomerID is an Integer, so it is appended as a bare number. 0 or less means all
        ' customers.
        If CustomerID > 0 Then condition &= " AND q.customer_id = " & CustomerID.ToString()
        If Combo_quotation_status.Text.Trim <> "" AndAlso Combo_quotation_status.Text.Trim <> "ทั้งหมด" Then
            ' Single quotes are doubled so the status text stays inside the N'...' literal. ISNULL
            ' makes a NULL status compare as an empty string.
            condition &= " AND ISNULL(q.quotation_status, N'') = N'" & Combo_quotation_status.Text.Trim.Replace("'", "''") & "'"
        End If

        ' One search text is matched as a substring against the quotation number, both customer
        ' names and the remark. For example, "A1" matches quotation numbers, customer names, short
        ' names or remarks that contain "A1".
        Dim search_text As String = txt_search_bill.Text.Trim.Replace("'", "''")
        If search_text <> "" Then
            condition &= "
                AND (
                    q.quotation_number LIKE N'%" & search_text & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & search_text & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & search_text & "%'
                    OR ISNULL(q.quotation_remark, N'') LIKE N'%" & search_text & "%'
                )"
        End If

        ' The item LEFT JOIN lets quotations with no items still appear, with total_qty 0.
        ' net_total comes from the header and is listed in GROUP BY, so it is not multiplied by
        ' the item count. Rows come newest first, with quotation_id breaking ties on the same
        ' date.
        M_cd.Sql = "
            SELECT
                q.quotation_id,
                q.customer_id,
                FORMAT(q.quotation_date, 'dd MMM yy', 'TH') AS quotation_date_th,
                q.quotation_number,
		        ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(SUM(itm.quantity), 0) AS total_qty,
                ISNULL(q.net_total, 0) AS net_total,
                ISNULL(q.payment_type, N'') AS payment_type,
                ISNULL(q.quotation_status, N'') AS quotation_status,
                ISNULL(q.quotation_remark, N'') AS quotation_remark
            FROM tbl_pipe_quotation_header q
            LEFT JOIN tbl_pipe_quotation_item itm ON q.quotation_id = itm.quotation_id
            LEFT JOIN tbl_pipe_customer cus ON q.customer_id = cus.customer_id
            " & condition & "
            GROUP BY
                q.quotation_id, q.customer_id, q.quotation_date, q.quotation_number,
                cus.customer_name, cus.customer_short_name, q.net_total,
                q.payment_type, q.quotation_status, q.quotation_remark
            ORDER BY q.quotation_date DESC, q.quotation_id DESC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' The grid is cleared only after the query returns, so the old rows stay until the new
        ' data is ready.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            With DataGridView1.Rows(rowIndex)
                .Height = 28
                ' A NULL customer_id becomes 0. LoadCustomerQuotationItems treats 0 as "no
                ' customer" and falls back to the form's CustomerID.
                .Tag = New QuotationHeaderInfo With {
                    .QuotationID = CInt(dt.Rows(i).Item("quotation_id")),
                    .QuotationNumber = dt.Rows(i).Item("quotation_number").ToString,
                    .CustomerID = If(IsDBNull(dt.Rows(i).Item("customer_id")), 0, CInt(dt.Rows(i).Item("customer_id")))
                }
                .Cells(QuotationGridColumnIndex.RowNo).Value = i + 1
                .Cells(QuotationGridColumnIndex.QuotationDate).Value = dt.Rows(i).Item("quotation_date_th").ToString
                .Cells(QuotationGridColumnIndex.QuotationNumber).Value = dt.Rows(i).Item("quotation_number").ToString
                .Cells(QuotationGridColumnIndex.QuotationNumber).Style.ForeColor = Color.Blue
                ' Shows the full name with the short name in brackets, e.g. "Somchai Pipe(SP)", or
                ' "Somchai Pipe()" when there is no short name. The tooltip carries the full name
                ' alone.
                .Cells(QuotationGridColumnIndex.CustomerName).Value = dt.Rows(i).Item("customer_name").ToString & "(" & dt.Rows(i).Item("customer_short_name").ToString & ")"
                .Cells(QuotationGridColumnIndex.CustomerName).ToolTipText = dt.Rows(i).Item("customer_name").ToString
                ' The quantity total is shown without decimals and net total with two, e.g. 1250.5
                ' becomes 1,250.50.
                .Cells(QuotationGridColumnIndex.TotalQty).Value = FormatNumberValue(dt.Rows(i).Item("total_qty"), "#,##0")
                .Cells(QuotationGridColumnIndex.NetTotal).Value = FormatNumberValue(dt.Rows(i).Item("net_total"), "#,##0.00")
                .Cells(QuotationGridColumnIndex.PaymentType).Value = dt.Rows(i).Item("payment_type").ToString
                .Cells(QuotationGridColumnIndex.QuotationStatus).Value = dt.Rows(i).Item("quotation_status").ToString
                .Cells(QuotationGridColumnIndex.Remark).Value = dt.Rows(i).Item("quotation_remark").ToString
                ' Runs after the status cell is filled, because the colour is chosen from that
                ' cell's text.
                ApplyQuotationStatusColor(DataGridView1.Rows(rowIndex))
            End With
        Next

        ' Re-applies the payment and status column visibility.
        ApplyExpandedColumns()
    End Sub

    ''' <summary>
    ''' Fills the item grid with the items of one quotation, filtered by the product search text.
    ''' Rows start unticked and carry no tooltip.
    ''' </summary>
    Private Sub LoadQuotationItems(quotationID As Integer)
        DataGridView2.Rows.Clear()
        ' 0 comes from GetSelectedQuotationID when no header row is current; the grid is left
        ' empty.
        If quotationID <= 0 Then Exit Sub

        ' The returned condition refers to the aliases itm and prd, so both queries that use it
        ' must keep those aliases.
        Dim condition As String = BuildProductSearchCondition()
        ' The product name prefers the item's own name and falls back to the product master name,
        ' with empty strings treated as missing, so a renamed line keeps its quoted name.
        M_cd.Sql = "
            SELECT
				FORMAT(qh.quotation_date,'dd MMM yy','TH') AS quotation_date_th,
                qh.quotation_id,
                qh.quotation_number,
                itm.quotation_item_id,
                itm.pipe_id,
                prd.pipe_code,
                COALESCE(NULLIF(itm.item_product_name, N''), NULLIF(prd.pipe_name, N''), N'') AS pipe_name,
                ISNULL(itm.quantity, 0) AS quantity,
                ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                ISNULL(itm.unit_price, 0) AS unit_price,
                ISNULL(itm.discount_amount, 0) AS discount_amount,
                ISNULL(itm.total_amount, 0) AS total_amount,
                ISNULL(itm.item_remark, N'') AS item_remark
            FROM tbl_pipe_quotation_item itm
			INNER JOIN tbl_pipe_quotation_header qh ON itm.quotation_id=qh.quotation_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            WHERE itm.quotation_id = " & quotationID.ToString() & "
              " & condition & "
            ORDER BY qh.quotation_date DESC, qh.quotation_id DESC, itm.quotation_item_id DESC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView2.Rows.Add()
            With DataGridView2.Rows(rowIndex)
                .Height = 28
                ' quotation_item_id is converted without a DBNull check, so the query must always
                ' return it. quotation_id and pipe_id fall back to 0.
                .Tag = New QuotationItemInfo With {
                    .QuotationID = If(IsDBNull(dt.Rows(i).Item("quotation_id")), 0, CInt(dt.Rows(i).Item("quotation_id"))),
                    .QuotationNumber = dt.Rows(i).Item("quotation_number").ToString,
                    .QuotationItemID = CInt(dt.Rows(i).Item("quotation_item_id")),
                    .PipeID = If(IsDBNull(dt.Rows(i).Item("pipe_id")), 0, CInt(dt.Rows(i).Item("pipe_id")))
                }
                .Cells(ItemGridColumnIndex.Selected).Value = False
                .Cells(ItemGridColumnIndex.RowNo).Value = i + 1
                .Cells(ItemGridColumnIndex.QuotationDate).Value = dt.Rows(i).Item("quotation_date_th").ToString
                .Cells(ItemGridColumnIndex.ProductCode).Value = dt.Rows(i).Item("pipe_code").ToString
                .Cells(ItemGridColumnIndex.ProductCode).Style.ForeColor = Color.Blue
                .Cells(ItemGridColumnIndex.ProductName).Value = dt.Rows(i).Item("pipe_name").ToString
                .Cells(ItemGridColumnIndex.Quantity).Value = FormatNumberValue(dt.Rows(i).Item("quantity"), "#,##0.##")
                .Cells(ItemGridColumnIndex.UnitPrice).Value = FormatNumberValue(dt.Rows(i).Item("unit_price"), "#,##0.00")
                .Cells(ItemGridColumnIndex.UnitPrice).Style.BackColor = Color.PaleTurquoise
                .Cells(ItemGridColumnIndex.DiscountAmount).Value = FormatNumberValue(dt.Rows(i).Item("discount_amount"), "#,##0.00")
                .Cells(ItemGridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i).Item("total_amount"), "#,##0.00")
                .Cells(ItemGridColumnIndex.Remark).Value = dt.Rows(i).Item("item_remark").ToString
            End With
        Next

        ' The hint shows one message when this quotation has no matching items and another when
        ' rows are ready to pick.
        lbl_alert.Text = If(dt.Rows.Count = 0, "ใบเสนอราคานี้ยังไม่มีรายการสินค้า", "เลือกรายการด้านขวา แล้วกดนำไปใช้")
        ApplyExpandedColumns()
    End Sub

    ''' <summary>
    ''' Chooses the item source from the checkbox: every quote sent to the customer, or only the
    ''' selected quotation. Every item-refresh trigger goes through here.
    ''' </summary>
    Private Sub LoadQuotationItemsForCurrentMode()
        If CheckEdit_quotation_all.Checked Then
            LoadCustomerQuotationItems()
        Else
            LoadQuotationItems(GetSelectedQuotationID())
        End If
    End Sub

    Private Sub LoadCustomerQuotationItems()
        DataGridView2.Rows.Clear()

        ' The customer comes from the selected header row first, then from the form's customer
        ' filter. If neither is above 0, the user is asked to pick one. For example, with no row
        ' selected and CustomerID = 12, items from customer 12's quotations are listed.
        Dim selectedCustomerID As Integer = GetSelectedQuotationCustomerID()
        If selectedCustomerID <= 0 Then selectedCustomerID = CustomerID
        If selectedCustomerID <= 0 Then
            lbl_alert.Text = "กรุณาเลือกใบเสนอราคาหรือลูกค้า เพื่อดูสินค้าที่เคยเสนอ"
            Exit Sub
        End If

        Dim condition As String = BuildProductSearchCondition()
        ' Quotations whose status is "ยกเลิก" are left out, and ISNULL keeps NULL-status
        ' quotations in. The date and status filters of the header grid do not apply here.
        M_cd.Sql = "
            SELECT
				FORMAT(qh.quotation_date,'dd MMM yy','TH') AS quotation_date_th,
                qh.quotation_id,
                qh.quotation_number,
                itm.quotation_item_id,
                itm.pipe_id,
                prd.pipe_code,
                COALESCE(NULLIF(itm.item_product_name, N''), NULLIF(prd.pipe_name, N''), N'') AS pipe_name,
                ISNULL(itm.quantity, 0) AS quantity,
                ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                ISNULL(itm.unit_price, 0) AS unit_price,
                ISNULL(itm.discount_amount, 0) AS discount_amount,
                ISNULL(itm.total_amount, 0) AS total_amount,
                ISNULL(itm.item_remark, N'') AS item_remark
            FROM tbl_pipe_quotation_item itm
			INNER JOIN tbl_pipe_quotation_header qh ON itm.quotation_id=qh.quotation_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            WHERE qh.customer_id = " & selectedCustomerID.ToString() & "
              AND ISNULL(qh.quotation_status, N'') <> N'ยกเลิก'
              " & condition & "
            ORDER BY qh.quotation_date DESC, qh.quotation_id DESC, itm.quotation_item_id DESC
        "

        ' Customer-wide rows start unticked, so the user must choose which earlier price to reuse.
        BindQuotationItemRows(M_cd.cmd_excuteTeDataTable, False)
    End Sub

    ''' <summary>
    ''' Returns "" when the product box is empty; otherwise it returns an AND group appended right
    ''' after the WHERE clause. Its name expression is the same one the SELECT uses, so a match is
    ''' against the name the user sees.
    ''' </summary>
    Private Function BuildProductSearchCondition() As String
        Dim search_text As String = txt_search_product.Text.Trim.Replace("'", "''")
        If search_text = "" Then Return ""

        Return "
              AND (
                    ISNULL(prd.pipe_code, N'') LIKE N'%" & search_text & "%'
                    OR COALESCE(NULLIF(itm.item_product_name, N''), NULLIF(prd.pipe_name, N''), N'') LIKE N'%" & search_text & "%'
                    OR ISNULL(prd.pipe_grade, N'') LIKE N'%" & search_text & "%'
                    OR ISNULL(prd.pipe_size, N'') LIKE N'%" & search_text & "%'
                    OR ISNULL(itm.item_remark, N'') LIKE N'%" & search_text & "%'
                  )"
    End Function

    ''' <summary>
    ''' Writes item rows the same way LoadQuotationItems does. It also adds a tooltip naming the
    ''' source quotation, which tells rows from different quotations apart in customer-wide mode.
    ''' </summary>
    Private Sub BindQuotationItemRows(dt As DataTable, checkedByDefault As Boolean)
        DataGridView2.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView2.Rows.Add()
            With DataGridView2.Rows(rowIndex)
                .Height = 28
                .Tag = New QuotationItemInfo With {
                    .QuotationID = If(IsDBNull(dt.Rows(i).Item("quotation_id")), 0, CInt(dt.Rows(i).Item("quotation_id"))),
                    .QuotationNumber = dt.Rows(i).Item("quotation_number").ToString,
                    .QuotationItemID = CInt(dt.Rows(i).Item("quotation_item_id")),
                    .PipeID = If(IsDBNull(dt.Rows(i).Item("pipe_id")), 0, CInt(dt.Rows(i).Item("pipe_id")))
                }
                ' checkedByDefault sets the initial tick on every row. GetSelectedQuotationItemIDs
                ' later reads this cell.
                .Cells(ItemGridColumnIndex.Selected).Value = checkedByDefault
                .Cells(ItemGridColumnIndex.RowNo).Value = i + 1
                .Cells(ItemGridColumnIndex.QuotationDate).Value = dt.Rows(i).Item("quotation_date_th").ToString
                .Cells(ItemGridColumnIndex.ProductCode).Value = dt.Rows(i).Item("pipe_code").ToString
                .Cells(ItemGridColumnIndex.ProductCode).Style.ForeColor = Color.Blue
                .Cells(ItemGridColumnIndex.ProductName).Value = dt.Rows(i).Item("pipe_name").ToString
                .Cells(ItemGridColumnIndex.Quantity).Value = FormatNumberValue(dt.Rows(i).Item("quantity"), "#,##0.##")
                .Cells(ItemGridColumnIndex.UnitPrice).Value = FormatNumberValue(dt.Rows(i).Item("unit_price"), "#,##0.00")
                .Cells(ItemGridColumnIndex.UnitPrice).Style.BackColor = Color.PaleTurquoise
                .Cells(ItemGridColumnIndex.DiscountAmount).Value = FormatNumberValue(dt.Rows(i).Item("discount_amount"), "#,##0.00")
                .Cells(ItemGridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i).Item("total_amount"), "#,##0.00")
                .Cells(ItemGridColumnIndex.Remark).Value = dt.Rows(i).Item("item_remark").ToString
                For Each cell As DataGridViewCell In .Cells
                    cell.ToolTipText = "ใบเสนอราคา: " & dt.Rows(i).Item("quotation_number").ToString
                Next
            End With
        Next

        ' The message depends on both the row count and the current mode, giving four possible
        ' hints.
        lbl_alert.Text = If(
            dt.Rows.Count = 0,
            If(CheckEdit_quotation_all.Checked, "ไม่พบสินค้าที่เคยเสนอให้ลูกค้ารายนี้", "ใบเสนอราคานี้ยังไม่มีรายการสินค้า"),
            If(CheckEdit_quotation_all.Checked, "เลือกแถวราคาที่ต้องการนำไปขาย", "เลือกรายการด้านขวา แล้วกดนำไปใช้"))
        ApplyExpandedColumns()
    End Sub

    ''' <summary>
    ''' Turns a database value into display text. NULL or Nothing gives zero in the given format,
    ''' e.g. "0.00". A value that fails to parse also shows as zero.
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D.ToString(formatText)

        Dim number As Decimal = 0D
        ' Commas are stripped first so already-grouped text such as "1,250.5" still parses. The
        ' TryParse result is ignored, and number stays 0 on failure.
        Decimal.TryParse(value.ToString.Replace(",", ""), number)
        Return number.ToString(formatText)
    End Function

    ''' <summary>
    ''' The status cell must already hold a value, since ToString is called on it directly.
    ''' "ลูกค้ายืนยัน" is green, "ยกเลิก" and "ไม่อนุมัติ" are gray, and anything else, including an
    ''' empty status, is red.
    ''' </summary>
    Private Sub ApplyQuotationStatusColor(row As DataGridViewRow)
        Dim status_text As String = row.Cells(QuotationGridColumnIndex.QuotationStatus).Value.ToString

        If status_text = "ลูกค้ายืนยัน" Then
            row.Cells(QuotationGridColumnIndex.QuotationStatus).Style.ForeColor = Color.Green
        ElseIf status_text = "ยกเลิก" OrElse status_text = "ไม่อนุมัติ" Then
            row.Cells(QuotationGridColumnIndex.QuotationStatus).Style.ForeColor = Color.Gray
        Else
            row.Cells(QuotationGridColumnIndex.QuotationStatus).Style.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' The extra-columns checkbox shows or hides header columns 7 and 8 (payment type and status).
    ''' The discount and remark columns of the item grid are always forced visible.
    ''' </summary>
    Private Sub ApplyExpandedColumns()
        Dim show_extra As Boolean = CheckEdit_Ex_colum.Checked
        ' Skips the header grid until it has all nine columns, since indexes 7 and 8 would not
        ' exist yet.
        If DataGridView1.Columns.Count > 7 Then
            DataGridView1.Columns(7).Visible = show_extra
            DataGridView1.Columns(8).Visible = show_extra
        End If
        DataGridView2.Columns(ItemGridColumnIndex.DiscountAmount).Visible = True
        DataGridView2.Columns(ItemGridColumnIndex.Remark).Visible = True
    End Sub

    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged
        ApplyExpandedColumns()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Btn_Search_product_Click(sender As Object, e As EventArgs) Handles Btn_Search_product.Click
        LoadQuotationItemsForCurrentMode()
    End Sub

    Private Sub Combo_quotation_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_quotation_status.SelectedIndexChanged
        ' Programmatic Text changes at load and reset also fire this event. The Focused check
        ' limits the search to changes the user makes in the box.
        If Combo_quotation_status.Focused Then Search_data_to_dataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search_bill.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the Enter key handled stops the textbox processing it further, so Enter only
            ' triggers the search.
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub txt_search_product_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search_product.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            LoadQuotationItemsForCurrentMode()
        End If
    End Sub

    Private Sub CheckEdit_quotation_all_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_quotation_all.CheckedChanged
        ' Switching mode reloads the items at once, so the grid never shows rows from the other
        ' mode.
        LoadQuotationItemsForCurrentMode()
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Clears the customer, search-text and status filters but keeps the date range, then
        ' searches again.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search_bill.Text = ""
        Combo_quotation_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        ' Opens the customer picker modally over this form, telling it which form is asking
        ' through FormMode.
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeQuotation_item_select"
            .ShowDialog(Me)
        End With
    End Sub

    ''' <summary>
    ''' Loads the customer whose id is given as text, sets it as the filter and re-runs the header
    ''' search. An unknown id leaves the current filter as it was.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count = 0 Then Exit Sub

        CustomerID = CInt(dt.Rows(0).Item("customer_id"))
        txt_cus_name.Text = dt.Rows(0).Item("customer_name").ToString
        Search_data_to_dataGridView1()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header-row clicks (RowIndex -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' A row-header click has ColumnIndex -1, so Math.Max falls back to the first column.
        ' Setting CurrentCell makes CurrentRow the clicked row before the item reload reads its
        ' Tag.
        DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(Math.Max(0, e.ColumnIndex))
        LoadQuotationItemsForCurrentMode()
    End Sub

    ''' <summary>
    ''' Returns 0 when no header row is current or its Tag is not a QuotationHeaderInfo.
    ''' </summary>
    Private Function GetSelectedQuotationID() As Integer
        Dim info As QuotationHeaderInfo = GetSelectedQuotationInfo()
        Return If(info Is Nothing, 0, info.QuotationID)
    End Function

    ''' <summary>
    ''' Returns 0 both when nothing is selected and when the quotation has no customer.
    ''' </summary>
    Private Function GetSelectedQuotationCustomerID() As Integer
        Dim info As QuotationHeaderInfo = GetSelectedQuotationInfo()
        Return If(info Is Nothing, 0, info.CustomerID)
    End Function

    Private Function GetSelectedQuotationInfo() As QuotationHeaderInfo
        If DataGridView1.CurrentRow Is Nothing Then Return Nothing
        Return TryCast(DataGridView1.CurrentRow.Tag, QuotationHeaderInfo)
    End Function

    ''' <summary>
    ''' Collects the QuotationItemID of every ticked row, in grid order and without repeats. Rows
    ''' with no Tag, an unticked box or an id of 0 or less are skipped.
    ''' </summary>
    Private Function GetSelectedQuotationItemIDs() As List(Of Integer)
        Dim ids As New List(Of Integer)
        For Each row As DataGridViewRow In DataGridView2.Rows
            If row.Tag Is Nothing Then Continue For

            Dim selected As Boolean = False
            ' The cell value is read as text and parsed, so a missing or unparsable value counts
            ' as unticked.
            If row.Cells(ItemGridColumnIndex.Selected).Value IsNot Nothing Then
                Boolean.TryParse(row.Cells(ItemGridColumnIndex.Selected).Value.ToString, selected)
            End If
            If selected = False Then Continue For

            Dim info As QuotationItemInfo = TryCast(row.Tag, QuotationItemInfo)
            If info IsNot Nothing AndAlso info.QuotationItemID > 0 AndAlso Not ids.Contains(info.QuotationItemID) Then
                ids.Add(info.QuotationItemID)
            End If
        Next
        Return ids
    End Function

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' A checkbox click stays a pending edit while the cell is current. Committing it here
        ' makes sure the last box the user clicked is counted.
        If DataGridView2.IsCurrentCellDirty Then DataGridView2.CommitEdit(DataGridViewDataErrorContexts.Commit)
        DataGridView2.EndEdit()

        ' In customer-wide mode no single quotation applies, so 0 is sent and the chosen items may
        ' come from several quotations. Otherwise a header row must be selected.
        Dim quotationID As Integer = If(CheckEdit_quotation_all.Checked, 0, GetSelectedQuotationID())
        If quotationID <= 0 AndAlso CheckEdit_quotation_all.Checked = False Then
            M_cd.msg_confirm("กรุณาเลือกใบเสนอราคาที่ต้องการนำไปขาย", "แจ้งเตือน")
            Exit Sub
        End If

        Dim selectedIDs As List(Of Integer) = GetSelectedQuotationItemIDs()
        If selectedIDs.Count = 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการสินค้าอย่างน้อย 1 รายการ", "แจ้งเตือน")
            Exit Sub
        End If

        ' The form that opened this dialog is preferred. If it is not a frmPipeSale, the default
        ' frmPipeSale instance receives the items.
        Dim owner_form As frmPipeSale = TryCast(Me.Owner, frmPipeSale)
        If owner_form Is Nothing Then owner_form = frmPipeSale
        ' The dialog stays open when the sale form reports failure, so the user can change the
        ' selection.
        If owner_form.LoadQuotationItems(quotationID, selectedIDs) Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class
