' Shows quotation line items filtered by date range, customer, status and free text. Load fills
' the filter controls and builds the grid columns first. Activation, the search button, Enter in
' the search box, a user's status pick, reset and a customer lookup all funnel into
' Search_data_to_dataGridView1. That method wraps LoadSearchResults, which builds the WHERE text
' from the controls and the CustomerID field, runs the query and writes each result row into the
' grid by the fixed column positions in GridColumnIndex.
Option Explicit On

Imports System.Data
Imports System.Windows.Forms

Public Class frmPipeQuotation_item

    ''' <summary>
    ''' Cell positions used by LoadSearchResults. They must follow the order in which
    ''' SetupDataGridView adds columns, so inserting or moving a column means shifting every
    ''' constant after it.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const QuotationDate As Integer = 1
        Public Const QuotationNumber As Integer = 2
        Public Const CustomerShortName As Integer = 3
        Public Const CustomerName As Integer = 4
        Public Const PipeCode As Integer = 5
        Public Const PipeName As Integer = 6
        Public Const Qty As Integer = 7
        Public Const UnitPrice As Integer = 8
        Public Const DiscountAmount As Integer = 9
        Public Const TotalAmount As Integer = 10
        Public Const ItemStatus As Integer = 11
        Public Const CreatedBy As Integer = 12
        Public Const Remark As Integer = 13
    End Class

    ''' <summary>
    ''' Zero means no customer filter. get_data_customer sets it and btn_reset_Click clears it back
    ''' to zero.
    ''' </summary>
    Friend CustomerID As Integer = 0

    Private Sub frmPipeQuotation_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range starts at the helper's first day for this month and ends at its last
        ' day for next month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))
        SetupComboBox(Combo_quotation_status, {"ทั้งหมด", "เปิดใบเสนอราคา", "ลูกค้ายืนยัน", "ไม่อนุมัติ", "ยกเลิก"})
        Combo_quotation_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        SetupDataGridView()
    End Sub

    Private Sub SetupComboBox(ByVal combo As ComboBox, ByVal items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        ' DropDownList lets Text take only listed items, so assigning a listed string to Text
        ' selects that item.
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10.0!, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10.0!, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่เสนอราคา", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnQuotationNo", "เลขที่ใบเสนอราคา", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            ' AllCells widens this column to its longest value rather than only the rows on
            ' screen.
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 220, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.AllCells)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 260, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.AllCells)
            ' Sets a floor so the AllCells autosize never shrinks the product name below 260, and
            ' turns off the grid-wide wrapping for this column alone.
            .Columns("ColumnPipeName").MinimumWidth = 260
            .Columns("ColumnPipeName").DefaultCellStyle.WrapMode = DataGridViewTriState.False
            AddTextColumn("ColumnQty", "จำนวน", 80, DataGridViewContentAlignment.MiddleRight)
            ' Amount columns use None so they keep a fixed 140 width instead of following the
            ' grid's DisplayedCells mode.
            AddTextColumn("ColumnUnitPrice", "ราคา/หน่วย", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnDiscount", "ส่วนลด", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnTotal", "รวมราคา", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะรายการ", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' Every column is display-only; the grid is filled in code and never edited in place.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            ' Called only after every column exists.
            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    Private Sub AddTextColumn(ByVal name As String, ByVal headerText As String, ByVal width As Integer, ByVal alignment As DataGridViewContentAlignment, Optional ByVal autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim col As New DataGridViewTextBoxColumn
        col.Name = name
        col.HeaderText = headerText
        ' NotSet lets the column fall back to the grid's AutoSizeColumnsMode, which is
        ' DisplayedCells here.
        col.AutoSizeMode = autoSizeMode
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeQuotation_item_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Call Me.Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Me.Search_data_to_dataGridView1()
    End Sub

    Private Sub Combo_quotation_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_quotation_status.SelectedIndexChanged
        ' Focused limits this to a user's pick. Assigning Text in Load or reset also changes the
        ' selection but does not run a search from here.
        If Combo_quotation_status.Focused Then Call Me.Search_data_to_dataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter. Handled stops the key from reaching the text box as a character.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Me.Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Clears every filter back to its Load state and then reloads.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_quotation_status.Text = "ทั้งหมด"
        Me.Search_data_to_dataGridView1()
    End Sub

    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        With frmPipeCustomer_search_select
            ' FormMode is set before ShowDialog so the dialog opens in this form's mode.
            .FormMode = "frmPipeQuotation_item"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' When no customer row matches the id, the method exits and leaves CustomerID, the name box
    ''' and the grid as they were. Otherwise it stores the id, shows the name and reruns the search
    ''' with the new filter.
    ''' </summary>
    Friend Sub get_data_customer(ByVal CUS_ID As String)
        ' The statement is assigned to Sql first and the parameterless call follows; keep that
        ' order.
        Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        If dt.Rows.Count = 0 Then Exit Sub
        CustomerID = CInt(dt.Rows(0)("customer_id"))
        txt_cus_name.Text = dt.Rows(0)("customer_name").ToString()
        Me.Search_data_to_dataGridView1()
    End Sub

    Friend Sub Search_data_to_dataGridView1()
        ' Returns until SetupDataGridView has built the columns, because LoadSearchResults writes
        ' cells by column index.
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        Dim oldCursor As Windows.Forms.Cursor = Windows.Forms.Cursor.Current
        Dim oldUseWaitCursor As Boolean = Me.UseWaitCursor
        Try
            Me.UseWaitCursor = True
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            LoadSearchResults()
        Finally
            Me.UseWaitCursor = oldUseWaitCursor
            Windows.Forms.Cursor.Current = oldCursor
        End Try
    End Sub

    Private Sub LoadSearchResults()
        Dim whereClause As String = ""

        ' BETWEEN includes both ends. Both picker values pass through the same GetdateStart
        ' helper.
        whereClause = "WHERE q.quotation_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' The id is numeric, so it is appended without quotes.
        If CustomerID > 0 Then whereClause &= " AND q.customer_id = " & CustomerID.ToString()

        ' The first combo item, or an empty text, means no status filter. Any other status must
        ' match exactly. A NULL status becomes empty, so it never matches a chosen status.
        If Combo_quotation_status.Text.Trim <> "" AndAlso Combo_quotation_status.Text.Trim <> "ทั้งหมด" Then
            whereClause &= " AND ISNULL(q.quotation_status, N'') = N'" & Combo_quotation_status.Text.Trim().Replace("'", "''") & "'"
        End If

        ' Quotes are doubled before the text goes into the literal, so A'B is sent as A''B.
        Dim searchText As String = txt_search.Text.Trim.Replace("'", "''")
        If searchText <> "" Then
            ' A row passes if any of six fields contains the text. The product name uses the same
            ' fallback as the displayed name, so users can find what they see.
            whereClause &= "
                AND (
                    q.quotation_number LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(prd.pipe_code, N'') LIKE N'%" & searchText & "%'
                    OR COALESCE(NULLIF(itm.item_product_name, N''), NULLIF(prd.pipe_name, N''), N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(itm.item_remark, N'') LIKE N'%" & searchText & "%'
                )"
        End If

        ' The INNER JOIN keeps only items that have a header. The LEFT JOINs keep items whose
        ' product or customer row is missing, and ISNULL turns those gaps into empty text or zero.
        ' Rows are sorted newest quotation id first, then item id within each quotation.
        Sql = "
            SELECT
                itm.quotation_item_id,
                q.quotation_id,
                q.quotation_number,
                FORMAT(q.quotation_date, 'dd MMM yy', 'TH') AS quotation_date_th,
                CASE
                    WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                        THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
                    WHEN ISNULL(cus.customer_name, N'') <> N'' THEN ISNULL(cus.customer_name, N'')
                    ELSE ISNULL(cus.customer_short_name, N'')
                END AS customer_display,
                ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                COALESCE(NULLIF(itm.item_product_name, N''), NULLIF(prd.pipe_name, N''), N'') AS pipe_name,
                ISNULL(itm.quantity, 0) AS quantity,
                ISNULL(itm.unit_price, 0) AS unit_price,
                ISNULL(itm.discount_amount, 0) AS discount_amount,
                ISNULL(itm.total_amount, 0) AS total_amount,
                ISNULL(itm.item_status, N'') AS item_status,
                ISNULL(q.created_by, N'') AS created_by,
                ISNULL(itm.item_remark, N'') AS item_remark
            FROM tbl_pipe_quotation_item itm
            INNER JOIN tbl_pipe_quotation_header q ON itm.quotation_id = q.quotation_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_customer cus ON q.customer_id = cus.customer_id
            " & whereClause & "
            ORDER BY q.quotation_id DESC, itm.quotation_item_id
        "

        Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

        ' Clearing first makes each search replace the grid instead of appending to it.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim r As Integer = DataGridView1.Rows.Add()
            Dim row As DataGridViewRow = DataGridView1.Rows(r)
            row.Height = 28
            ' Tag carries the item id, since no grid column holds it.
            row.Tag = CInt(dt.Rows(i)("quotation_item_id"))

            ' A display ordinal in query order, starting at 1. It is not a database value.
            row.Cells(GridColumnIndex.RowNo).Value = i + 1
            row.Cells(GridColumnIndex.QuotationDate).Value = dt.Rows(i)("quotation_date_th").ToString()
            row.Cells(GridColumnIndex.QuotationNumber).Value = dt.Rows(i)("quotation_number").ToString()
            row.Cells(GridColumnIndex.QuotationNumber).Style.ForeColor = Color.Blue
            row.Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString()
            row.Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
            row.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString()
            row.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString()
            row.Cells(GridColumnIndex.PipeCode).Value = dt.Rows(i)("pipe_code").ToString()
            row.Cells(GridColumnIndex.PipeName).Value = dt.Rows(i)("pipe_name").ToString()
            ' Quantities show as whole numbers and money with two decimals. For example, 1234.6
            ' with "#,##0" becomes "1,235" under the current culture's separators.
            row.Cells(GridColumnIndex.Qty).Value = FormatNumberValue(dt.Rows(i)("quantity"), "#,##0")
            row.Cells(GridColumnIndex.UnitPrice).Value = FormatNumberValue(dt.Rows(i)("unit_price"), "#,##0.00")
            row.Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(dt.Rows(i)("discount_amount"), "#,##0.00")
            row.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("total_amount"), "#,##0.00")
            row.Cells(GridColumnIndex.ItemStatus).Value = dt.Rows(i)("item_status").ToString()
            row.Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
            row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("item_remark").ToString()
        Next
    End Sub

    Private Function FormatNumberValue(ByVal value As Object, ByVal formatText As String) As String
        ' NULL or missing values print as zero in the same format, for example "0.00".
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D.ToString(formatText)

        Dim amt As Decimal = 0D

        ' When the text does not parse as a Decimal, TryParse leaves amt at 0 and zero is
        ' displayed.
        Decimal.TryParse(value.ToString(), amt)

        Return amt.ToString(formatText)
    End Function

    ''' <summary>
    ''' Colors the status cell by exact text. One status gives green, two others give gray, and any
    ''' other text, including empty, gives red.
    ''' </summary>
    Private Sub ApplyItemStatusColor(ByVal row As DataGridViewRow)
        Dim statusText As String = row.Cells(GridColumnIndex.ItemStatus).Value.ToString()

        If statusText = "ลูกค้ายืนยัน" Then
            row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Green
        ElseIf statusText = "ยกเลิก" OrElse statusText = "ไม่อนุมัติ" Then
            row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Gray
        Else
            row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Red
        End If
    End Sub

End Class
