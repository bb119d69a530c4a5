' Edits one customer payment receipt that settles one or more completed IVs, either through a
' single billing document or directly from the IVs. LoadInvoiceID pulls IVs into DataGridView1 and
' fixes the receipt's customer and billing from the first IV it accepts. From then on, every later
' IV must match those values, which are held in CustomerID and BillingID. btn_confirm_Click
' validates the grid and calls SaveReceipt, which writes the header and items in one SQL
' transaction. Inside that same transaction it recomputes the status of every billing and IV the
' receipt touched, before and after the change. LoadReceiptForEdit fills the same controls from a
' stored receipt, and ApplyFinalReceiptEditLock freezes the grid when the receipt is final.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frmPipeReceipet
    ''' <summary>
    ''' Compared only against the literal "Edit"; any other value, including this default, makes
    ''' Load, confirm and the date handler treat the form as a new receipt. SaveReceipt sets it to
    ''' "Edit" after a successful commit.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' receipt_id of the stored receipt being edited, or 0 for a new one. LoadInvoiceID also
    ''' excludes this receipt when counting existing receipts, so IVs already on it are not counted
    ''' against themselves.
    ''' </summary>
    Friend EditID As Integer = 0
    ''' <summary>
    ''' Customer of the IVs currently in the grid. A value of 0 means no customer is fixed yet, so
    ''' LoadInvoiceID accepts any customer. It is reset when the last item row is deleted.
    ''' </summary>
    Friend CustomerID As Integer = 0
    ''' <summary>
    ''' Billing that all grid items belong to, where 0 means the receipt is taken directly from IVs.
    ''' It is written to the header and decides which billing UpdateBillingPaymentStatus recomputes
    ''' on save.
    ''' </summary>
    Friend BillingID As Integer = 0
    ''' <summary>
    ''' IV to preload when the form opens as a new receipt. Load clears it after use so a later load
    ''' does not add the same IV again.
    ''' </summary>
    Friend AutoLoadInvoiceID As Integer = 0

    ''' <summary>
    ''' Cell positions used by every row read and write. Each value must match the position of the
    ''' corresponding column in DataGridView1, or totals and the IV-number check in IsItemRow will
    ''' read the wrong cells.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const IvNumber As Integer = 2
        Public Const IvDate As Integer = 3
        Public Const DueDate As Integer = 4
        Public Const TotalBeforeDiscount As Integer = 5
        Public Const DiscountAmount As Integer = 6
        Public Const AmountAfterDiscount As Integer = 7
        Public Const VatAmount As Integer = 8
        Public Const NetTotal As Integer = 9
    End Class

    ''' <summary>
    ''' Attached to the Tag of each grid row that represents an IV. Blank rows carry no tag, and
    ''' IsItemRow relies on that to tell the two kinds of row apart.
    ''' </summary>
    Private Class ReceiptItemTag
        Public Property IvID As Integer
        Public Property IvNumber As String = ""
        Public Property BillingID As Integer
    End Class

    ''' <summary>
    ''' SetupForm must run first so the combo boxes have items before Clear_TextBox or
    ''' LoadReceiptForEdit selects values in them.
    ''' </summary>
    Private Sub frmPipeReceipet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        SetupForm()
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadReceiptForEdit(EditID)
        Else
            Clear_TextBox()
            If AutoLoadInvoiceID > 0 Then
                ' Goes through the normal LoadInvoiceID checks, so an IV that is already receipted
                ' or not completed leaves the grid with only a blank row and shows a warning.
                LoadInvoiceID(New List(Of Integer)() From {AutoLoadInvoiceID})
                AutoLoadInvoiceID = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Locks the fields that are filled by code, fills both combo boxes, prepares the grid and
    ''' writes the usage notes shown beside it.
    ''' </summary>
    Private Sub SetupForm()
        txt_receipt_number.ReadOnly = True
        txt_customer_code.ReadOnly = True
        txt_customer_name.ReadOnly = True
        txt_billing_number.ReadOnly = True
        txt_total_amount.ReadOnly = True

        ' The combo holds display texts. ValidateBeforeSave and BuildHeaderCommand translate the
        ' chosen text back to a status code through GetPipeReceiptStatusCode.
        SetupComboBox(Combo_receipt_status, M_pipe_production_process.GetPipeReceiptStatusDisplayItems(False))
        ' These labels are stored as-is in payment_method, and LoadReceiptForEdit puts the stored
        ' text back into the combo.
        SetupComboBox(Combo_payment_method, New Object() {"เงินสด", "โอนเงิน", "เช็ค", "อื่นๆ"})
        SetupGrid()

        ' The final-receipt lock replaces this text with a different notice.
        txt_ContextMessage.Text =
            "1. ใบเสร็จรับเงินใช้รับชำระจาก IV เครดิต" & vbCrLf &
            "2. เลือก IV ได้หลายใบ แต่ต้องเป็นลูกค้าเดียวกัน" & vbCrLf &
            "3. ถ้าเลือก IV ที่ผ่านใบวางบิล ต้องอยู่ในใบวางบิลเดียวกัน" & vbCrLf &
            "4. ถ้าลูกค้าไม่ต้องการใบวางบิล สามารถรับตรงจาก IV ได้" & vbCrLf &
            "5. IV เงินสดสามารถวางบิลก่อนรับเงินได้ หากลูกค้าต้องใช้เอกสารไปเบิกจ่าย" & vbCrLf &
            "6. เมื่อบันทึกรับเงินผ่านใบวางบิล ระบบจะปรับสถานะใบวางบิลให้อัตโนมัติ"
    End Sub

    ''' <summary>
    ''' DropDownList restricts typing to the listed entries. Text can still be assigned by code, as
    ''' Clear_TextBox and LoadReceiptForEdit do.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Column settings are applied to the columns the grid already has, so this must run after they
    ''' exist. Making columns unsortable keeps rows in insertion order, which is the order
    ''' Rows_level numbers them in.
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
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[False]
            .RowTemplate.Height = 28

            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
                column.ReadOnly = True
            Next

        End With
    End Sub

    '#คลิ้เคลีย textbox
    Friend Sub Clear_TextBox()
        ' Resets the shared state to a fresh new receipt. This also drops any customer and billing
        ' lock, so the next LoadInvoiceID can choose any customer.
        EditID = 0
        FormMode = "AddNew"
        CustomerID = 0
        BillingID = 0

        ' Changing the date can raise DateTime_receipt_date_ValueChanged. The next line assigns
        ' the number explicitly in any case.
        DateTime_receipt_date.Value = Today
        txt_receipt_number.Text = M_pipe_global.GetNextPipeReceiptNumber(DateTime_receipt_date.Value.Date)
        DateTime_payment_date.Value = Today
        Combo_receipt_status.Text = M_pipe_production_process.GetPipeReceiptStatusDisplay("RECEIVED")
        ' Selects the first payment method only when the list has entries, because SelectedIndex 0
        ' on an empty list would throw.
        If Combo_payment_method.Items.Count > 0 Then Combo_payment_method.SelectedIndex = 0
        txt_payment_reference.Text = ""
        txt_billing_number.Text = ""
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""

        txt_total_amount.Text = "0.00"
        txt_received_amount.Text = "0.00"
        txt_receipt_remark.Text = ""

        ' Leaves one blank row so the action cell is available for opening the context menu.
        DataGridView1.Rows.Clear()
        AddBlankRow()
    End Sub

    ''' <summary>
    ''' Returns True only when at least one IV row was added. Every rejection shows a message and
    ''' leaves a blank row behind. The first row of the query result decides the customer and
    ''' billing. Those must agree with rows already in the grid and with every other returned row
    ''' before anything is added.
    ''' </summary>
    Friend Function LoadInvoiceID(invoiceIDs As List(Of Integer)) As Boolean
        If invoiceIDs Is Nothing OrElse invoiceIDs.Count = 0 Then Return False

        ' Duplicates and non-positive IDs are dropped before building the IN list. For example,
        ' {5, 5, 0, 7} becomes "5,7", and {0} becomes an empty string, which returns False.
        Dim invoiceIDsString As String = String.Join(",", invoiceIDs.Distinct().Where(Function(id) id > 0).Select(Function(id) id.ToString()).ToArray())
        If invoiceIDsString.Trim = "" Then Return False

        ' Blank rows are removed so new items follow the existing ones. EnsureBlankRow puts a
        ' blank row back on every path after this point.
        DeleteBlankRows()

        ' For each IV the query picks the newest billing (highest billing_id) that contains the IV
        ' and is not cancelled; none gives billing_id 0. It also counts the IV's non-cancelled
        ' receipts other than EditID. The rows come back ordered by iv_id descending, so the
        ' highest IV number decides the customer and billing.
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
                ISNULL(active_bill.billing_id, 0) AS billing_id,
                ISNULL(active_bill.billing_number, N'') AS billing_number,
                ISNULL(iv.total_before_discount, 0) AS total_before_discount,
                ISNULL(iv.discount_amount, 0) AS discount_amount,
                ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
                ISNULL(iv.vat_amount, 0) AS vat_amount,
                ISNULL(iv.net_total, 0) AS net_total,
                ISNULL(iv.payment_type, N'') AS payment_type,
                ISNULL(iv.iv_status, N'') AS iv_status,
                ISNULL(receipted.receipt_count, 0) AS receipt_count
            FROM tbl_pipe_iv_header iv
            LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
            OUTER APPLY
            (
                SELECT TOP 1 bh.billing_id, bh.billing_number
                FROM tbl_pipe_billing_item bi
                INNER JOIN tbl_pipe_billing_header bh ON bi.billing_id = bh.billing_id
                WHERE bi.iv_id = iv.iv_id
                  AND ISNULL(bh.billing_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                ORDER BY bh.billing_id DESC
            ) active_bill
            OUTER APPLY
            (
                SELECT COUNT(*) AS receipt_count
                FROM tbl_pipe_receipt_item ri
                INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
                WHERE ri.iv_id = iv.iv_id
                  AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                  AND rh.receipt_id <> " & If(EditID > 0, EditID, 0).ToString() & "
            ) receipted
            WHERE iv.iv_id IN (" & invoiceIDsString & ")
            ORDER BY iv.iv_id DESC
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' No rows means none of the IDs exist in tbl_pipe_iv_header.
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการ IV ที่สามารถรับเงินได้", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' A missing billing reads as 0, meaning direct receipt. A missing customer reads as 0,
        ' which the next check rejects.
        Dim selectedCustomerID As Integer = If(IsDBNull(dt.Rows(0)("customer_id")), 0, CInt(dt.Rows(0)("customer_id")))
        Dim selectedBillingID As Integer = If(IsDBNull(dt.Rows(0)("billing_id")), 0, CInt(dt.Rows(0)("billing_id")))

        If selectedCustomerID <= 0 Then
            M_cd.msg_confirm("ข้อมูล IV ที่เลือกไม่สมบูรณ์ กรุณาตรวจสอบข้อมูลลูกค้า", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Applies only when the grid already holds items. An empty grid accepts a new customer
        ' even if CustomerID is still set from an earlier selection.
        If CustomerID > 0 AndAlso CustomerID <> selectedCustomerID AndAlso CountItemRows() > 0 Then
            M_cd.msg_confirm("ใบเสร็จรับเงิน 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' BillingID 0 counts as its own mode here. For example, with items from billing 12 in the
        ' grid, adding a direct IV (0) or one from billing 15 is rejected.
        If CountItemRows() > 0 AndAlso BillingID <> selectedBillingID Then
            M_cd.msg_confirm("ใบเสร็จรับเงิน 1 ใบเลือกได้เฉพาะรูปแบบเดียวกัน คือผ่านใบวางบิลเดียวกัน หรือรับตรงจาก IV เท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Every returned IV must share the first row's customer. One mismatch rejects the whole
        ' batch, so no partial add happens.
        If dt.AsEnumerable().Any(Function(row) (If(IsDBNull(row("customer_id")), 0, CInt(row("customer_id")))) <> selectedCustomerID) Then
            M_cd.msg_confirm("รายการที่เลือกมีลูกค้าคนละราย กรุณาเลือกลูกค้าคนเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Same all-or-nothing rule for billing. Mixing direct IVs with billed ones, or two
        ' billings, rejects the batch.
        If dt.AsEnumerable().Any(Function(row) (If(IsDBNull(row("billing_id")), 0, CInt(row("billing_id")))) <> selectedBillingID) Then
            M_cd.msg_confirm("รายการที่เลือกมีทั้งแบบผ่านใบวางบิลและรับตรง หรืออยู่คนละใบวางบิล กรุณาเลือกแบบเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Header fields are set from the first row before the loop filters rows. They stay set
        ' even if the loop ends up adding nothing.
        ApplyInvoiceHeader(dt)

        Dim addedCount As Integer = 0
        For Each row As DataRow In dt.Rows
            Dim ivID As Integer = CInt(row("iv_id"))
            ' Skips IVs already in the grid, IVs with another live receipt, and IVs whose status
            ' code is not COMPLETED. For example, three IVs where one is already receipted and one
            ' is PAID add exactly one row.
            If InvoiceAlreadyExists(ivID) Then Continue For
            If CInt(row("receipt_count")) > 0 Then Continue For
            If M_pipe_production_process.GetPipeIVStatusCode(row("iv_status").ToString()) <> "COMPLETED" Then Continue For

            AddInvoiceItemRow(row)
            addedCount += 1
        Next

        ' Renumbers rows, recomputes the totals from the NetTotal cells, then restores a trailing
        ' blank row.
        Rows_level()
        CalculateTotal()
        EnsureBlankRow()

        If addedCount = 0 Then
            M_cd.msg_confirm("รายการที่เลือกถูกออกใบเสร็จแล้ว หรือยังไม่พร้อมรับเงิน", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies customer and billing identity from the first query row into the shared fields and the
    ''' read-only header boxes. A billing number of 0 is shown as the direct-from-IV label.
    ''' </summary>
    Private Sub ApplyInvoiceHeader(dt As DataTable)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return

        Dim firstRow As DataRow = dt.Rows(0)
        CustomerID = CInt(firstRow("customer_id"))
        BillingID = If(IsDBNull(firstRow("billing_id")), 0, CInt(firstRow("billing_id")))
        txt_customer_code.Text = firstRow("customer_code").ToString()
        ' Appends the short name in parentheses only when it is not blank.
        txt_customer_name.Text = firstRow("customer_name").ToString() & If(firstRow("customer_short_name").ToString().Trim() <> "", " (" & firstRow("customer_short_name").ToString() & ")", "")
        txt_billing_number.Text = If(BillingID > 0, firstRow("billing_number").ToString(), "รับตรงจาก IV")
    End Sub

    ''' <summary>
    ''' Adds one grid row for an IV query row. The IDs go into the Tag and the displayed values are
    ''' formatted text; CalculateTotal later parses those texts back into numbers.
    ''' </summary>
    Private Sub AddInvoiceItemRow(sourceRow As DataRow)
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
        row.Height = 28
        ' The tag's BillingID is what SaveReceiptItems writes per item, and GetReceiptBillingIDs
        ' reads it back later.
        row.Tag = New ReceiptItemTag() With {
            .IvID = CInt(sourceRow("iv_id")),
            .IvNumber = sourceRow("iv_number").ToString(),
            .BillingID = If(IsDBNull(sourceRow("billing_id")), 0, CInt(sourceRow("billing_id")))
        }

        row.Cells(GridColumnIndex.ActionButton).Value = "..."
        row.Cells(GridColumnIndex.IvNumber).Value = sourceRow("iv_number").ToString()
        row.Cells(GridColumnIndex.IvDate).Value = FormatDateText(sourceRow("iv_date"))
        row.Cells(GridColumnIndex.DueDate).Value = FormatDateText(sourceRow("due_date"))
        row.Cells(GridColumnIndex.TotalBeforeDiscount).Value = FormatNumberValue(sourceRow("total_before_discount"))
        row.Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(sourceRow("discount_amount"))
        row.Cells(GridColumnIndex.AmountAfterDiscount).Value = FormatNumberValue(sourceRow("amount_after_discount"))
        row.Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(sourceRow("vat_amount"))
        row.Cells(GridColumnIndex.NetTotal).Value = FormatNumberValue(sourceRow("net_total"))
    End Sub

    ''' <summary>
    ''' Linear scan over item rows that matches on the tag's IvID, not on the displayed number.
    ''' </summary>
    Private Function InvoiceAlreadyExists(ivID As Integer) As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim tag As ReceiptItemTag = TryCast(row.Tag, ReceiptItemTag)
            If tag IsNot Nothing AndAlso tag.IvID = ivID Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' A row is an item only if it has a ReceiptItemTag with a positive IvID and a non-empty IV
    ''' number cell. Rows made by AddBlankRow fail the first test.
    ''' </summary>
    Private Function IsItemRow(row As DataGridViewRow) As Boolean
        If row Is Nothing Then Return False
        Dim tag As ReceiptItemTag = TryCast(row.Tag, ReceiptItemTag)
        Return tag IsNot Nothing AndAlso tag.IvID > 0 AndAlso GetGridText(row, GridColumnIndex.IvNumber) <> ""
    End Function

    Private Function CountItemRows() As Integer
        Dim count As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then count += 1
        Next
        Return count
    End Function

    ''' <summary>
    ''' Returns the trimmed cell text, or an empty string for Nothing or DBNull.
    ''' </summary>
    Private Function GetGridText(row As DataGridViewRow, cellIndex As Integer) As String
        If row IsNot Nothing AndAlso row.Cells(cellIndex).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(cellIndex).Value) Then
            Return row.Cells(cellIndex).Value.ToString().Trim()
        End If
        Return ""
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, cellIndex As Integer) As Decimal
        Return ToDecimal(GetGridText(row, cellIndex))
    End Function

    ''' <summary>
    ''' Any value that does not parse becomes 0, because TryParse leaves result at 0 on failure. For
    ''' example, "1,234.50" gives 1234.50 and "abc" gives 0.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function

    ''' <summary>
    ''' Formats with thousands separators and two decimals. For example, 1234.5 becomes "1,234.50",
    ''' and null becomes "0.00".
    ''' </summary>
    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimal(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Uses the current culture's month abbreviation, and null becomes an empty string.
    ''' </summary>
    Private Function FormatDateText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return CDate(value).ToString("dd MMM yy")
    End Function

    ''' <summary>
    ''' Trims first and treats Nothing as empty. It matches the Thai cash label exactly, or "Cash"
    ''' in any letter case.
    ''' </summary>
    Private Function IsCashPaymentType(paymentType As String) As Boolean
        Dim normalized As String = If(paymentType, "").Trim()
        Return normalized = "เงินสด" OrElse normalized.Equals("Cash", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Sums NetTotal over item rows only. For example, rows showing "10,700.00" and "5,350.00" give
    ''' 16,050.00.
    ''' </summary>
    Private Sub CalculateTotal()
        Dim total As Decimal = 0D
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then
                total += GetGridDecimal(row, GridColumnIndex.NetTotal)
            End If
        Next

        ' Overwrites the received amount with the total. LoadReceiptItems saves and restores the
        ' stored received amount around this call.
        txt_total_amount.Text = total.ToString("#,##0.00")
        txt_received_amount.Text = total.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' A blank row has only the action marker and no Tag, so IsItemRow rejects it.
    ''' </summary>
    Private Sub AddBlankRow()
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        DataGridView1.Rows(rowIndex).Height = 28
        DataGridView1.Rows(rowIndex).Cells(GridColumnIndex.ActionButton).Value = "..."
    End Sub

    ''' <summary>
    ''' Adds a blank row only when the grid is empty or every row is an item. For example, two items
    ''' give a third blank row, while two items plus a blank row stay unchanged.
    ''' </summary>
    Private Sub EnsureBlankRow()
        If DataGridView1.Rows.Count = 0 Then
            AddBlankRow()
            Return
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Return
        Next
        AddBlankRow()
    End Sub

    ''' <summary>
    ''' EndEdit commits any cell being edited before rows are removed. The loop runs backwards so
    ''' each RemoveAt does not shift rows that have not been checked yet.
    ''' </summary>
    Private Sub DeleteBlankRows()
        DataGridView1.EndEdit()
        Dim i As Integer = DataGridView1.Rows.Count - 1
        While i >= 0
            If Not IsItemRow(DataGridView1.Rows(i)) Then
                DataGridView1.Rows.RemoveAt(i)
            End If
            i -= 1
        End While
    End Sub

    ''' <summary>
    ''' Numbers item rows 1, 2, 3 in grid order and blanks the number on non-item rows. It also
    ''' re-applies height and the action marker to every row.
    ''' </summary>
    Friend Sub Rows_level()
        Dim level As Integer = 1
        For Each row As DataGridViewRow In DataGridView1.Rows
            row.Height = 28
            row.Cells(GridColumnIndex.ActionButton).Value = "..."
            If IsItemRow(row) Then
                row.Cells(GridColumnIndex.RowNo).Value = level.ToString()
                level += 1
            Else
                row.Cells(GridColumnIndex.RowNo).Value = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only the action column opens the menu. Making the clicked cell current is what lets the
    ''' Opening handler and the delete button find the row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    ''' <summary>
    ''' Adding is allowed by default and deleting is off. Deleting is turned on only when the
    ''' current row is an item, and both are off for a receipt IsPipeReceiptFinal reports as final.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_ad_item.Enabled = True
        btn_delete_item.Enabled = False

        If FormMode = "Edit" AndAlso EditID > 0 AndAlso M_pipe_production_process.IsPipeReceiptFinal(EditID) Then
            btn_ad_item.Enabled = False
            btn_delete_item.Enabled = False
            Return
        End If

        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Return
        btn_delete_item.Enabled = IsItemRow(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex))
    End Sub

    ''' <summary>
    ''' Opens the IV selection form modally with this form as owner. That form's default instance is
    ''' reused on each call.
    ''' </summary>
    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        With frmPipeInvoice_select_bill
            .ShowDialog(Me)
        End With
    End Sub

    ''' <summary>
    ''' Deletes only item rows, after a Yes from the user.
    ''' </summary>
    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Return

        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        If Not IsItemRow(row) Then Return

        If M_cd.confirm("ยืนยันลบรายการนี้ออกจากใบเสร็จรับเงิน ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Return
        End If

        ' When the last item goes, the customer and billing are cleared so LoadInvoiceID can start
        ' over with another customer or billing.
        DataGridView1.Rows.Remove(row)
        If CountItemRows() = 0 Then
            ClearReceiptHeader()
        End If
        Rows_level()
        CalculateTotal()
        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' Resets only the customer and billing identity and their boxes; dates, number and status are
    ''' kept.
    ''' </summary>
    Private Sub ClearReceiptHeader()
        CustomerID = 0
        BillingID = 0
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_billing_number.Text = ""
    End Sub

    ''' <summary>
    ''' Blank rows are removed before validation and saving, so SaveReceiptItems sees only items.
    ''' Every path that does not save puts a blank row back.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        DeleteBlankRows()
        Rows_level()
        CalculateTotal()

        If Not ValidateBeforeSave() Then
            EnsureBlankRow()
            Return
        End If

        If FormMode = "Edit" AndAlso EditID > 0 Then
            If M_cd.confirm("ยืนยันแก้ไขใบเสร็จรับเงิน " & txt_receipt_number.Text.Trim() & " ใช่หรือไม่ ?",
                            "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
                Return
            End If
            SaveReceipt(True)
        Else
            If M_cd.confirm("ยืนยันบันทึกใบเสร็จรับเงิน " & txt_receipt_number.Text.Trim() & " ใช่หรือไม่ ?",
                            "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
                Return
            End If
            SaveReceipt(False)
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order and the first failure shows a message and returns False. The order
    ''' is: number, customer, items, status, payment method, permission for the chosen status, the
    ''' final-receipt rule, the amount rule, then the edit status prompt.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean
        If txt_receipt_number.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาระบุเลขที่ใบเสร็จรับเงิน", "แจ้งเตือน")
            Return False
        End If

        If CustomerID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือก IV ที่ต้องการรับเงิน", "แจ้งเตือน")
            Return False
        End If

        If CountItemRows() = 0 Then
            M_cd.msg_confirm("กรุณาเลือก IV อย่างน้อย 1 รายการ", "แจ้งเตือน")
            Return False
        End If

        If Combo_receipt_status.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกสถานะใบเสร็จ", "แจ้งเตือน")
            Return False
        End If

        If Combo_payment_method.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกช่องทางชำระ", "แจ้งเตือน")
            Return False
        End If

        ' Permission is checked against the status being saved. RECEIVED needs the post-receipt
        ' permission and CANCELLED needs the cancel permission; other statuses need neither.
        Dim newReceiptStatusCode As String = M_pipe_production_process.GetPipeReceiptStatusCode(Combo_receipt_status.Text)
        If newReceiptStatusCode = "RECEIVED" Then
            If Not M_permiss.RequirePipePhase2Permission("pipe_phase2_post_receipt", "ยืนยันรับเงิน") Then
                Return False
            End If
        ElseIf newReceiptStatusCode = "CANCELLED" Then
            If Not M_permiss.RequirePipePhase2Permission("pipe_phase2_cancel_document", "ยกเลิกเอกสารขาย Phase2") Then
                Return False
            End If
        End If

        ' A receipt that IsPipeReceiptFinal reports as final can only be saved when its new status
        ' is CANCELLED.
        If FormMode = "Edit" AndAlso EditID > 0 AndAlso
           M_pipe_production_process.IsPipeReceiptFinal(EditID) AndAlso
           newReceiptStatusCode <> "CANCELLED" Then
            M_cd.msg_confirm("ใบเสร็จรับเงินนี้อยู่ในสถานะรับเงินแล้ว ไม่สามารถแก้ไขรายการหรือยอดเงินได้" & vbCrLf &
                             "หากต้องการย้อนผล กรุณาเปลี่ยนสถานะเป็นยกเลิก", "แจ้งเตือน")
            Return False
        End If

        ' For RECEIVED, both boxes are parsed back to decimals and must be equal. For example,
        ' 10,700.00 against 10,000.00 is refused.
        If newReceiptStatusCode = "RECEIVED" AndAlso
           ToDecimal(txt_received_amount.Text) <> ToDecimal(txt_total_amount.Text) Then
            M_cd.msg_confirm("ยอดรับชำระต้องเท่ากับยอดรวม IV ในใบเสร็จ", "แจ้งเตือน")
            Return False
        End If

        ' Only an edit can change an existing status, so only an edit needs the impact prompt.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            If Not ConfirmReceiptStatusImpact(EditID, newReceiptStatusCode) Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns True without asking when the stored status is unknown or unchanged. Otherwise it
    ''' shows the old and new display texts with a note that depends on BillingID, and returns True
    ''' unless the user answers No.
    ''' </summary>
    Private Function ConfirmReceiptStatusImpact(receiptID As Integer, newStatusCode As String) As Boolean
        Dim originalStatusCode As String = GetOriginalReceiptStatusCode(receiptID)
        If originalStatusCode = "" OrElse originalStatusCode = newStatusCode Then Return True

        Dim impactMessage As String = If(BillingID > 0,
                                         "- ระบบจะคำนวณสถานะใบวางบิลจากยอดรับชำระใหม่",
                                         "- ใบเสร็จนี้เป็นรับตรงจาก IV จึงไม่กระทบสถานะใบวางบิล")

        Dim confirmMessage As String =
            "มีการเปลี่ยนสถานะใบเสร็จจาก " & M_pipe_production_process.GetPipeReceiptStatusDisplay(originalStatusCode) &
            " เป็น " & M_pipe_production_process.GetPipeReceiptStatusDisplay(newStatusCode) & vbCrLf &
            impactMessage & vbCrLf &
            "- ถ้าสถานะเป็นยกเลิก ยอดรับของใบเสร็จนี้จะไม่ถูกนับเป็นยอดชำระ" & vbCrLf &
            "ยืนยันบันทึกการเปลี่ยนสถานะนี้หรือไม่ ?"

        Return M_cd.confirm(confirmMessage, "ยืนยัน") <> MsgBoxResult.No
    End Function

    ''' <summary>
    ''' Reads the stored status and normalises it through GetPipeReceiptStatusCode, so the
    ''' comparison with the new status is code to code. A missing receipt or null status gives an
    ''' empty string.
    ''' </summary>
    Private Function GetOriginalReceiptStatusCode(receiptID As Integer) As String
        If receiptID <= 0 Then Return ""

        M_cd.Sql = "SELECT ISNULL(receipt_status, N'') FROM tbl_pipe_receipt_header WHERE receipt_id = " & receiptID.ToString()
        Dim result As Object = M_cd.cmd_excuteScalar()
        If result Is Nothing OrElse IsDBNull(result) Then Return ""

        Return M_pipe_production_process.GetPipeReceiptStatusCode(result.ToString())
    End Function

    ''' <summary>
    ''' Everything from the number check to the status recomputation runs in one transaction, so a
    ''' failure rolls back the header, the items and all status updates together. Billing and
    ''' invoice IDs from before the edit are collected first so that IVs and billings dropped from
    ''' the receipt are recomputed as well.
    ''' </summary>
    Private Sub SaveReceipt(isUpdate As Boolean)
        Dim activeConnection As SqlConnection = Nothing
        Dim transaction As SqlTransaction = Nothing
        Dim previousBillingIDs As New List(Of Integer)()
        Dim affectedInvoiceIDs As New List(Of Integer)()
        Dim newReceiptID As Integer = 0

        Try
            M_cd.connect()
            ' The connection used depends on the connection-switch setting, and M_cd.connect is
            ' called before it is opened.
            activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()
            ' Called before BeginTransaction, outside the transaction.
            M_pipe_global.EnsurePipeReceiptNumberControlTable(activeConnection)

            ' The receipt number is checked inside the transaction together with the writes that
            ' use it.
            transaction = activeConnection.BeginTransaction()
            M_pipe_global.ValidatePipeReceiptNumberForSave(
                txt_receipt_number.Text.Trim(),
                DateTime_receipt_date.Value.Date,
                isUpdate,
                EditID,
                M_pipe_production_process.GetPipeCurrentAccountFullName(),
                activeConnection,
                transaction)
            ' Must run before the items are deleted, because these lists are read from the old
            ' tbl_pipe_receipt_item rows.
            If isUpdate Then
                previousBillingIDs = GetReceiptBillingIDs(EditID, activeConnection, transaction)
                affectedInvoiceIDs.AddRange(GetReceiptInvoiceIDs(EditID, activeConnection, transaction))
            End If

            ' BuildHeaderCommand adds the parameters and returns the UPDATE or INSERT text for the
            ' same command object.
            Using command As New SqlCommand("", activeConnection, transaction)
                command.CommandText = BuildHeaderCommand(command, isUpdate)

                If isUpdate Then
                    command.ExecuteNonQuery()

                    newReceiptID = EditID
                    ' On update the old items are deleted and every current grid item is
                    ' reinserted, rather than matching rows.
                    Using deleteCommand As New SqlCommand("DELETE FROM tbl_pipe_receipt_item WHERE receipt_id = @receipt_id", activeConnection, transaction)
                        deleteCommand.Parameters.AddWithValue("@receipt_id", newReceiptID)
                        deleteCommand.ExecuteNonQuery()
                    End Using
                Else
                    ' The INSERT text ends with SELECT SCOPE_IDENTITY, so ExecuteScalar returns
                    ' the new receipt_id, converted here to Integer.
                    newReceiptID = CInt(command.ExecuteScalar())
                End If

                SaveReceiptItems(newReceiptID, activeConnection, transaction)
                ' Adds the IVs now on the receipt, so the distinct union below covers removed IVs,
                ' kept IVs and added IVs.
                affectedInvoiceIDs.AddRange(GetReceiptInvoiceIDs(newReceiptID, activeConnection, transaction))

                ' Billings the receipt used to point to are recomputed first, then the current
                ' one. A direct receipt (0) is ignored by UpdateBillingPaymentStatus.
                For Each previousBillingID As Integer In previousBillingIDs
                    UpdateBillingPaymentStatus(previousBillingID, activeConnection, transaction)
                Next
                UpdateBillingPaymentStatus(BillingID, activeConnection, transaction)
                For Each invoiceID As Integer In affectedInvoiceIDs.Distinct()
                    RefreshInvoiceReceiptStatus(invoiceID, activeConnection, transaction)
                Next

                ' The reference is cleared after Commit so the outer Catch does not call Rollback
                ' on an already committed transaction.
                transaction.Commit()
                transaction = Nothing

                ' The form now represents the stored receipt.
                EditID = newReceiptID
                FormMode = "Edit"

                ' Errors while refreshing the list forms, showing the message or printing are only
                ' displayed; the receipt is already committed.
                Try
                    frmPipeReceipet_list.Search_data_to_dataGridView1()
                    If frmPipeInvoice_list.Visible Then frmPipeInvoice_list.Search_data_to_dataGridView1()
                    If frmPipeInvoice_item.Visible Then frmPipeInvoice_item.Search_data_to_dataGridView1()

                    M_cd.msg_ok(If(isUpdate, "แก้ไขใบเสร็จรับเงินสำเร็จ", "บันทึกใบเสร็จรับเงินสำเร็จ"), "สำเร็จ")
                    M_pipe_preview_bill.Fuc_Print_preview_Receipet(newReceiptID)
                Catch postSaveEx As Exception
                    M_cd.msg_confirm(postSaveEx.Message, "แจ้งเตือน")
                End Try
                Me.Close()
            End Using

        Catch ex As Exception
            ' Rollback errors are swallowed so the original exception message is the one shown.
            If transaction IsNot Nothing Then
                Try
                    transaction.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm(If(isUpdate, "แก้ไข", "บันทึก") & "ใบเสร็จรับเงินผิดพลาด: " & ex.Message, "แจ้งเตือน")
            EnsureBlankRow()
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Clears any earlier parameters and binds the header values. A direct receipt (BillingID 0)
    ''' stores NULL for both billing columns. UPDATE leaves created_by and created_at untouched, and
    ''' INSERT returns the new identity.
    ''' </summary>
    Private Function BuildHeaderCommand(command As SqlCommand, isUpdate As Boolean) As String
        command.Parameters.Clear()
        command.Parameters.AddWithValue("@receipt_number", txt_receipt_number.Text.Trim())
        command.Parameters.AddWithValue("@receipt_date", DateTime_receipt_date.Value.Date)
        command.Parameters.AddWithValue("@customer_id", CustomerID)
        command.Parameters.AddWithValue("@billing_id", If(BillingID > 0, DirectCast(BillingID, Object), DBNull.Value))
        command.Parameters.AddWithValue("@billing_number", If(BillingID > 0, DirectCast(txt_billing_number.Text.Trim(), Object), DBNull.Value))
        command.Parameters.AddWithValue("@payment_method", Combo_payment_method.Text.Trim())
        command.Parameters.AddWithValue("@payment_date", DateTime_payment_date.Value.Date)
        command.Parameters.AddWithValue("@payment_reference", txt_payment_reference.Text.Trim())
        command.Parameters.AddWithValue("@received_amount", ToDecimal(txt_received_amount.Text))
        command.Parameters.AddWithValue("@receipt_status", M_pipe_production_process.GetPipeReceiptStatusCode(Combo_receipt_status.Text))
        command.Parameters.AddWithValue("@receipt_remark", txt_receipt_remark.Text.Trim())
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())

        If isUpdate Then
            command.Parameters.AddWithValue("@receipt_id", EditID)
            Return "
                UPDATE tbl_pipe_receipt_header SET
                    receipt_number = @receipt_number,
                    receipt_date = @receipt_date,
                    customer_id = @customer_id,
                    billing_id = @billing_id,
                    billing_number = @billing_number,
                    payment_method = @payment_method,
                    payment_date = @payment_date,
                    payment_reference = @payment_reference,
                    received_amount = @received_amount,
                    receipt_status = @receipt_status,
                    receipt_remark = @receipt_remark,
                    updated_at = GETDATE()
                WHERE receipt_id = @receipt_id
            "
        End If

        Return "
            INSERT INTO tbl_pipe_receipt_header
            (
                receipt_number, receipt_date, customer_id, billing_id, billing_number,
                payment_method, payment_date, payment_reference, received_amount,
                receipt_status, receipt_remark, created_by, created_at
            )
            VALUES
            (
                @receipt_number, @receipt_date, @customer_id, @billing_id, @billing_number,
                @payment_method, @payment_date, @payment_reference, @received_amount,
                @receipt_status, @receipt_remark, @created_by, GETDATE()
            );
            SELECT SCOPE_IDENTITY();
        "
    End Function

    ''' <summary>
    ''' Inserts one item per item row, taking the amounts from the NetTotal cell. paid_amount equals
    ''' the net total only when the status is RECEIVED; otherwise it is 0. For example, a 5,350.00
    ''' IV on a pending receipt stores iv_amount 5,350.00 and paid_amount 0.
    ''' </summary>
    Private Sub SaveReceiptItems(receiptID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        Dim receiptStatusCode As String = M_pipe_production_process.GetPipeReceiptStatusCode(Combo_receipt_status.Text)

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For

            Dim itemTag As ReceiptItemTag = DirectCast(row.Tag, ReceiptItemTag)
            Dim netTotal As Decimal = GetGridDecimal(row, GridColumnIndex.NetTotal)

            Using command As New SqlCommand("
                INSERT INTO tbl_pipe_receipt_item
                (
                    receipt_id, iv_id, iv_number, billing_id, iv_amount, paid_amount, item_remark
                )
                VALUES
                (
                    @receipt_id, @iv_id, @iv_number, @billing_id, @iv_amount, @paid_amount, @item_remark
                )
            ", activeConnection, transaction)
                command.Parameters.AddWithValue("@receipt_id", receiptID)
                command.Parameters.AddWithValue("@iv_id", itemTag.IvID)
                command.Parameters.AddWithValue("@iv_number", itemTag.IvNumber)
                command.Parameters.AddWithValue("@billing_id", If(itemTag.BillingID > 0, DirectCast(itemTag.BillingID, Object), DBNull.Value))
                command.Parameters.AddWithValue("@iv_amount", netTotal)
                command.Parameters.AddWithValue("@paid_amount", If(receiptStatusCode = "RECEIVED", netTotal, 0D))
                command.Parameters.AddWithValue("@item_remark", "")
                command.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Returns the distinct positive billing IDs on the receipt's stored items; NULL billing reads
    ''' as 0 and is skipped.
    ''' </summary>
    Private Function GetReceiptBillingIDs(receiptID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction) As List(Of Integer)
        Dim result As New List(Of Integer)()
        Using command As New SqlCommand("SELECT DISTINCT ISNULL(billing_id, 0) FROM tbl_pipe_receipt_item WHERE receipt_id = @receipt_id", activeConnection, transaction)
            command.Parameters.AddWithValue("@receipt_id", receiptID)
            Using reader As SqlDataReader = command.ExecuteReader()
                While reader.Read()
                    Dim readBillingID As Integer = reader.GetInt32(0)
                    If readBillingID > 0 Then result.Add(readBillingID)
                End While
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Returns the distinct positive IV IDs on the receipt's stored items, read within the caller's
    ''' transaction.
    ''' </summary>
    Private Function GetReceiptInvoiceIDs(receiptID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction) As List(Of Integer)
        Dim result As New List(Of Integer)()
        Using command As New SqlCommand("SELECT DISTINCT ISNULL(iv_id, 0) FROM tbl_pipe_receipt_item WHERE receipt_id = @receipt_id", activeConnection, transaction)
            command.Parameters.AddWithValue("@receipt_id", receiptID)
            Using reader As SqlDataReader = command.ExecuteReader()
                While reader.Read()
                    Dim invoiceID As Integer = reader.GetInt32(0)
                    If invoiceID > 0 Then result.Add(invoiceID)
                End While
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Counts RECEIVED receipts for the IV, including this transaction's uncommitted writes. One or
    ''' more sets the IV to PAID. None turns a PAID IV back to COMPLETED and leaves any other status
    ''' as it is. Cancelled IVs are never updated.
    ''' </summary>
    Private Sub RefreshInvoiceReceiptStatus(targetInvoiceID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        If targetInvoiceID <= 0 Then Return

        ' Stays 0 when the count result is null or cannot be parsed.
        Dim activeReceiptCount As Integer = 0
        Using countCommand As New SqlCommand("
            SELECT COUNT(*)
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.iv_id = @iv_id
              AND ISNULL(rh.receipt_status, N'') = @received_status
        ", activeConnection, transaction)
            countCommand.Parameters.AddWithValue("@iv_id", targetInvoiceID)
            countCommand.Parameters.AddWithValue("@received_status", "RECEIVED")
            Dim countResult As Object = countCommand.ExecuteScalar()
            If countResult IsNot Nothing AndAlso Not IsDBNull(countResult) Then Integer.TryParse(countResult.ToString(), activeReceiptCount)
        End Using

        Using updateCommand As New SqlCommand("
            UPDATE tbl_pipe_iv_header
            SET iv_status =
                    CASE
                        WHEN @received_count > 0 THEN @paid_status
                        WHEN ISNULL(iv_status, N'') = @paid_status THEN @completed_status
                        ELSE iv_status
                    END,
                updated_at = GETDATE()
            WHERE iv_id = @iv_id
              AND ISNULL(iv_status, N'') <> @cancelled_status
        ", activeConnection, transaction)
            updateCommand.Parameters.AddWithValue("@received_count", activeReceiptCount)
            updateCommand.Parameters.AddWithValue("@paid_status", "PAID")
            updateCommand.Parameters.AddWithValue("@completed_status", "COMPLETED")
            updateCommand.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
            updateCommand.Parameters.AddWithValue("@iv_id", targetInvoiceID)
            updateCommand.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Compares the billing's total_amount with the paid_amount summed over non-cancelled receipts'
    ''' items for that billing. That sum is 0 for receipts that are not RECEIVED because of
    ''' SaveReceiptItems. A cancelled billing is never updated.
    ''' </summary>
    Private Sub UpdateBillingPaymentStatus(targetBillingID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        If targetBillingID <= 0 Then Return

        Dim billingTotalAmount As Decimal = 0D
        Dim paidReceiptAmount As Decimal = 0D

        Using totalCommand As New SqlCommand("
            SELECT ISNULL(total_amount, 0)
            FROM tbl_pipe_billing_header
            WHERE billing_id = @billing_id
        ", activeConnection, transaction)
            totalCommand.Parameters.AddWithValue("@billing_id", targetBillingID)
            Dim totalResult As Object = totalCommand.ExecuteScalar()
            If totalResult IsNot Nothing AndAlso Not IsDBNull(totalResult) Then billingTotalAmount = CDec(totalResult)
        End Using

        Using paidCommand As New SqlCommand("
            SELECT ISNULL(SUM(ri.paid_amount), 0)
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.billing_id = @billing_id
              AND ISNULL(rh.receipt_status, N'') <> @cancelled_status
        ", activeConnection, transaction)
            paidCommand.Parameters.AddWithValue("@billing_id", targetBillingID)
            paidCommand.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
            Dim paidResult As Object = paidCommand.ExecuteScalar()
            If paidResult IsNot Nothing AndAlso Not IsDBNull(paidResult) Then paidReceiptAmount = CDec(paidResult)
        End Using

        ' Worked cases: total 10,000 with 10,000 paid gives PAID; with 4,000 paid gives
        ' PARTIAL_PAID; with 0 paid gives BILLED. A total of 0 can never be PAID, and it becomes
        ' PARTIAL_PAID once anything is paid.
        Dim statusCode As String = "BILLED"
        If paidReceiptAmount >= billingTotalAmount AndAlso billingTotalAmount > 0D Then
            statusCode = "PAID"
        ElseIf paidReceiptAmount > 0D Then
            statusCode = "PARTIAL_PAID"
        End If

        Using updateCommand As New SqlCommand("
            UPDATE tbl_pipe_billing_header
            SET billing_status = @billing_status,
                updated_at = GETDATE()
            WHERE billing_id = @billing_id
              AND ISNULL(billing_status, N'') <> @cancelled_billing_status
        ", activeConnection, transaction)
            updateCommand.Parameters.AddWithValue("@billing_status", statusCode)
            updateCommand.Parameters.AddWithValue("@billing_id", targetBillingID)
            updateCommand.Parameters.AddWithValue("@cancelled_billing_status", "CANCELLED")
            updateCommand.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Loads the header with the customer names, switches to edit mode, fills the controls, then
    ''' loads the items and applies the final lock. When no header row is found it only warns,
    ''' leaving the fields as they were.
    ''' </summary>
    Friend Sub LoadReceiptForEdit(receiptID As Integer)
        M_cd.Sql = "
            SELECT
                rh.*,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name
            FROM tbl_pipe_receipt_header rh
            LEFT JOIN tbl_pipe_customer cus ON rh.customer_id = cus.customer_id
            WHERE rh.receipt_id = " & receiptID.ToString()
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบเสร็จรับเงิน", "แจ้งเตือน")
            Return
        End If

        Dim dr As DataRow = dt.Rows(0)
        EditID = receiptID
        FormMode = "Edit"
        ' Null customer or billing columns become 0, and a billing of 0 is shown as the
        ' direct-from-IV label.
        CustomerID = If(IsDBNull(dr("customer_id")), 0, CInt(dr("customer_id")))
        BillingID = If(IsDBNull(dr("billing_id")), 0, CInt(dr("billing_id")))

        txt_receipt_number.Text = dr("receipt_number").ToString()
        If Not IsDBNull(dr("receipt_date")) Then DateTime_receipt_date.Value = CDate(dr("receipt_date"))
        If Not IsDBNull(dr("payment_date")) Then DateTime_payment_date.Value = CDate(dr("payment_date"))
        txt_billing_number.Text = If(BillingID > 0, dr("billing_number").ToString(), "รับตรงจาก IV")
        Combo_payment_method.Text = dr("payment_method").ToString()
        txt_payment_reference.Text = dr("payment_reference").ToString()
        ' The stored code is converted to its display text so it matches an entry in the status
        ' combo.
        Combo_receipt_status.Text = M_pipe_production_process.GetPipeReceiptStatusDisplay(dr("receipt_status").ToString())
        txt_customer_code.Text = dr("customer_code").ToString()
        txt_customer_name.Text = dr("customer_name").ToString() & If(dr("customer_short_name").ToString().Trim() <> "", " (" & dr("customer_short_name").ToString() & ")", "")
        txt_received_amount.Text = FormatNumberValue(dr("received_amount"))
        txt_receipt_remark.Text = dr("receipt_remark").ToString()

        ' Items are loaded before the lock is applied, so the lock sees the filled grid.
        LoadReceiptItems(receiptID)
        ApplyFinalReceiptEditLock()
        btn_confirm.Text = "แก้ไขข้อมูล"
        btn_confirm.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Applies only to a saved receipt that IsPipeReceiptFinal reports as final. It makes the grid
    ''' and received amount read-only, disables item add and delete, and replaces the guidance text.
    ''' </summary>
    Private Sub ApplyFinalReceiptEditLock()
        If FormMode <> "Edit" OrElse EditID <= 0 Then Return
        If Not M_pipe_production_process.IsPipeReceiptFinal(EditID) Then Return

        DataGridView1.ReadOnly = True
        btn_ad_item.Enabled = False
        btn_delete_item.Enabled = False
        txt_received_amount.ReadOnly = True
        txt_ContextMessage.Text =
            "เอกสารนี้รับเงินแล้ว" & vbCrLf &
            "1. ระบบล็อกรายการและยอดเงิน เพื่อป้องกันยอดชำระไม่ตรงกับ IV/ใบวางบิล" & vbCrLf &
            "2. หากต้องการย้อนผล ให้เปลี่ยนสถานะเป็นยกเลิกและบันทึก" & vbCrLf &
            "3. เมื่อยกเลิก ระบบจะคำนวณสถานะ IV และใบวางบิลกลับให้อัตโนมัติ"
    End Sub

    ''' <summary>
    ''' IV columns come from a LEFT JOIN. When the IV row is missing, the amount fields fall back to
    ''' 0, and net_total falls back to the item's stored iv_amount.
    ''' </summary>
    Private Sub LoadReceiptItems(receiptID As Integer)
        M_cd.Sql = "
            SELECT
                ri.*,
                iv.iv_date,
                iv.due_date,
                ISNULL(iv.total_before_discount, 0) AS total_before_discount,
                ISNULL(iv.discount_amount, 0) AS discount_amount,
                ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
                ISNULL(iv.vat_amount, 0) AS vat_amount,
                ISNULL(iv.net_total, ISNULL(ri.iv_amount, 0)) AS net_total
            FROM tbl_pipe_receipt_item ri
            LEFT JOIN tbl_pipe_iv_header iv ON ri.iv_id = iv.iv_id
            WHERE ri.receipt_id = " & receiptID.ToString() & "
            ORDER BY ri.receipt_item_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Replaces all rows, then builds tags and cells the same way AddInvoiceItemRow does, but
        ' from stored item data.
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
            row.Height = 28
            row.Tag = New ReceiptItemTag() With {
                .IvID = If(IsDBNull(dt.Rows(i)("iv_id")), 0, CInt(dt.Rows(i)("iv_id"))),
                .IvNumber = dt.Rows(i)("iv_number").ToString(),
                .BillingID = If(IsDBNull(dt.Rows(i)("billing_id")), 0, CInt(dt.Rows(i)("billing_id")))
            }
            row.Cells(GridColumnIndex.ActionButton).Value = "..."
            row.Cells(GridColumnIndex.IvNumber).Value = dt.Rows(i)("iv_number").ToString()
            row.Cells(GridColumnIndex.IvDate).Value = FormatDateText(dt.Rows(i)("iv_date"))
            row.Cells(GridColumnIndex.DueDate).Value = FormatDateText(dt.Rows(i)("due_date"))
            row.Cells(GridColumnIndex.TotalBeforeDiscount).Value = FormatNumberValue(dt.Rows(i)("total_before_discount"))
            row.Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(dt.Rows(i)("discount_amount"))
            row.Cells(GridColumnIndex.AmountAfterDiscount).Value = FormatNumberValue(dt.Rows(i)("amount_after_discount"))
            row.Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(dt.Rows(i)("vat_amount"))
            row.Cells(GridColumnIndex.NetTotal).Value = FormatNumberValue(dt.Rows(i)("net_total"))
        Next

        Rows_level()
        ' CalculateTotal would overwrite the received amount, so the value loaded from the header
        ' is saved and put back.
        Dim loadedReceivedAmount As String = txt_received_amount.Text
        CalculateTotal()
        txt_received_amount.Text = loadedReceivedAmount
        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' A saved receipt keeps its number. For a new one, the number dialog gets the receipt date,
    ''' and a non-blank chosen number replaces the current one.
    ''' </summary>
    Private Sub txt_receipt_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_receipt_number.ButtonClick
        If FormMode = "Edit" AndAlso EditID > 0 Then
            M_cd.msg_confirm("เลขที่ใบเสร็จรับเงินที่บันทึกแล้วไม่สามารถเปลี่ยนได้", "แจ้งเตือน")
            Return
        End If

        Using frm As New frmPipeReceipet_createNumber()
            frm.DocumentDate = DateTime_receipt_date.Value.Date
            If frm.ShowDialog(Me) = DialogResult.OK AndAlso frm.SelectedReceipetNumber.Trim() <> "" Then
                txt_receipt_number.Text = frm.SelectedReceipetNumber.Trim()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Runs only for a new receipt once the form handle exists, so changes made during construction
    ''' are ignored.
    ''' </summary>
    Private Sub DateTime_receipt_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_receipt_date.ValueChanged
        If IsHandleCreated AndAlso FormMode <> "Edit" AndAlso EditID <= 0 AndAlso txt_receipt_number IsNot Nothing Then
            Dim sequence As Integer
            ' The number is regenerated only when the current number does not parse against the
            ' new date's period code. For example, a manually chosen number for the same period is
            ' kept.
            If Not M_pipe_global.TryParsePipeReceiptNumber(txt_receipt_number.Text, M_pipe_global.GetPipeInvoicePeriodCode(DateTime_receipt_date.Value.Date), sequence) Then
                txt_receipt_number.Text = M_pipe_global.GetNextPipeReceiptNumber(DateTime_receipt_date.Value.Date)
            End If
        End If
    End Sub
End Class
