''' <summary>
''' Lists pipe quotations in a grid filtered by date range, customer, status and free text, and
''' launches the add, edit and print actions for the selected row. Load sets the default filters and
''' builds the columns. Every search path (Activated, the search button, Enter in the search box, a
''' user change of status, reset, customer pick) ends in Search_data_to_dataGridView1, which builds
''' and runs one SQL query in LoadSearchResults and refills the grid. Each grid row keeps its
''' quotation_id in Tag, and GetSelectedQuotationID reads it back for the context menu, edit and
''' print handlers. CustomerID is the shared customer filter; zero means every customer.
''' </summary>
Public Class frmPipeQuotation_list
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Cell indexes used when filling and reading rows; each value must match the order in which
    ''' SetupDataGridView adds the columns (button first, then the thirteen text columns), or values
    ''' land in the wrong column.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const QuotationDate As Integer = 2
        Public Const QuotationNumber As Integer = 3
        Public Const CustomerShortName As Integer = 4
        Public Const CustomerName As Integer = 5
        Public Const TotalQty As Integer = 6
        Public Const TotalAmount As Integer = 7
        Public Const VatAmount As Integer = 8
        Public Const NetTotal As Integer = 9
        Public Const PaymentType As Integer = 10
        Public Const QuotationStatus As Integer = 11
        Public Const CreatedBy As Integer = 12
        Public Const Remark As Integer = 13
    End Class

    Private Sub frmPipeQuotation_list_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Default range runs from the first day of this month to the last day of next month, e.g.
        ' on any day in March it is 1 March to 30 April.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))

        ' The first entry, "ทั้งหมด", is the value LoadSearchResults treats as no status filter.
        SetupComboBox(Combo_quotation_status, New Object() {"ทั้งหมด", "เปิดใบเสนอราคา", "ลูกค้ายืนยัน", "ไม่อนุมัติ", "ยกเลิก"})
        ' With DropDownList style, setting Text selects the matching item, so this string must
        ' equal an item exactly.
        Combo_quotation_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        ' Built last in Load; Search_data_to_dataGridView1 returns early while the grid has no
        ' columns.
        SetupDataGridView()
    End Sub

    Private Sub SetupComboBox(ByVal combo As ComboBox, ByVal items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Columns left at NotSet inherit this mode, so their Width is only a start; the three
            ' money columns pass None so they keep a fixed 140.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            ' The button column is index 0 and shows "..." in every row; clicking it opens the row
            ' menu through DataGridView1_CellClick.
            Dim ColumnAction As New DataGridViewButtonColumn
            ColumnAction.HeaderText = "..."
            ColumnAction.Name = "ColumnAction"
            ColumnAction.Text = "..."
            ColumnAction.UseColumnTextForButtonValue = True
            ColumnAction.Width = 40
            .Columns.Add(ColumnAction)

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่เสนอราคา", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnQuotationNo", "เลขที่ใบเสนอราคา", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnTotalQty", "จำนวน", 80, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalAmount", "รวมราคา", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnVatAmount", "ภาษี", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnNetTotal", "รวมสุทธิ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnPaymentType", "ชำระเงิน", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnStatus", "สถานะ", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' Read-only applies to the button column as well; button cells still raise CellClick.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            ' Called after all columns exist, so it sees the full column set.
            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    Private Sub AddTextColumn(ByVal name As String, ByVal headerText As String, ByVal width As Integer, ByVal alignment As DataGridViewContentAlignment, Optional ByVal autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim column As New DataGridViewTextBoxColumn
        column.Name = name
        column.HeaderText = headerText
        column.AutoSizeMode = autoSizeMode
        column.Width = width
        column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(column)
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeQuotation_list_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        ' Activated also fires when a modal dialog opened from this form closes, so the list
        ' refreshes after an add or edit.
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Combo_quotation_status_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combo_quotation_status.SelectedIndexChanged
        ' Only a change made by the user while the combo has focus searches; the Text assignments
        ' in Load and btn_reset do not trigger a query from here.
        If Combo_quotation_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled stops the Enter character from reaching the text box.
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_reset.Click
        ' Clears every filter except the two dates, which keep their current values, and then
        ' searches once.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_quotation_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Create_bil()
        With frmPipeQuotation
            ' The form is cleared before the mode and button caption are set for a new quotation,
            ' then shown modally.
            Call .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            Call .ShowDialog()
        End With
    End Sub

    Private Sub btn_create_bil_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_create_bil.Click
        Call Create_bil()
    End Sub

    Private Sub btn_create_bil2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_create_bil2.Click
        Call Create_bil()
    End Sub

    Private Sub txt_cus_name_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        ' Opens the customer picker modally; FormMode tells it which caller opened it.
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeQuotation_list"
            Call .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Looks up one customer and makes it the filter. With no matching row it returns without
    ''' changes, so the previous CustomerID and name stay in force. Single quotes are doubled before
    ''' the id goes into the SQL literal.
    ''' </summary>
    Friend Sub get_data_customer(ByVal CUS_ID As String)
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count = 0 Then Return
        Me.CustomerID = CInt(dt.Rows(0)("customer_id"))
        txt_cus_name.Text = dt.Rows(0)("customer_name").ToString
        Call Search_data_to_dataGridView1()
    End Sub

    Friend Sub Search_data_to_dataGridView1()
        ' Skips the query until SetupDataGridView has run, because LoadSearchResults writes cells
        ' by fixed index.
        If DataGridView1.Columns.Count = 0 Then Return

        ' The previous cursor state is saved and restored in Finally, so a failing query never
        ' leaves the wait cursor showing.
        Dim oldCursor = Cursor.Current
        Dim oldUseWaitCursor = UseWaitCursor
        Try
            UseWaitCursor = True
            Cursor.Current = Cursors.WaitCursor
            Call LoadSearchResults()
        Finally
            UseWaitCursor = oldUseWaitCursor
            Cursor.Current = oldCursor
        End Try
    End Sub

    Private Sub LoadSearchResults()
        ' Both bounds go through GetdateStart. Each filter below is appended to this same WHERE
        ' text.
        Dim whereDate As String = "WHERE q.quotation_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        If Me.CustomerID > 0 Then
            ' CustomerID is an Integer, so it is concatenated without quotes or escaping.
            whereDate &= " AND q.customer_id = " & Me.CustomerID.ToString()
        End If
        If Combo_quotation_status.Text.Trim() <> "" AndAlso Combo_quotation_status.Text.Trim() <> "ทั้งหมด" Then
            ' ISNULL turns a null status into an empty string, so the comparison never yields
            ' unknown; the filter is skipped for an empty or "ทั้งหมด" selection.
            whereDate &= " AND ISNULL(q.quotation_status, N'') = N'" & Combo_quotation_status.Text.Trim().Replace("'", "''") & "'"
        End If

        ' Single quotes are doubled once here, and the result is reused in all four LIKE patterns,
        ' matching the text anywhere in the quotation number, customer names or remark.
        Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")
        If searchText <> "" Then
            whereDate &= "
                AND (
                    q.quotation_number LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(q.quotation_remark, N'') LIKE N'%" & searchText & "%'
                )"
        End If

        ' The item join is LEFT, so a quotation with no items still appears with a quantity and
        ' amount of 0. total_qty and total_amount are sums over items, while vat_amount and
        ' net_total come straight from the header. The GROUP BY lists every non-aggregated column,
        ' and rows come back with the highest quotation_id first.
        M_cd.Sql = "
            SELECT
                q.quotation_id,
                FORMAT(q.quotation_date, 'dd MMM yy', 'TH') AS quotation_date_th,
                q.quotation_number,
                CASE
                    WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                        THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
                    WHEN ISNULL(cus.customer_name, N'') <> N'' THEN ISNULL(cus.customer_name, N'')
                    ELSE ISNULL(cus.customer_short_name, N'')
                END AS customer_display,
                ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(SUM(itm.quantity), 0) AS total_qty,
                ISNULL(SUM(itm.total_amount), 0) AS total_amount,
                ISNULL(q.vat_amount, 0) AS vat_amount,
                ISNULL(q.net_total, 0) AS net_total,
                ISNULL(q.payment_type, N'') AS payment_type,
                ISNULL(q.quotation_status, N'') AS quotation_status,
                ISNULL(q.created_by, N'') AS created_by,
                ISNULL(q.quotation_remark, N'') AS quotation_remark
            FROM tbl_pipe_quotation_header q
            LEFT JOIN tbl_pipe_quotation_item itm ON q.quotation_id = itm.quotation_id
            LEFT JOIN tbl_pipe_customer cus ON q.customer_id = cus.customer_id
            " & whereDate & "
            GROUP BY
                q.quotation_id, q.quotation_date, q.quotation_number,
                cus.customer_name, cus.customer_short_name, q.vat_amount, q.net_total,
                q.payment_type, q.quotation_status, q.created_by, q.quotation_remark
            ORDER BY q.quotation_id DESC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The grid is cleared only after the query returns, so a query that throws leaves the old
        ' rows in place.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim itRow As Integer = DataGridView1.Rows.Add()
            With DataGridView1.Rows(itRow)
                .Height = 28
                ' The id stored in Tag is the only link from a grid row back to its quotation;
                ' GetSelectedQuotationID reads it.
                .Tag = CInt(dt.Rows(i)("quotation_id"))
                .Cells(GridColumnIndex.ActionButton).Value = "..."
                ' The row number follows query order, starting at 1.
                .Cells(GridColumnIndex.RowNo).Value = i + 1
                .Cells(GridColumnIndex.QuotationDate).Value = dt.Rows(i)("quotation_date_th").ToString()
                .Cells(GridColumnIndex.QuotationNumber).Value = dt.Rows(i)("quotation_number").ToString()
                .Cells(GridColumnIndex.QuotationNumber).Style.ForeColor = Color.Blue
                .Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString()
                .Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
                .Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString()
                .Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString()
                .Cells(GridColumnIndex.TotalQty).Value = FormatNumberValue(dt.Rows(i)("total_qty"), "#,##0")
                .Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("total_amount"), "#,##0.00")
                .Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(dt.Rows(i)("vat_amount"), "#,##0.00")
                .Cells(GridColumnIndex.NetTotal).Value = FormatNumberValue(dt.Rows(i)("net_total"), "#,##0.00")
                .Cells(GridColumnIndex.PaymentType).Value = dt.Rows(i)("payment_type").ToString()
                .Cells(GridColumnIndex.QuotationStatus).Value = dt.Rows(i)("quotation_status").ToString()
                .Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
                .Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("quotation_remark").ToString()
            End With
        Next
    End Sub
    ''' <summary>
    ''' Turns a database value into display text, with null, DBNull and text that does not parse as
    ''' Decimal all shown as zero. For example, 1234.5 with "#,##0.00" gives "1,234.50", and DBNull
    ''' with "#,##0" gives "0"; separators follow the current culture.
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D.ToString(formatText)
        End If

        Dim number As Decimal = 0D
        Decimal.TryParse(value.ToString(), number)
        Return number.ToString(formatText)
    End Function

    ''' <summary>
    ''' Colours the status cell by exact text: confirmed is green, cancelled and not approved are
    ''' gray, and any other value, including an empty status, is red.
    ''' </summary>
    Private Sub ApplyQuotationStatusColor(row As DataGridViewRow)
        Dim status As String = row.Cells(GridColumnIndex.QuotationStatus).Value.ToString()
        If status = "ลูกค้ายืนยัน" Then
            row.Cells(GridColumnIndex.QuotationStatus).Style.ForeColor = Color.Green
        ElseIf status = "ยกเลิก" OrElse status = "ไม่อนุมัติ" Then
            row.Cells(GridColumnIndex.QuotationStatus).Style.ForeColor = Color.Gray
        Else
            row.Cells(GridColumnIndex.QuotationStatus).Style.ForeColor = Color.Red
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks have a negative row or column index and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            ' Moving the current cell first makes CurrentRow the clicked row, so the id check and
            ' the menu actions work on that row.
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If GetSelectedQuotationID() > 0 Then
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        End If
    End Sub

    Private Function GetSelectedQuotationID() As Integer
        ' Returns 0 when there is no current row, no Tag, or a Tag that does not parse; callers
        ' treat any value of 0 or below as nothing selected.
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing Then Return 0
        Dim id As Integer = 0
        Integer.TryParse(DataGridView1.CurrentRow.Tag.ToString(), id)
        Return id
    End Function

    Private Sub btn_edit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_edit.Click
        Dim id As Integer = GetSelectedQuotationID()
        If id <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบเสนอราคาที่ต้องการแก้ไข", "แจ้งเตือน")
            Return
        End If

        With frmPipeQuotation
            ' Edit mode loads the quotation from EditID; the red caption separates it from the
            ' blue add mode used in Create_bil.
            .FormMode = "Edit"
            .EditID = id
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            Call .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Cancels the menu when no quotation is selected, so its items never run without an id.
        If GetSelectedQuotationID() <= 0 Then e.Cancel = True : Return

        'Edit
        Call M_permiss.ApplyPipeFactoryEditPermission(Me.btn_edit, "3. แก้ไขข้อมูล")
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Dim id As Integer = GetSelectedQuotationID()
        If id <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบเสนอราคาที่ต้องการพิมพ์", "แจ้งเตือน")
            Return
        End If
        ' The id has already been checked to be positive before the preview is requested.
        Call M_pipe_preview_bill.Fuc_Print_preview_Quotation(id)
    End Sub
End Class
