''' <summary>
''' Builds a billing document that groups invoices (IV) of one customer, either as a new document or
''' by editing a saved one. Invoice IDs enter through LoadInvoiceID, which queries them, enforces
''' the single-customer rule, skips invoices already billed or not COMPLETED, and adds grid rows
''' whose Tag carries the invoice identity. FormMode, EditID and CustomerID are shared by most
''' methods: they pick add versus edit paths, exclude the document itself from the already-billed
''' count, and hold the customer that every row must match. The grid normally ends with one blank
''' row; DeleteBlankRows strips it before a query or save, and EnsureBlankRow restores it
''' afterwards. SaveBilling writes the header and all items in one transaction and recomputes the
''' status from receipts. It then refreshes the list forms, prints two copies and closes the form;
''' once an active receipt references the document, edits are blocked.
''' </summary>
Public Class frmPipeBilling
    ''' <summary>
    ''' Either "AddNew" or "Edit"; edit-only logic also requires EditID &gt; 0, so both must be set
    ''' together.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' billing_id of the document being edited, or 0 for a new one. It is also excluded from the
    ''' already-billed count in LoadInvoiceID, so a document's own invoices stay selectable while
    ''' editing it.
    ''' </summary>
    Friend EditID As Integer = 0

    ''' <summary>
    ''' Customer that all grid items belong to; 0 means no customer is fixed yet, and any customer's
    ''' invoices may be added.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Cell positions used by every grid read and write; these must match the column order of
    ''' DataGridView1, or values land in the wrong columns.
    ''' </summary>
    Friend Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const IvNumber As Integer = 2
        Public Const IvDate As Integer = 3
        Public Const DueDate As Integer = 4
        Public Const TotalBeforeDiscount As Integer = 5
        Public Const DiscountAmount As Integer = 6
        Public Const AmountAfterDiscount As Integer = 7
        Public Const VatAmount As Integer = 8
        Public Const TotalAmount As Integer = 9
    End Class

    ''' <summary>
    ''' Stored in a row's Tag so the invoice ID and number travel with the row independently of the
    ''' formatted cell text; rows without this tag are treated as blank rows.
    ''' </summary>
    Private Class BillingItemTag
        Public Property IvID As Integer
        Public Property IvNumber As String = ""
    End Class
    ''' <summary>
    ''' Callers set FormMode and EditID before showing the form; the edit path is taken only when
    ''' both indicate an existing document, otherwise the form starts empty.
    ''' </summary>
    Private Sub frmPipeBilling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        SetupForm()

        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadBillingForEdit(EditID)
        Else
            Clear_TextBox()
        End If
    End Sub
    ''' <summary>
    ''' The number, code and name boxes are filled only by code (number dialog, invoice selection,
    ''' edit load), so typing in them is disabled.
    ''' </summary>
    Private Sub SetupForm()
        txt_billing_number.ReadOnly = True
        txt_customer_code.ReadOnly = True
        txt_customer_name.ReadOnly = True

        ' DropDownList style limits the status to the listed display items, which
        ' GetPipeBillingStatusCode later converts back into a stored code.
        SetupComboBox(Combo_billing_status, M_pipe_production_process.GetPipeBillingStatusDisplayItems(False))

        SetupGrid()

        txt_ContextMessage.Text = "1. ใบวางบิลใช้รวบรวมใบแจ้งหนี้ (IV) เพื่อแจ้งยอดชำระกับลูกค้า" & vbCrLf &
                                  "2. 1 ใบวางบิลเลือกได้หลาย IV แต่ต้องเป็นลูกค้าคนเดียวกัน" & vbCrLf &
                                  "3. IV ที่ถูกวางบิลแล้วจะไม่ถูกเลือกซ้ำ ยกเว้นตอนแก้ไขใบเดิม" & vbCrLf &
                                  "4. ใบวางบิลไม่มีผลกับสต็อกสินค้า"
    End Sub

    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' All columns are read-only and unsortable, so rows can change only through the context menu
    ''' and their order stays as built, which keeps the RowNo numbering consistent.
    ''' </summary>
    Private Sub SetupGrid()
        With DataGridView1
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            .RowTemplate.Height = 28
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
                col.ReadOnly = True
            Next
        End With
    End Sub
    ''' <summary>
    ''' Resets the form to a new document: mode and IDs are cleared, the number is generated from
    ''' today's date, and the status defaults to the display text for BILLED. The grid is left with
    ''' a single blank row as the click target for adding items.
    ''' </summary>
    Friend Sub Clear_TextBox()
        EditID = 0
        FormMode = "AddNew"
        CustomerID = 0

        DateTime_billing_date.Value = Today
        txt_billing_number.Text = M_pipe_global.GetNextPipeBillingNumber(DateTime_billing_date.Value.Date)
        DateTime_due_date.Value = Today
        Combo_billing_status.Text = M_pipe_production_process.GetPipeBillingStatusDisplay("BILLED")

        txt_customer_code.Text = ""
        txt_customer_name.Text = ""

        txt_total_amount.Text = "0.00"

        txt_billing_remark.Text = ""

        btn_confirm.Enabled = True

        DataGridView1.Rows.Clear()
        AddBlankRow()
    End Sub

    ''' <summary>
    ''' Clears only the customer part of the header, used when the last item row is removed so a
    ''' different customer can be chosen next.
    ''' </summary>
    Private Sub ClearBillingHeader()
        CustomerID = 0
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
    End Sub

    ''' <summary>
    ''' Adds the given invoices to the grid and returns True only if at least one row was added.
    ''' Every rejection path calls EnsureBlankRow before returning, so the grid keeps its trailing
    ''' blank row either way.
    ''' </summary>
    Friend Function LoadInvoiceID(invoiceIDs As List(Of Integer)) As Boolean
        If invoiceIDs Is Nothing OrElse invoiceIDs.Count = 0 Then Return False

        ' Duplicates and non-positive IDs are dropped before the IDs are joined into the IN list;
        ' e.g. {5, 5, 0, 7} becomes "5,7". If nothing remains, the method stops before touching
        ' the grid.
        Dim invoiceIDText As String = String.Join(",", invoiceIDs.Distinct().Where(Function(id) id > 0).Select(Function(id) id.ToString()).ToArray())
        If invoiceIDText.Trim() = "" Then Return False

        ' Blank rows are removed first so that only item rows remain and new rows are appended
        ' after them.
        DeleteBlankRows()

        ' billing_count counts this invoice's items on other non-cancelled billing documents. The
        ' current EditID is excluded, so invoices already on the document being edited are not
        ' counted; in add mode the comparison is against 0.
        M_cd.Sql = "
            SELECT
                iv.iv_id,
                iv.iv_number,
                iv.iv_date,
                iv.due_date,
                iv.customer_id,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name,
                ISNULL(iv.total_before_discount, 0) AS total_before_discount,
                ISNULL(iv.discount_amount, 0) AS discount_amount,
                ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
                ISNULL(iv.vat_amount, 0) AS vat_amount,
                ISNULL(iv.net_total, 0) AS net_total,
                ISNULL(iv.payment_type, N'') AS payment_type,
                ISNULL(iv.iv_status, N'') AS iv_status,
                ISNULL(billed.billing_count, 0) AS billing_count
            FROM tbl_pipe_iv_header iv
            LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
            OUTER APPLY
            (
                SELECT COUNT(*) AS billing_count
                FROM tbl_pipe_billing_item bi
                INNER JOIN tbl_pipe_billing_header bh ON bi.billing_id = bh.billing_id
                WHERE bi.iv_id = iv.iv_id
                  AND ISNULL(bh.billing_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                  AND bh.billing_id <> " & If(EditID > 0, EditID, 0).ToString() & "
            ) billed
            WHERE iv.iv_id IN (" & invoiceIDText & ")
            ORDER BY iv.iv_id DESC
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการใบแจ้งหนี้", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Results are ordered by iv_id descending, so the reference customer comes from the
        ' highest invoice ID in the selection.
        Dim selectedCustomerID As Integer = If(IsDBNull(dt.Rows(0)("customer_id")), 0, CInt(dt.Rows(0)("customer_id")))
        If selectedCustomerID <= 0 Then
            M_cd.msg_confirm("ใบแจ้งหนี้ที่เลือกไม่มีข้อมูลลูกค้า", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' A conflict with the fixed customer only matters while item rows exist; with an empty
        ' grid, any customer may replace the previous one.
        If CustomerID > 0 AndAlso CustomerID <> selectedCustomerID AndAlso CountItemRows() > 0 Then
            M_cd.msg_confirm("ใบวางบิล 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Every returned invoice must share the reference customer; a row with a NULL customer
        ' counts as 0 and therefore also fails this check.
        If dt.AsEnumerable().Any(Function(row) (If(IsDBNull(row("customer_id")), 0, CInt(row("customer_id")))) <> selectedCustomerID) Then
            M_cd.msg_confirm("รายการที่เลือกมีลูกค้าคนละราย กรุณาเลือกรายการของลูกค้าคนเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The header (customer, code, name, due date) is taken from the query result here, before
        ' the per-row filters below run.
        ApplyInvoiceHeader(dt)

        Dim addedCount As Integer = 0
        ' A row is added only if it is not already in the grid, is not on another active billing
        ' document, and its status code maps to COMPLETED. Skipped rows are silent; only a total
        ' of zero added rows produces a message.
        For Each dr As DataRow In dt.Rows
            Dim ivID As Integer = CInt(dr("iv_id"))
            If InvoiceAlreadyExists(ivID) Then Continue For
            If CInt(dr("billing_count")) > 0 Then Continue For
            If M_pipe_production_process.GetPipeSaleStatusCode(dr("iv_status").ToString()) <> "COMPLETED" Then
                Continue For
            End If

            AddInvoiceItemRow(dr)
            addedCount += 1
        Next

        ' Order matters: renumber the rows, recompute the total from the TotalAmount cells, then
        ' restore the trailing blank row.
        Rows_level()
        CalculateTotal()
        EnsureBlankRow()

        If addedCount = 0 Then
            M_cd.msg_confirm("รายการที่เลือกถูกนำไปวางบิลแล้ว หรือสถานะ IV ยังไม่พร้อมวางบิล", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    Private Function IsCashPaymentType(paymentType As String) As Boolean
        Dim cleanValue As String = If(paymentType, "").Trim()
        Return cleanValue = "เงินสด" OrElse cleanValue.Equals("Cash", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Copies the customer and due date from the first result row. The name is shown with the short
    ''' name in parentheses when one exists, e.g. name "ABC" and short name "A" give "ABC (A)". A
    ''' NULL due date leaves the picker unchanged.
    ''' </summary>
    Private Sub ApplyInvoiceHeader(dt As DataTable)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return

        Dim firstRow As DataRow = dt.Rows(0)
        CustomerID = CInt(firstRow("customer_id"))
        txt_customer_code.Text = firstRow("customer_code").ToString()
        txt_customer_name.Text = firstRow("customer_name").ToString() &
                                 If(firstRow("customer_short_name").ToString().Trim() <> "", " (" & firstRow("customer_short_name").ToString() & ")", "")

        If Not IsDBNull(firstRow("due_date")) Then
            DateTime_due_date.Value = CDate(firstRow("due_date"))
        End If
    End Sub

    ''' <summary>
    ''' Amounts are stored as formatted text (#,##0.00). CalculateTotal and SaveBillingItems parse
    ''' the TotalAmount text back into a Decimal, so the cell text is the source for both the total
    ''' and iv_amount.
    ''' </summary>
    Private Sub AddInvoiceItemRow(sourceRow As DataRow)
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        With DataGridView1.Rows(rowIndex)
            .Height = 28
            .Tag = New BillingItemTag() With {
                .IvID = CInt(sourceRow("iv_id")),
                .IvNumber = sourceRow("iv_number").ToString()
            }

            .Cells(GridColumnIndex.ActionButton).Value = "..."
            .Cells(GridColumnIndex.IvNumber).Value = sourceRow("iv_number").ToString()
            .Cells(GridColumnIndex.IvNumber).Style.ForeColor = Color.Blue
            .Cells(GridColumnIndex.IvDate).Value = FormatDateText(sourceRow("iv_date"))
            .Cells(GridColumnIndex.DueDate).Value = FormatDateText(sourceRow("due_date"))
            .Cells(GridColumnIndex.TotalBeforeDiscount).Value = FormatNumberValue(sourceRow("total_before_discount"))
            .Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(sourceRow("discount_amount"))
            .Cells(GridColumnIndex.AmountAfterDiscount).Value = FormatNumberValue(sourceRow("amount_after_discount"))
            .Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(sourceRow("vat_amount"))
            .Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(sourceRow("net_total"))
        End With
    End Sub

    ''' <summary>
    ''' Duplicate check by invoice ID over item rows only; an ID of 0 or less is never treated as
    ''' present.
    ''' </summary>
    Private Function InvoiceAlreadyExists(ivID As Integer) As Boolean
        If ivID <= 0 Then Return False

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim tag As BillingItemTag = TryCast(row.Tag, BillingItemTag)
            If tag IsNot Nothing AndAlso tag.IvID = ivID Then
                Return True
            End If
        Next

        Return False
    End Function

    Private Function CountItemRows() As Integer
        Dim itemCount As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then itemCount += 1
        Next
        Return itemCount
    End Function

    ''' <summary>
    ''' A row is an item row only if it carries a BillingItemTag with a positive IvID and has a
    ''' non-blank IvNumber cell. Rows from AddBlankRow have no tag, so they never qualify.
    ''' </summary>
    Private Function IsItemRow(row As DataGridViewRow) As Boolean
        If row Is Nothing Then Return False
        Dim tag As BillingItemTag = TryCast(row.Tag, BillingItemTag)
        Return tag IsNot Nothing AndAlso tag.IvID > 0 AndAlso GetGridText(row, GridColumnIndex.IvNumber) <> ""
    End Function

    ''' <summary>
    ''' Nothing, DBNull and whitespace all come back as "", so callers can compare against ""
    ''' without null checks.
    ''' </summary>
    Private Function GetGridText(row As DataGridViewRow, cellIndex As Integer) As String
        If row Is Nothing OrElse row.Cells(cellIndex).Value Is Nothing OrElse IsDBNull(row.Cells(cellIndex).Value) Then
            Return ""
        End If
        Return row.Cells(cellIndex).Value.ToString().Trim()
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, cellIndex As Integer) As Decimal
        Return ToDecimal(GetGridText(row, cellIndex))
    End Function

    ''' <summary>
    ''' Parse failures and null values both yield 0. The default Decimal.TryParse style accepts
    ''' group separators, so text like "1,234.50" parses as 1234.50 under a culture that uses comma
    ''' grouping and a dot decimal point.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function

    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimal(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' The short display form is what ParseGridDate later parses back when items are saved.
    ''' </summary>
    Private Function FormatDateText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return CDate(value).ToString("dd MMM yy")
    End Function

    ''' <summary>
    ''' Sums the net-total column of item rows only and shows the result formatted; e.g. rows
    ''' "1,070.00" and "535.00" give "1,605.00". This text is later parsed into the header's
    ''' total_amount.
    ''' </summary>
    Private Sub CalculateTotal()
        Dim total As Decimal = 0D

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            total += GetGridDecimal(row, GridColumnIndex.TotalAmount)
        Next

        txt_total_amount.Text = total.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' A blank row has only the action marker and no Tag, so it serves purely as a click target for
    ''' the context menu.
    ''' </summary>
    Private Sub AddBlankRow()
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        DataGridView1.Rows(rowIndex).Height = 28
        DataGridView1.Rows(rowIndex).Cells(GridColumnIndex.ActionButton).Value = "..."
    End Sub

    ''' <summary>
    ''' Adds a blank row when the grid has no rows or holds only item rows.
    ''' </summary>
    Private Sub EnsureBlankRow()
        ' An empty grid gets a blank row right away; otherwise the loop stops at the first
        ' non-item row, and a row is added only when none is found.
        If DataGridView1.Rows.Count = 0 Then
            AddBlankRow()
            Exit Sub
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Exit Sub
            End If
        Next
        AddBlankRow()
    End Sub

    Private Sub DeleteBlankRows()
        ' EndEdit commits any pending cell edit before rows are inspected; the loop runs backwards
        ' so RemoveAt does not shift rows that have not been checked yet.
        DataGridView1.EndEdit()
        For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
            If Not IsItemRow(DataGridView1.Rows(i)) Then
                DataGridView1.Rows.RemoveAt(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Numbers item rows 1, 2, 3… in grid order and clears the number on blank rows, re-applying
    ''' the height and action marker to every row.
    ''' </summary>
    Friend Sub Rows_level()
        Dim iforder As Integer = 1

        For Each row As DataGridViewRow In DataGridView1.Rows
            row.Height = 28
            row.Cells(GridColumnIndex.ActionButton).Value = "..."
            If IsItemRow(row) Then
                row.Cells(GridColumnIndex.RowNo).Value = iforder.ToString()
                iforder += 1
            Else
                row.Cells(GridColumnIndex.RowNo).Value = ""
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the header row or header column report index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            ' The clicked cell becomes current because the menu's Opening handler and the delete
            ' action both read the target row from CurrentCell.
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Defaults: adding is allowed and deleting is not, until the current row is confirmed to
        ' be an item row.
        btn_ad_item.Enabled = True
        btn_delete_item.Enabled = False

        ' The lock check queries the database each time the menu opens, so a receipt created
        ' elsewhere takes effect without reloading the form.
        If IsDownstreamEditLocked() Then
            btn_ad_item.Enabled = False
            btn_delete_item.Enabled = False
            Exit Sub
        End If

        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Exit Sub
        btn_delete_item.Enabled = IsItemRow(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex))
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        If IsDownstreamEditLocked() Then
            M_cd.msg_confirm("ใบวางบิลนี้ถูกนำไปออกใบเสร็จรับเงินแล้ว ไม่สามารถเพิ่มรายการได้", "แจ้งเตือน")
            Exit Sub
        End If

        ' The selection dialog is shown modally through its default form instance; this form
        ' itself receives invoices only through LoadInvoiceID.
        With frmPipeInvoice_select_bill
            .ShowDialog(Me)
        End With
    End Sub

    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        If IsDownstreamEditLocked() Then
            M_cd.msg_confirm("ใบวางบิลนี้ถูกนำไปออกใบเสร็จรับเงินแล้ว ไม่สามารถลบรายการได้", "แจ้งเตือน")
            Exit Sub
        End If

        ' Only an item row can be deleted; blank rows and missing selections return silently.
        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        If Not IsItemRow(row) Then Exit Sub

        If M_cd.confirm("ยืนยันลบรายการนี้ออกจากใบวางบิล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        DataGridView1.Rows.Remove(row)
        ' Once the last item is gone, the customer is cleared so invoices of another customer can
        ' be chosen next.
        If CountItemRows() = 0 Then
            ClearBillingHeader()
        End If
        Rows_level()
        CalculateTotal()
        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' Locked only when editing a saved document that has at least one item on a non-cancelled
    ''' receipt; new documents are never locked.
    ''' </summary>
    Private Function IsDownstreamEditLocked() As Boolean
        Return FormMode = "Edit" AndAlso EditID > 0 AndAlso HasActiveReceiptForBilling(EditID)
    End Function

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' Blank rows are removed and the total recomputed before validation, so CountItemRows and
        ' the saved total reflect exactly the item rows. Every exit that does not save restores
        ' the blank row.
        DeleteBlankRows()
        Rows_level()
        CalculateTotal()

        If Not ValidateBeforeSave() Then
            EnsureBlankRow()
            Exit Sub
        End If

        If FormMode = "Edit" AndAlso EditID > 0 Then
            If M_cd.confirm("ยืนยันแก้ไขใบวางบิล " & txt_billing_number.Text.Trim() & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
            Else
                SaveBilling(True)
            End If
        Else
            If M_cd.confirm("ยืนยันบันทึกใบวางบิล " & txt_billing_number.Text.Trim() & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
            Else
                SaveBilling(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure: number, customer, at least one item,
    ''' permission when the status is CANCELLED, and, for edits, the receipt lock followed by a
    ''' confirmation of any status change.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean
        If txt_billing_number.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาระบุเลขที่ใบวางบิล", "แจ้งเตือน")
            Return False
        End If

        If CustomerID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบแจ้งหนี้ของลูกค้าที่ต้องการวางบิล", "แจ้งเตือน")
            Return False
        End If

        If CountItemRows() = 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบแจ้งหนี้อย่างน้อย 1 รายการ", "แจ้งเตือน")
            Return False
        End If

        If M_pipe_production_process.GetPipeBillingStatusCode(Combo_billing_status.Text) = "CANCELLED" Then
            If Not M_permiss.RequirePipePhase2Permission("pipe_phase2_cancel_document", "ยกเลิกเอกสารขาย Phase2") Then Return False
        End If

        If FormMode = "Edit" AndAlso EditID > 0 Then
            If HasActiveReceiptForBilling(EditID) Then
                M_cd.msg_confirm("ใบวางบิลนี้ถูกนำไปออกใบเสร็จรับเงินแล้ว ไม่สามารถแก้ไขใบวางบิลได้" & vbCrLf &
                                 "หากจำเป็นต้องแก้ไข กรุณายกเลิกใบเสร็จรับเงินก่อน", "แจ้งเตือน")
                Return False
            End If

            If Not ConfirmBillingStatusImpact(EditID, M_pipe_production_process.GetPipeBillingStatusCode(Combo_billing_status.Text)) Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Asks for confirmation only when the stored status differs from the new one; an unknown or
    ''' empty stored status is accepted without a prompt. Any answer other than No counts as
    ''' confirmation.
    ''' </summary>
    Private Function ConfirmBillingStatusImpact(billingID As Integer, newStatusCode As String) As Boolean
        Dim oldStatusCode As String = GetOriginalBillingStatusCode(billingID)
        If oldStatusCode = "" OrElse oldStatusCode = newStatusCode Then
            Return True
        End If

        Dim message As String =
            "มีการเปลี่ยนสถานะใบวางบิลจาก " & M_pipe_production_process.GetPipeBillingStatusDisplay(oldStatusCode) &
            " เป็น " & M_pipe_production_process.GetPipeBillingStatusDisplay(newStatusCode) & vbCrLf &
            "- สถานะ IV จะไม่ถูกเปลี่ยนตามใบวางบิล" & vbCrLf &
            "- ถ้ามีใบเสร็จรับเงิน ระบบจะคำนวณสถานะวางบิลจากยอดรับชำระอีกครั้ง" & vbCrLf &
            "- ถ้ายกเลิกใบวางบิล IV ในใบนี้จะสามารถถูกเลือกไปวางบิลใหม่ได้" & vbCrLf &
            "ยืนยันบันทึกการเปลี่ยนสถานะนี้หรือไม่ ?"

        Return M_cd.confirm(message, "ยืนยัน") <> MsgBoxResult.No
    End Function

    ''' <summary>
    ''' Reads the stored status and passes it through GetPipeBillingStatusCode, so the comparison
    ''' with the combo's code is made on the same form of value.
    ''' </summary>
    Private Function GetOriginalBillingStatusCode(billingID As Integer) As String
        If billingID <= 0 Then Return ""

        M_cd.Sql = "SELECT ISNULL(billing_status, N'') FROM tbl_pipe_billing_header WHERE billing_id = " & billingID.ToString()
        Dim value As Object = M_cd.cmd_excuteScalar()
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return M_pipe_production_process.GetPipeBillingStatusCode(value.ToString())
    End Function

    ''' <summary>
    ''' Counts items of this billing on receipts whose status is not CANCELLED; a missing or
    ''' unparsable count is treated as zero, meaning not locked.
    ''' </summary>
    Private Function HasActiveReceiptForBilling(billingID As Integer) As Boolean
        If billingID <= 0 Then Return False

        M_cd.Sql = "
            SELECT COUNT(*)
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.billing_id = " & billingID.ToString() & "
              AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
        "
        Dim value As Object = M_cd.cmd_excuteScalar()
        Dim count As Integer = 0
        If value IsNot Nothing AndAlso Not IsDBNull(value) Then Integer.TryParse(value.ToString(), count)
        Return count > 0
    End Function

    Private Function GetMissingReceiptedIvNumbers(billingID As Integer) As List(Of String)
        Dim result As New List(Of String)
        If billingID <= 0 Then Return result

        Dim currentIvIDs As List(Of Integer) = GetInvoiceIDsFromGrid()
        If currentIvIDs.Count = 0 Then Return result

        M_cd.Sql = "
            SELECT DISTINCT ri.iv_id, ISNULL(ri.iv_number, N'') AS iv_number
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.billing_id = " & billingID.ToString() & "
              AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each dr As DataRow In dt.Rows
            Dim ivID As Integer = If(IsDBNull(dr("iv_id")), 0, CInt(dr("iv_id")))
            If ivID > 0 AndAlso Not currentIvIDs.Contains(ivID) Then
                result.Add(dr("iv_number").ToString())
            End If
        Next

        Return result
    End Function

    Private Function GetInvoiceIDsFromGrid() As List(Of Integer)
        Dim result As New List(Of Integer)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim tag As BillingItemTag = TryCast(row.Tag, BillingItemTag)
            If tag IsNot Nothing AndAlso tag.IvID > 0 AndAlso Not result.Contains(tag.IvID) Then
                result.Add(tag.IvID)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' All header and item writes share one transaction, so a failure at any step rolls back the
    ''' header as well as the items.
    ''' </summary>
    Private Sub SaveBilling(isUpdate As Boolean)
        Dim activeConnection As SqlClient.SqlConnection = Nothing
        Dim transaction As SqlClient.SqlTransaction = Nothing

        Try
            M_cd.connect()

            ' The connection is chosen by a setting: Cn when the switch setting is empty,
            ' otherwise Cn2; it is opened here if it is not already open.
            activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If activeConnection.State <> ConnectionState.Open Then
                activeConnection.Open()
            End If

            ' The number-control table is ensured before the transaction begins; the billing
            ' number is then validated inside the transaction, on the same connection and
            ' transaction as the writes.
            M_pipe_global.EnsurePipeBillingNumberControlTable(activeConnection)
            transaction = activeConnection.BeginTransaction()
            M_pipe_global.ValidatePipeBillingNumberForSave(
                txt_billing_number.Text.Trim(),
                DateTime_billing_date.Value.Date,
                isUpdate,
                EditID,
                M_pipe_production_process.GetPipeCurrentAccountFullName(),
                activeConnection,
                transaction
            )

            Using command As New SqlClient.SqlCommand("", activeConnection, transaction)
                command.CommandText = BuildHeaderCommand(command, isUpdate)

                Dim billingID As Integer
                ' An update rewrites the header and then deletes every existing item, so
                ' SaveBillingItems can reinsert the grid's rows as the full new set. An insert
                ' returns the new ID from the SCOPE_IDENTITY select in the same batch.
                If isUpdate Then
                    command.ExecuteNonQuery()
                    billingID = EditID

                    Using deleteCommand As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_billing_item WHERE billing_id = @billing_id", activeConnection, transaction)
                        deleteCommand.Parameters.AddWithValue("@billing_id", billingID)
                        deleteCommand.ExecuteNonQuery()
                    End Using
                Else
                    billingID = CInt(command.ExecuteScalar())
                End If

                SaveBillingItems(billingID, activeConnection, transaction)
                ' Runs after the items and header total are written, so the receipt-based status
                ' is computed against the values just saved.
                ApplyBillingStatusFromReceipts(billingID, activeConnection, transaction)

                transaction.Commit()
                ' Cleared after Commit so that an exception from refreshing, printing or closing
                ' does not trigger a rollback of work that is already committed.
                transaction = Nothing

                EditID = billingID

                frmPipeBilling_list.Search_data_to_dataGridView1()

                If frmPipeInvoice_list.Visible = True Then
                    frmPipeInvoice_list.Search_data_to_dataGridView1()
                End If

                M_cd.msg_ok(If(isUpdate, "แก้ไขใบวางบิลสำเร็จ", "บันทึกใบวางบิลสำเร็จ"), "สำเร็จ")
                PrintBillingOriginalAndCopy(billingID)
                Me.Close()
            End Using

        Catch ex As Exception
            If transaction IsNot Nothing Then
                Try
                    ' A failing rollback is swallowed so the user still sees the original error
                    ' message.
                    transaction.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm((If(isUpdate, "แก้ไข", "บันทึก") & "ใบวางบิลผิดพลาด: " & ex.Message), "แจ้งเตือน")
            EnsureBlankRow()
        Finally
            If transaction IsNot Nothing Then
                transaction.Dispose()
            End If
        End Try
    End Sub

    Private Sub PrintBillingOriginalAndCopy(billingID As Integer)
        If billingID <= 0 Then Exit Sub

        M_pipe_preview_bill.Fuc_Print_preview_billing(billingID, "Original")
        M_pipe_preview_bill.Fuc_Print_preview_billing(billingID, "Copy")
    End Sub

    ''' <summary>
    ''' Parameters are cleared first so a reused command never carries duplicates. On update,
    ''' created_by and created_at are left unchanged.
    ''' </summary>
    Private Function BuildHeaderCommand(command As SqlClient.SqlCommand, isUpdate As Boolean) As String
        ' @created_by is added in both branches, but only the INSERT text uses it. The total comes
        ' from txt_total_amount, which btn_confirm recomputed just before validation.
        command.Parameters.Clear()
        command.Parameters.AddWithValue("@billing_number", txt_billing_number.Text.Trim())
        command.Parameters.AddWithValue("@billing_date", DateTime_billing_date.Value.Date)
        command.Parameters.AddWithValue("@customer_id", CustomerID)
        command.Parameters.AddWithValue("@due_date", DateTime_due_date.Value.Date)
        command.Parameters.AddWithValue("@billing_status", M_pipe_production_process.GetPipeBillingStatusCode(Combo_billing_status.Text))
        command.Parameters.AddWithValue("@total_amount", ToDecimal(txt_total_amount.Text))
        command.Parameters.AddWithValue("@billing_remark", txt_billing_remark.Text.Trim())
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())

        If isUpdate Then
            command.Parameters.AddWithValue("@billing_id", EditID)
            Return "
                UPDATE tbl_pipe_billing_header SET
                    billing_number = @billing_number,
                    billing_date = @billing_date,
                    customer_id = @customer_id,
                    due_date = @due_date,
                    billing_status = @billing_status,
                    total_amount = @total_amount,
                    billing_remark = @billing_remark,
                    updated_at = GETDATE()
                WHERE billing_id = @billing_id
            "
        End If

        Return "
            INSERT INTO tbl_pipe_billing_header
            (
                billing_number, billing_date, customer_id, due_date, billing_status,
                total_amount, billing_remark, created_by, created_at
            )
            VALUES
            (
                @billing_number, @billing_date, @customer_id, @due_date, @billing_status,
                @total_amount, @billing_remark, @created_by, GETDATE()
            );
            SELECT SCOPE_IDENTITY();
        "
    End Function

    ''' <summary>
    ''' Inserts one row per item row, with a fresh command each time. CType is used because
    ''' IsItemRow guarantees a BillingItemTag. iv_amount is the net-total cell, and iv_date is
    ''' parsed from the displayed date text, or DBNull if that text does not parse.
    ''' </summary>
    Private Sub SaveBillingItems(billingID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim tag As BillingItemTag = CType(row.Tag, BillingItemTag)

            Using itemCommand As New SqlClient.SqlCommand("
                INSERT INTO tbl_pipe_billing_item
                (
                    billing_id, iv_id, iv_number, iv_date, iv_amount, item_remark
                )
                VALUES
                (
                    @billing_id, @iv_id, @iv_number, @iv_date, @iv_amount, @item_remark
                )
            ", activeConnection, transaction)
                itemCommand.Parameters.AddWithValue("@billing_id", billingID)
                itemCommand.Parameters.AddWithValue("@iv_id", tag.IvID)
                itemCommand.Parameters.AddWithValue("@iv_number", tag.IvNumber)
                itemCommand.Parameters.AddWithValue("@iv_date", ParseGridDate(row, GridColumnIndex.IvDate))
                itemCommand.Parameters.AddWithValue("@iv_amount", GetGridDecimal(row, GridColumnIndex.TotalAmount))
                itemCommand.Parameters.AddWithValue("@item_remark", "")
                itemCommand.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Leaves the chosen status alone when the document is being cancelled or has no paid amount on
    ''' active receipts. Otherwise it sets PAID when payments cover a positive total, and
    ''' PARTIAL_PAID in every other case. E.g. a total of 1,000 with 400 paid gives PARTIAL_PAID,
    ''' 1,000 paid gives PAID, and a total of 0 with 50 paid gives PARTIAL_PAID.
    ''' </summary>
    Private Sub ApplyBillingStatusFromReceipts(billingID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        If billingID <= 0 Then Exit Sub
        If M_pipe_production_process.GetPipeBillingStatusCode(Combo_billing_status.Text) = "CANCELLED" Then Exit Sub

        Dim billingAmount As Decimal = 0D
        Dim paidAmount As Decimal = 0D

        Using command As New SqlClient.SqlCommand("
            SELECT ISNULL(total_amount, 0)
            FROM tbl_pipe_billing_header
            WHERE billing_id = @billing_id
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@billing_id", billingID)
            Dim value As Object = command.ExecuteScalar()
            If value IsNot Nothing AndAlso Not IsDBNull(value) Then billingAmount = CDec(value)
        End Using

        Using command As New SqlClient.SqlCommand("
            SELECT ISNULL(SUM(ri.paid_amount), 0)
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.billing_id = @billing_id
              AND ISNULL(rh.receipt_status, N'') <> @cancelled_status
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@billing_id", billingID)
            command.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
            Dim value As Object = command.ExecuteScalar()
            If value IsNot Nothing AndAlso Not IsDBNull(value) Then paidAmount = CDec(value)
        End Using

        If paidAmount <= 0D Then Exit Sub

        Dim newStatus As String = If(paidAmount >= billingAmount AndAlso billingAmount > 0D, "PAID", "PARTIAL_PAID")

        ' The status condition keeps this update from overwriting a header whose stored status is
        ' CANCELLED.
        Using command As New SqlClient.SqlCommand("
            UPDATE tbl_pipe_billing_header
            SET billing_status = @billing_status,
                updated_at = GETDATE()
            WHERE billing_id = @billing_id
              AND ISNULL(billing_status, N'') <> @cancelled_status
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@billing_status", newStatus)
            command.Parameters.AddWithValue("@billing_id", billingID)
            command.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Uses the current culture's date parsing on the dd MMM yy display text; when parsing fails,
    ''' DBNull is stored instead of a date.
    ''' </summary>
    Private Function ParseGridDate(row As DataGridViewRow, cellIndex As Integer) As Object
        Dim dateText As String = GetGridText(row, cellIndex)
        Dim dateValue As Date
        If Date.TryParse(dateText, dateValue) Then Return dateValue.Date
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Sets edit mode and the customer from the stored header, then fills the grid.
    ''' LoadBillingItems recomputes the total from the rows, replacing the stored total shown first.
    ''' The receipt lock is applied last so it overrides the enabled save button.
    ''' </summary>
    Friend Sub LoadBillingForEdit(billingID As Integer)
        M_cd.Sql = "
            SELECT
                bill.*,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name
            FROM tbl_pipe_billing_header bill
            LEFT JOIN tbl_pipe_customer cus ON bill.customer_id = cus.customer_id
            WHERE bill.billing_id = " & billingID.ToString()
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบวางบิล", "แจ้งเตือน")
            Exit Sub
        End If

        Dim dr As DataRow = dt.Rows(0)
        EditID = billingID
        FormMode = "Edit"
        CustomerID = If(IsDBNull(dr("customer_id")), 0, CInt(dr("customer_id")))

        txt_billing_number.Text = dr("billing_number").ToString()
        If Not IsDBNull(dr("billing_date")) Then DateTime_billing_date.Value = CDate(dr("billing_date"))
        If Not IsDBNull(dr("due_date")) Then DateTime_due_date.Value = CDate(dr("due_date"))
        Combo_billing_status.Text = M_pipe_production_process.GetPipeBillingStatusDisplay(dr("billing_status").ToString())

        txt_customer_code.Text = dr("customer_code").ToString()
        txt_customer_name.Text = dr("customer_name").ToString() &
                                     If(dr("customer_short_name").ToString().Trim() <> "", " (" & dr("customer_short_name").ToString() & ")", "")

        txt_total_amount.Text = FormatNumberValue(dr("total_amount"))
        txt_billing_remark.Text = dr("billing_remark").ToString()

        LoadBillingItems(billingID)

        btn_confirm.Enabled = True
        btn_confirm.Text = "แก้ไขข้อมูล"
        btn_confirm.ForeColor = Color.Red
        ApplyDownstreamEditLock()
    End Sub

    ''' <summary>
    ''' When locked, saving is disabled and the grid is made read-only. The guidance text is
    ''' replaced with lock notes, and the button caption shows that a receipt exists.
    ''' </summary>
    Private Sub ApplyDownstreamEditLock()
        If FormMode <> "Edit" OrElse EditID <= 0 Then Exit Sub
        If Not HasActiveReceiptForBilling(EditID) Then Exit Sub

        btn_confirm.Enabled = False
        btn_confirm.Text = "(สร้างใบเสร็จแล้ว)"
        DataGridView1.ReadOnly = True
        txt_ContextMessage.Text = "เอกสารนี้ถูกล็อกการแก้ไข" & vbCrLf &
                                  "1. ใบวางบิลนี้ถูกนำไปออกใบเสร็จรับเงินแล้ว" & vbCrLf &
                                  "2. หากต้องการแก้ไขใบวางบิล ต้องยกเลิกใบเสร็จรับเงินก่อน" & vbCrLf &
                                  "3. การล็อกนี้ช่วยป้องกันสถานะวางบิลและยอดรับชำระไม่ตรงกัน"
    End Sub

    ''' <summary>
    ''' iv_date comes from the billing item itself, while the other columns come from the invoice.
    ''' net_total falls back to the stored iv_amount when the invoice is missing or its net_total is
    ''' NULL. Items with a NULL iv_id get IvID 0, so they are not item rows and are not counted or
    ''' resaved.
    ''' </summary>
    Private Sub LoadBillingItems(billingID As Integer)
        M_cd.Sql = "
            SELECT
                bi.*,
                iv.due_date,
                ISNULL(iv.total_before_discount, 0) AS total_before_discount,
                ISNULL(iv.discount_amount, 0) AS discount_amount,
                ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
                ISNULL(iv.vat_amount, 0) AS vat_amount,
                ISNULL(iv.net_total, ISNULL(bi.iv_amount, 0)) AS net_total
            FROM tbl_pipe_billing_item bi
            LEFT JOIN tbl_pipe_iv_header iv ON bi.iv_id = iv.iv_id
            WHERE bi.billing_id = " & billingID.ToString() & "
            ORDER BY bi.billing_item_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        DataGridView1.Rows.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            With DataGridView1.Rows(rowIndex)
                .Height = 28
                .Tag = New BillingItemTag() With {
                    .IvID = If(IsDBNull(dt.Rows(i)("iv_id")), 0, CInt(dt.Rows(i)("iv_id"))),
                    .IvNumber = dt.Rows(i)("iv_number").ToString()
                }

                .Cells(GridColumnIndex.ActionButton).Value = "..."
                .Cells(GridColumnIndex.IvNumber).Value = dt.Rows(i)("iv_number").ToString()
                .Cells(GridColumnIndex.IvDate).Value = FormatDateText(dt.Rows(i)("iv_date"))
                .Cells(GridColumnIndex.DueDate).Value = FormatDateText(dt.Rows(i)("due_date"))
                .Cells(GridColumnIndex.TotalBeforeDiscount).Value = FormatNumberValue(dt.Rows(i)("total_before_discount"))
                .Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(dt.Rows(i)("discount_amount"))
                .Cells(GridColumnIndex.AmountAfterDiscount).Value = FormatNumberValue(dt.Rows(i)("amount_after_discount"))
                .Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(dt.Rows(i)("vat_amount"))
                .Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("net_total"))
            End With
        Next

        Rows_level()
        CalculateTotal()
        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' A saved document keeps its number. For a new one, the number dialog is seeded with the
    ''' billing date, and its result is used only when the dialog returns OK with a non-blank
    ''' number.
    ''' </summary>
    Private Sub txt_billing_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_billing_number.ButtonClick
        If FormMode = "Edit" AndAlso EditID > 0 Then
            M_cd.msg_confirm("เลขที่ใบวางบิลที่บันทึกแล้วไม่สามารถเปลี่ยนได้", "แจ้งเตือน")
            Exit Sub
        End If

        Using createNumberForm As New frmPipeBilling_createNumber()
            createNumberForm.DocumentDate = DateTime_billing_date.Value.Date
            If createNumberForm.ShowDialog(Me) = DialogResult.OK AndAlso createNumberForm.SelectedBillingNumber.Trim() <> "" Then
                txt_billing_number.Text = createNumberForm.SelectedBillingNumber.Trim()
            End If
        End Using
    End Sub

    Private Sub DateTime_billing_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_billing_date.ValueChanged
        ' Skips changes made before the form's handle exists, and skips edit mode so a saved
        ' number is never regenerated.
        If Not Me.IsHandleCreated Then Exit Sub
        If FormMode = "Edit" OrElse EditID > 0 Then Exit Sub
        If txt_billing_number Is Nothing Then Exit Sub

        Dim sequenceNo As Integer

        ' The number is regenerated only when the current text does not parse as a billing number
        ' for the new date's period code; a number that already fits the period is kept.
        If Not M_pipe_global.TryParsePipeBillingNumber(txt_billing_number.Text, M_pipe_global.GetPipeInvoicePeriodCode(DateTime_billing_date.Value.Date), sequenceNo) Then
            txt_billing_number.Text = M_pipe_global.GetNextPipeBillingNumber(DateTime_billing_date.Value.Date)
        End If
    End Sub
End Class
