''' <summary>
''' A selection dialog that lists pipe sale items with the quantity still open for invoicing, lets
''' the user tick several of them, and passes their sale item IDs to the owning invoice form. Every
''' search rebuilds the grid from one SQL query. Each row's Tag holds a SaleItemSelectInfo, which
''' the click handlers, the styling routine and the confirm button read to decide whether the row
''' may be ticked and which customer it belongs to. Confirming requires at least one ticked row and
''' a single customer, and the dialog closes only when the invoice form accepts the items.
''' </summary>
Public Class frmPipeSale_search_select_item
    ''' <summary>
    ''' Per-row data stored in DataGridViewRow.Tag. It carries the keys passed back to the invoice
    ''' form, the customer used for the one-customer check, and whether the row can be ticked, with
    ''' the message shown when it cannot.
    ''' </summary>
    Private Class SaleItemSelectInfo
        Public Property SaleID As Integer
        Public Property SaleItemID As Integer
        Public Property CustomerID As Integer
        Public Property CanSelect As Boolean
        Public Property BlockedReason As String = ""
    End Class

    ''' <summary>
    ''' Grid column positions. They must match the designer's column order, because the search loop
    ''' writes cells by the literal indexes 0 to 8, while the other routines read them through these
    ''' constants.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const SaleDate As Integer = 1
        Public Const SaleNumber As Integer = 2
        Public Const CustomerName As Integer = 3
        Public Const ProductCode As Integer = 4
        Public Const ProductName As Integer = 5
        Public Const Quantity As Integer = 6
        Public Const ItemStatus As Integer = 7
        Public Const SelectCheck As Integer = 8
    End Class

    Private Sub frmPipeSale_search_select_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The default range starts three months before today and ends one month after it, using
        ' the M_gn month helpers.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddMonths(-3))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(+1))

        SetupComboBox(Combo_item_status, M_pipe_production_process.GetPipeSaleStatusDisplayItems(True))
        ' The search loop treats this text as "no status filter", so the first load lists items of
        ' every status.
        Combo_item_status.Text = "ทั้งหมด"

        SetupGrid()
        Search_data_To_DataGridView1()
    End Sub

    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        ' DropDownList limits Text to the listed display values, and the search converts that text
        ' back to a status code.
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False

            ' Sorting is disabled so the row numbers in column 0 stay in query order. Read-only
            ' does not stop the code from changing the tick cell's Value, so ticking works only
            ' through ToggleSelection.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
                col.ReadOnly = True
            Next
        End With

        lbl_alert.Text = "เลือกได้หลายรายการ แต่ต้องอยู่ในชื่อลูกค้าเดียวกัน และระบบจะแสดงเฉพาะยอดคงเหลือที่ยังออก IV ได้"
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Private Sub Combo_item_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_item_status.SelectedIndexChanged
        ' The Focused test ignores the change raised when Load sets Text, so opening the form runs
        ' one search, not two. Only a change made by the user in the combo triggers a search.
        If Combo_item_status.Focused Then
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking Enter as handled stops the textbox from processing the key further, so Enter
            ' only runs the search.
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' The WHERE clause is built step by step: the date range always applies, and the
            ' status filter and text filter are appended only when they are set.
            Dim ls_where_period As String =
                "sale.sale_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
                "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

            Dim li_itm_status As String = Combo_item_status.Text.Trim
            If li_itm_status <> "" AndAlso li_itm_status <> "ทั้งหมด" Then
                ' The combo shows display text, but item_status holds codes, so the selection is
                ' mapped to its code before the comparison.
                ls_where_period &= " AND ISNULL(itm.item_status, N'') = N'" & M_pipe_production_process.GetPipeSaleStatusCode(li_itm_status).Replace("'", "''") & "'"
            End If

            ' Quotes are doubled for the SQL literal. The same key is matched as a substring
            ' against the sale number, both customer names, the pipe code and name, and the item
            ' remark.
            Dim ls_search_key As String = txt_search.Text.Trim.Replace("'", "''")
            If ls_search_key <> "" Then
                ls_where_period &= "
                    AND (
                        sale.sale_number LIKE N'%" & ls_search_key & "%'
                        OR ISNULL(cus.customer_name, N'') LIKE N'%" & ls_search_key & "%'
                        OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & ls_search_key & "%'
                        OR ISNULL(prd.pipe_code, N'') LIKE N'%" & ls_search_key & "%'
                        OR ISNULL(prd.pipe_name, N'') LIKE N'%" & ls_search_key & "%'
                        OR ISNULL(itm.item_remark, N'') LIKE N'%" & ls_search_key & "%'
                    )"
            End If

            ' Returns one row per sale item. OUTER APPLY adds up the quantities already invoiced
            ' for that item, skipping invoices whose status is CANCELLED. Example: an item of 10
            ' with active invoices of 4 and 3 and a cancelled one of 2 gives iv_used_qty 7 and
            ' iv_remaining_qty 3. An item with no invoices gets a NULL sum, which becomes 0, so
            ' the whole 10 remains.
            M_cd.Sql = "
                SELECT
                    sale.sale_id,
                    itm.sale_item_id,
                    sale.customer_id,
                    FORMAT(sale.sale_date, 'dd MMM yy', 'TH') AS sale_date_th,
                    sale.sale_number,
                    ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_display,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(itm.quantity, 0) AS sale_qty,
                    ISNULL(iv_used.iv_qty, 0) AS iv_used_qty,
                    ISNULL(itm.quantity, 0) - ISNULL(iv_used.iv_qty, 0) AS iv_remaining_qty,
                    ISNULL(itm.item_status, N'') AS item_status
                FROM tbl_pipe_sale_item itm
                INNER JOIN tbl_pipe_sale_header sale ON itm.sale_id = sale.sale_id
                LEFT JOIN tbl_pipe_customer cus ON sale.customer_id = cus.customer_id
                LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                OUTER APPLY
                (
                    SELECT SUM(ISNULL(ii.quantity, 0)) AS iv_qty
                    FROM tbl_pipe_iv_item ii
                    INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                    WHERE ii.sale_item_id = itm.sale_item_id
                      AND ISNULL(ih.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                ) iv_used
                WHERE " & ls_where_period & "
                ORDER BY sale.sale_id DESC, itm.sale_item_id
            "

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ' Clearing the grid also drops any ticks, so searching again discards the current
            ' selection.
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim row_index As Integer = DataGridView1.Rows.Add
                Dim row As DataGridViewRow = DataGridView1.Rows(row_index)
                ' ToDecimal turns NULL or unparsable values into 0, and such rows then count as
                ' fully invoiced.
                Dim ll_remaining_qty As Decimal = ToDecimal(dt.Rows(i)("iv_remaining_qty"))
                Dim ls_item_status As String = dt.Rows(i)("item_status").ToString
                ' A row is selectable only when some quantity remains and its status does not map
                ' to CANCELLED. The reason text is set for every row but shown only for blocked
                ' ones. Remaining quantity is checked first, so a cancelled item with 0 remaining
                ' reports the fully-invoiced message.
                Dim lb_can_select As Boolean = (ll_remaining_qty > 0 AndAlso M_pipe_production_process.GetPipeSaleStatusCode(ls_item_status) <> "CANCELLED")
                Dim ls_blocked_reason As String = If(ll_remaining_qty <= 0, "รายการนี้ออก IV ครบแล้ว", "รายการนี้ถูกยกเลิก")

                row.Height = 28
                ' A NULL customer_id becomes 0, so all rows without a customer count as the same
                ' customer in the confirm check.
                row.Tag = New SaleItemSelectInfo With {
                    .SaleID = CInt(dt.Rows(i)("sale_id")),
                    .SaleItemID = CInt(dt.Rows(i)("sale_item_id")),
                    .CustomerID = If(IsDBNull(dt.Rows(i)("customer_id")), 0, CInt(dt.Rows(i)("customer_id"))),
                    .CanSelect = lb_can_select,
                    .BlockedReason = ls_blocked_reason
                }

                row.Cells(0).Value = (i + 1).ToString
                row.Cells(1).Value = dt.Rows(i)("sale_date_th").ToString
                row.Cells(2).Value = dt.Rows(i)("sale_number").ToString
                row.Cells(2).Style.ForeColor = Color.Blue
                row.Cells(3).Value = dt.Rows(i)("customer_display").ToString
                row.Cells(3).ToolTipText = dt.Rows(i)("customer_name").ToString
                row.Cells(4).Value = dt.Rows(i)("pipe_code").ToString
                row.Cells(5).Value = dt.Rows(i)("pipe_name").ToString
                ' The quantity column shows the remaining quantity, not the sold quantity. The
                ' format gives 1234.5 as "1,234.5" and 10 as "10".
                row.Cells(6).Value = ll_remaining_qty.ToString("#,##0.##")
                row.Cells(7).Value = M_pipe_production_process.GetPipeSaleStatusDisplay(ls_item_status)
                row.Cells(8).Value = False

                ' The order matters: the status colour is applied first, then the disabled style
                ' turns every cell of a blocked row gray, including the status cell.
                ApplyItemStatusColor(row)
                If Not lb_can_select Then ApplyDisabledRowStyle(row)
            Next

        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการใบขาย/เบิกผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a header click.
        If e.RowIndex < 0 Then Exit Sub
        ' A single click toggles only on the tick column. A double click toggles from any other column.
        If e.ColumnIndex <> GridColumnIndex.SelectCheck Then Exit Sub
        ToggleSelection(DataGridView1.Rows(e.RowIndex))
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = GridColumnIndex.SelectCheck Then Exit Sub
        ToggleSelection(DataGridView1.Rows(e.RowIndex))
    End Sub

    Private Sub ToggleSelection(row As DataGridViewRow)
        ' Rows without a SaleItemSelectInfo tag are ignored.
        Dim li_info As SaleItemSelectInfo = TryCast(row.Tag, SaleItemSelectInfo)
        If li_info Is Nothing Then Exit Sub

        If li_info.CanSelect = False Then
            M_cd.msg_confirm(li_info.BlockedReason, "แจ้งเตือน")
            Exit Sub
        End If

        ' The cell value is read through ToString and parsed. A value that is missing or not a
        ' Boolean counts as unticked, so the toggle then sets it to True.
        Dim currentValue As Boolean = False
        If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing Then
            Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString, currentValue)
        End If

        row.Cells(GridColumnIndex.SelectCheck).Value = Not currentValue
    End Sub

    Private Sub Btn_confirm_select_Click(sender As Object, e As EventArgs) Handles Btn_confirm_select.Click
        Dim first_info As SaleItemSelectInfo
        Dim selected_rows As List(Of DataGridViewRow) = GetSelectedRows()

        ' GetSelectedRows reads the tick cells, not the grid's highlighted rows.
        If selected_rows.Count = 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบขาย/เบิกอย่างน้อย 1 รายการ", "แจ้งเตือน")
            Exit Sub
        End If

        ' The first ticked row sets the reference customer, and every other ticked row must have
        ' the same CustomerID.
        first_info = CType(selected_rows(0).Tag, SaleItemSelectInfo)
        If selected_rows.Any(Function(row) CType(row.Tag, SaleItemSelectInfo).CustomerID <> first_info.CustomerID) Then
            M_cd.msg_confirm("ใบแจ้งหนี้ 1 ใบ เลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            Exit Sub
        End If

        ' The dialog must have been opened with a frmPipeInvoice as its Owner. Otherwise the
        ' confirm does nothing and gives no message.
        Dim frm_iv = TryCast(Me.Owner, frmPipeInvoice)
        If frm_iv Is Nothing Then Exit Sub
        ' Each row holds one sale item, and Distinct keeps the list free of repeated IDs.
        Dim selectedSaleItemIDs As List(Of Integer) =
            selected_rows.Select(Function(row) CType(row.Tag, SaleItemSelectInfo).SaleItemID).Distinct().ToList()

        ' The dialog stays open when LoadSaleItems returns False, so the ticks remain and the user
        ' can change the selection.
        If frm_iv.LoadSaleItems(selectedSaleItemIDs) Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Collects ticked rows in grid order, using the same parse rule as ToggleSelection.
    ''' </summary>
    Private Function GetSelectedRows() As List(Of DataGridViewRow)
        Dim selectedRows As New List(Of DataGridViewRow)
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim currentValue As Boolean = False
            If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing Then
                Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString, currentValue)
            End If
            If currentValue Then selectedRows.Add(row)
        Next
        Return selectedRows
    End Function

    Private Sub ApplyItemStatusColor(row As DataGridViewRow)
        ' Reads the displayed status text back from the cell and maps it to a code. Any status
        ' other than COMPLETED or CANCELLED, including an empty one, is shown in red.
        Select Case M_pipe_production_process.GetPipeSaleStatusCode(row.Cells(GridColumnIndex.ItemStatus).Value.ToString)
            Case "COMPLETED"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Green

            Case "CANCELLED"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Gray

            Case Else
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    Private Sub ApplyDisabledRowStyle(row As DataGridViewRow)
        For Each cell As DataGridViewCell In row.Cells
            cell.Style.ForeColor = Color.Gray
            cell.Style.BackColor = Color.Gainsboro
            cell.Style.SelectionForeColor = Color.Gray
            cell.Style.SelectionBackColor = Color.Gainsboro
        Next
        ' The tick cell of a blocked row gets the blocked reason as its tooltip. Ticking is also
        ' refused in ToggleSelection through CanSelect.
        row.Cells(GridColumnIndex.SelectCheck).ReadOnly = True
        row.Cells(GridColumnIndex.SelectCheck).ToolTipText = CType(row.Tag, SaleItemSelectInfo).BlockedReason
    End Sub

    ''' <summary>
    ''' Parses the value's text with Decimal.TryParse. When parsing fails, result keeps 0 and that
    ''' is returned.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString, result)
        Return result
    End Function

End Class
