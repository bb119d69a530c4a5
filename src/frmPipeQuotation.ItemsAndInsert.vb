' Manages the item grid of the pipe quotation form, keeps its totals up to date and saves a new
' quotation. A grid row counts as an item only when its Tag is a QuotationItemTag with a positive
' PipeID and column 2 holds a code; every other row is the blank entry row. Editing quantity,
' price or discount recomputes that row's total in column 10, and then CalculateTotal sums those
' cells into the header totals. The confirm button commits pending edits, removes blank rows,
' renumbers rows, recomputes, validates and then saves. Any path that stops before saving puts the
' trailing blank row back.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class frmPipeQuotation
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Entries typed in the text box are split on commas and kept in order, without removing
    ''' duplicates among themselves. Order numbers from the rows are added only if not already
    ''' present. For example, text "A1, A2," and rows A2 and B3 give "A1, A2, B3".
    ''' </summary>
    Private Function GetCombinedCustomerOrderNumbers(dt As DataTable) As String
        Dim numbers As New List(Of String)

        If txt_customer_order_number.Text.Trim() <> "" Then
            numbers.AddRange(txt_customer_order_number.Text.Split(","c).Select(Function(value) value.Trim()).Where(Function(value) value <> ""))
        End If

        For Each row As DataRow In dt.Rows
            Dim customerOrderNumber As String = row("customer_order_number").ToString().Trim()
            If customerOrderNumber <> "" AndAlso Not numbers.Contains(customerOrderNumber) Then
                numbers.Add(customerOrderNumber)
            End If
        Next

        Return String.Join(", ", numbers)
    End Function

    ''' <summary>
    ''' Adds one grid row from a customer-order row. The tag and the code in column 2 are set before
    ''' CalculateRowTotal is called, because that method skips any row that IsItemRow does not yet
    ''' treat as an item.
    ''' </summary>
    Private Sub AddCustomerOrderQuotationRow(orderRow As DataRow)
        Dim quantity As Decimal = ToDecimal(orderRow("quantity_ordered"))
        Dim unitPrice As Decimal = ToDecimal(orderRow("order_unit_price"))

        ' A missing or non-positive order price reads as 0 through ToDecimal, so the row falls
        ' back to the product's sale price.
        If unitPrice <= 0 Then
            unitPrice = ToDecimal(orderRow("price_sale"))
        End If

        Dim index As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(index)
        ' A null warehouse or location is stored as 0 rather than raising an error in CInt.
        row.Tag = New QuotationItemTag With {
            .PipeID = CInt(orderRow("pipe_id")),
            .WarehouseID = If(IsDBNull(orderRow("warehouse_id")), 0, CInt(orderRow("warehouse_id"))),
            .LocationID = If(IsDBNull(orderRow("location_id")), 0, CInt(orderRow("location_id"))),
            .WeightActualPerUnit = ToDecimal(orderRow("pipe_weight_actual_kg"))
        }

        row.Cells(0).Value = "..."
        row.Cells(2).Value = orderRow("pipe_code").ToString()
        row.Cells(3).Value = GetPipeQuotationGrade(orderRow)
        row.Cells(4).Value = GetPipeQuotationDisplayName(orderRow)
        row.Cells(5).Value = Combo_quotation_status.Text
        row.Cells(6).Value = orderRow("item_remark").ToString()
        ' The values are written as formatted text; CalculateRowTotal parses them back through
        ' ToDecimal, which strips the thousands separators.
        row.Cells(7).Value = quantity.ToString("#,##0")
        row.Cells(8).Value = unitPrice.ToString("#,##0.00")
        row.Cells(9).Value = FormatNumberValue(orderRow("order_discount_amount"))
        CalculateRowTotal(row)
    End Sub

    ''' <summary>
    ''' Val reads the leading number of the text, so "12abc" is compared as 12. Rows without a
    ''' QuotationItemTag, such as the blank row, never match.
    ''' </summary>
    Private Function ProductAlreadyExists(pipeID As String) As Boolean
        Dim selectedPipeID As Integer = CInt(Val(pipeID))
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim tag As QuotationItemTag = TryCast(row.Tag, QuotationItemTag)
            If tag IsNot Nothing AndAlso tag.PipeID = selectedPipeID Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        ' The blank row and rows without an item tag cannot be deleted.
        If DataGridView1.CurrentRow Is Nothing OrElse Not IsItemRow(DataGridView1.CurrentRow) Then Return
        Dim productName As String = GetGridText(DataGridView1.CurrentRow, 2)
        If M_cd.confirm("ยืนยันลบรายการสินค้า " & productName & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        ' After the removal, the remaining item rows are renumbered, the header totals are
        ' recomputed without the deleted row, and a blank entry row is restored if none is left.
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        Rows_level()
        CalculateTotal()
        EnsureBlankRow()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The delete item is enabled only when the current row is an item.
        Dim canDelete As Boolean = DataGridView1.CurrentRow IsNot Nothing AndAlso IsItemRow(DataGridView1.CurrentRow)
        btn_delete_item.Enabled = canDelete
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        ' Column 0 shows "..." and acts as a menu button. The current cell is moved to the clicked
        ' row first, so that the Opening handler and the delete handler act on that row.
        If e.ColumnIndex = 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.RowIndex < 0 Then Return
        ' Columns 7, 8 and 9 hold quantity, unit price and discount, which are the inputs of
        ' CalculateRowTotal.
        If e.ColumnIndex = 7 OrElse e.ColumnIndex = 8 OrElse e.ColumnIndex = 9 Then
            CalculateRowTotal(DataGridView1.Rows(e.RowIndex))
            CalculateTotal()
        End If
    End Sub

    Private Sub Combo_quotation_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_quotation_status.SelectedIndexChanged
        ' Status changes are copied to the rows only while the combo has focus. Changes made from
        ' code while it is unfocused leave each row's status in column 5 untouched.
        If Not Combo_quotation_status.Focused Then Return
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then row.Cells(5).Value = Combo_quotation_status.Text
        Next
    End Sub

    Private Sub Combo_payment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_type.SelectedIndexChanged
        ' For credit payments the due date is the quotation date plus the credit days. Any other
        ' type resets the credit days to 0 and sets the due date equal to the quotation date.
        If Combo_payment_type.Text = PaymentTypeCredit Then
            CalculateAndSetDueDate()
        Else
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_quotation_date.Value
        End If
    End Sub

    Private Sub txt_credit_days_Leave(sender As Object, e As EventArgs) Handles txt_credit_days.Leave
        CalculateAndSetDueDate()
    End Sub

    Private Sub txt_discountAmount_Leave(sender As Object, e As EventArgs) Handles txt_discountAmount.Leave
        CalculateTotal()
    End Sub

    Private Sub chk_vatType_include_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()
    End Sub

    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        ' Normalises what was typed, so "7.50" is shown as "7.5 %". GetVatPercent strips the "%"
        ' again on the next read.
        txt_vat_percent.Text = GetVatPercent().ToString("0.##") & " %"
        CalculateTotal()
    End Sub

    Private Sub CalculateAndSetDueDate()
        DateTime_due_date.Value = DateTime_quotation_date.Value.AddDays(GetCreditDays())
    End Sub

    ''' <summary>
    ''' Works in the opposite direction from the payment-type handler: it picks Credit or Cash from
    ''' the credit days entered, then aligns the due date with that choice.
    ''' </summary>
    Private Sub ApplyPaymentTypeDefaultFromCreditDays()
        If GetCreditDays() > 0 Then
            Combo_payment_type.Text = PaymentTypeCredit
            CalculateAndSetDueDate()
        Else
            Combo_payment_type.Text = PaymentTypeCash
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_quotation_date.Value
        End If
    End Sub

    ''' <summary>
    ''' Text that is empty or not a number gives 0, and negative values are clamped to 0.
    ''' </summary>
    Private Function GetCreditDays() As Integer
        Dim creditDays As Integer = 0
        Integer.TryParse(txt_credit_days.Text.Trim(), creditDays)
        If creditDays < 0 Then creditDays = 0
        Return creditDays
    End Function

    ''' <summary>
    ''' Removes the "%" suffix added when the field is left, then parses the number. Unparseable
    ''' text gives 0 and negatives become 0.
    ''' </summary>
    Private Function GetVatPercent() As Decimal
        Dim vatPercent As Decimal = 0
        Decimal.TryParse(txt_vat_percent.Text.Replace("%", "").Trim(), vatPercent)
        If vatPercent < 0 Then vatPercent = 0
        Return vatPercent
    End Function

    ''' <summary>
    ''' Nothing, DBNull and unparseable text all give 0. Commas are removed first, so "1,234.50"
    ''' becomes 1234.50.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Dim result As Decimal = 0
        Decimal.TryParse(value.ToString().Replace(",", ""), result)
        Return result
    End Function

    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimal(value).ToString("#,##0.00")
    End Function

    Private Function GetGridText(row As DataGridViewRow, cellIndex As Integer) As String
        If row.Cells(cellIndex).Value Is Nothing OrElse IsDBNull(row.Cells(cellIndex).Value) Then Return ""
        Return row.Cells(cellIndex).Value.ToString().Trim()
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, cellIndex As Integer) As Decimal
        Return ToDecimal(GetGridText(row, cellIndex))
    End Function

    ''' <summary>
    ''' The new-row placeholder and any row lacking a positive pipe id or a code in column 2 are
    ''' excluded. This test decides what is numbered, totalled, validated and deleted as blank.
    ''' </summary>
    Private Function IsItemRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        Dim tag As QuotationItemTag = TryCast(row.Tag, QuotationItemTag)
        Return tag IsNot Nothing AndAlso tag.PipeID > 0 AndAlso GetGridText(row, 2) <> ""
    End Function

    Private Sub AddBlankRow()
        Dim index As Integer = DataGridView1.Rows.Add()
        DataGridView1.Rows(index).Height = 28
        DataGridView1.Rows(index).Cells(0).Value = "..."
    End Sub

    ''' <summary>
    ''' A blank row is added only when the grid is empty or every row is an item. If any non-item
    ''' row already exists, the method leaves the grid as it is.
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

    Private Sub DeleteBlankRows()
        ' EndEdit first commits the cell being edited, so a row that was just filled in is judged
        ' on its committed values. The loop runs backwards so that RemoveAt does not shift rows
        ' not yet visited.
        DataGridView1.EndEdit()
        For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
            If Not IsItemRow(DataGridView1.Rows(i)) Then DataGridView1.Rows.RemoveAt(i)
        Next
    End Sub

    ''' <summary>
    ''' Item rows are numbered from 1 in grid order; blank rows get an empty number. Height, the
    ''' "..." marker and the editable-cell colours are reapplied to every row.
    ''' </summary>
    Friend Sub Rows_level()
        Dim itemIndex As Integer = 1
        For Each row As DataGridViewRow In DataGridView1.Rows
            row.Height = 28
            row.Cells(0).Value = "..."
            ApplyEditableCellBackColor(row)
            If IsItemRow(row) Then
                row.Cells(1).Value = itemIndex
                itemIndex += 1
            Else
                row.Cells(1).Value = ""
            End If
        Next
    End Sub

    Private Sub ApplyEditableCellBackColor(row As DataGridViewRow)
        If row Is Nothing Then Return
        ' These are the columns the user may edit: grade, name, quantity, price and discount. The
        ' bounds check skips any index beyond the current column count.
        Dim editableCells As Integer() = {3, 4, 7, 8, 9}
        For Each cellIndex In editableCells
            If cellIndex >= 0 AndAlso cellIndex < DataGridView1.Columns.Count Then
                row.Cells(cellIndex).Style.BackColor = Color.PaleGreen
            End If
        Next
    End Sub

    ''' <summary>
    ''' Quantity is rounded to a whole number away from zero, and a total that would be negative
    ''' becomes 0. For example, quantity 2.5, price 100 and discount 50 give quantity 3 and total 3
    ''' × 100 − 50 = 250. All four cells are rewritten in display format.
    ''' </summary>
    Private Sub CalculateRowTotal(row As DataGridViewRow)
        If Not IsItemRow(row) Then Return
        Dim qty As Decimal = GetGridDecimal(row, 7)
        qty = Decimal.Round(qty, 0, MidpointRounding.AwayFromZero)
        Dim price As Decimal = GetGridDecimal(row, 8)
        Dim discount As Decimal = GetGridDecimal(row, 9)
        Dim total As Decimal = (qty * price) - discount
        If total < 0 Then total = 0
        row.Cells(7).Value = qty.ToString("#,##0")
        row.Cells(8).Value = price.ToString("#,##0.00")
        row.Cells(9).Value = discount.ToString("#,##0.00")
        row.Cells(10).Value = total.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Sums the column 10 totals, so each item row's total must already be computed. A negative
    ''' header discount is clamped to 0, and the amount after discount is floored at 0.
    ''' </summary>
    Friend Sub CalculateTotal()
        Dim subTotal As Decimal = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then subTotal += GetGridDecimal(row, 10)
        Next
        Dim discountAmount As Decimal = ToDecimal(txt_discountAmount.Text)
        If discountAmount < 0 Then discountAmount = 0
        Dim amountAfterDiscount As Decimal = subTotal - discountAmount
        If amountAfterDiscount < 0 Then amountAfterDiscount = 0

        Dim vatPercent As Decimal = GetVatPercent()
        Dim vatAmount As Decimal = 0
        Dim netTotal As Decimal = amountAfterDiscount
        ' When VAT is included, the VAT is extracted from the amount and the grand total stays the
        ' same: 107 at 7% gives 107 × 7 / 107 = 7 VAT and 107 net. When it is excluded, VAT is
        ' added on top: 100 at 7% gives 7 VAT and 107 net.
        If chk_vatType_include.Checked Then
            vatAmount = (amountAfterDiscount * vatPercent) / (100 + vatPercent)
        Else
            vatAmount = (amountAfterDiscount * vatPercent) / 100
            netTotal = amountAfterDiscount + vatAmount
        End If

        txt_total_price.Text = subTotal.ToString("#,##0.00")
        txt_discountAmount.Text = discountAmount.ToString("#,##0.00")
        txt_total_priceNext.Text = amountAfterDiscount.ToString("#,##0.00")
        txt_vatAmount.Text = vatAmount.ToString("#,##0.00")
        txt_total_price_Grand.Text = netTotal.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure. Each failure shows its
    ''' message and, where possible, switches to the tab or cell that needs attention.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean
        If txt_quotation_number.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณารันเลขที่ใบเสนอราคา", "แจ้งเตือน")
            Return False
        End If

        If CustomerID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกลูกค้า", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txt_customer_code.Focus()
            Return False
        End If

        If Combo_quotation_status.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกสถานะใบเสนอราคา", "แจ้งเตือน")
            Combo_quotation_status.Focus()
            Return False
        End If

        If Combo_payment_type.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกประเภทการชำระเงิน", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            Combo_payment_type.Focus()
            Return False
        End If

        ' A credit payment needs at least one credit day, because GetCreditDays turns invalid
        ' input into 0.
        If Combo_payment_type.Text = PaymentTypeCredit AndAlso GetCreditDays() <= 0 Then
            M_cd.msg_confirm("กรุณาระบุจำนวนวันเครดิตมากกว่า 0", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            txt_credit_days.Focus()
            Return False
        End If

        If CountItems() = 0 Then
            M_cd.msg_confirm("กรุณาเพิ่มรายการสินค้าในใบเสนอราคา", "แจ้งเตือน")
            Return False
        End If

        ' Stops at the first item row whose quantity or unit price is not positive and selects
        ' that cell.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then
                If GetGridDecimal(row, 7) <= 0 Then
                    M_cd.msg_confirm("กรุณาระบุจำนวนสินค้าให้มากกว่า 0", "แจ้งเตือน")
                    DataGridView1.CurrentCell = row.Cells(7)
                    Return False
                End If
                If GetGridDecimal(row, 8) <= 0 Then
                    M_cd.msg_confirm("ราคาต่อหน่วยต้องมากกว่า 0", "แจ้งเตือน")
                    DataGridView1.CurrentCell = row.Cells(8)
                    Return False
                End If
            End If
        Next

        ' The item count is capped at 15, as the message ties this limit to a one-page printout.
        If CountItems() > 15 Then
            M_cd.msg_confirm("รายการสินค้าในใบเสนอราคาไม่ควรเกิน 15 เนื่องจากพื้นที่พิมพ์ได้ 1 หน้ากระดาษ", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    Private Function CountItems() As Integer
        Dim count As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then count += 1
        Next
        Return count
    End Function

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' Pushes the value still being typed into the grid, so the blank-row cleanup, the totals
        ' and the validation all see it.
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
        DataGridView1.EndEdit()
        ' Blank rows are removed before totals and validation, so only real items are counted.
        ' Every early return below therefore calls EnsureBlankRow to restore the entry row.
        DeleteBlankRows()
        Rows_level()
        CalculateTotal()

        If Not ValidateBeforeSave() Then
            EnsureBlankRow()
            Return
        End If

        ' Only an Edit mode with a positive EditID goes to the update path; any other case inserts
        ' a new quotation.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            If M_cd.confirm("ยืนยันแก้ไขใบเสนอราคา " & txt_quotation_number.Text.Trim() & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
                Return
            End If
            UpdateQuotation()
        Else
            If M_cd.confirm("ยืนยันบันทึกใบเสนอราคา " & txt_quotation_number.Text.Trim() & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
                Return
            End If
            InsertQuotation()
        End If
    End Sub

    ''' <summary>
    ''' Clears and refills the parameters so the same command can be reused, and returns the SQL
    ''' text for the caller to assign to CommandText. The totals come from the header text boxes, so
    ''' CalculateTotal must run first.
    ''' </summary>
    Private Function BuildHeaderCommand(command As SqlCommand, isUpdate As Boolean) As String
        command.Parameters.Clear()
        command.Parameters.AddWithValue("@quotation_number", txt_quotation_number.Text.Trim())
        command.Parameters.AddWithValue("@quotation_date", DateTime_quotation_date.Value.Date)
        command.Parameters.AddWithValue("@customer_id", CustomerID)
        ' With no linked customer order, the column is written as database null instead of 0.
        command.Parameters.AddWithValue("@customer_order_id", If(CustomerOrderID > 0, CObj(CustomerOrderID), DBNull.Value))
        command.Parameters.AddWithValue("@customer_order_number", txt_customer_order_number.Text.Trim())
        command.Parameters.AddWithValue("@customer_reference_no", txt_customer_reference_no.Text.Trim())
        command.Parameters.AddWithValue("@payment_type", Combo_payment_type.Text.Trim())
        command.Parameters.AddWithValue("@payment_status", Combo_payment_status.Text.Trim())
        command.Parameters.AddWithValue("@credit_days", GetCreditDays())
        command.Parameters.AddWithValue("@due_date", DateTime_due_date.Value.Date)
        command.Parameters.AddWithValue("@delivery_address", txt_delivery_address.Text.Trim())
        command.Parameters.AddWithValue("@delivery_date", DateTime_delivery_date.Value.Date)
        command.Parameters.AddWithValue("@quotation_status", Combo_quotation_status.Text.Trim())
        command.Parameters.AddWithValue("@total_before_discount", ToDecimal(txt_total_price.Text))
        command.Parameters.AddWithValue("@discount_amount", ToDecimal(txt_discountAmount.Text))
        command.Parameters.AddWithValue("@amount_after_discount", ToDecimal(txt_total_priceNext.Text))
        command.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        command.Parameters.AddWithValue("@vat_percent", GetVatPercent())
        command.Parameters.AddWithValue("@vat_amount", ToDecimal(txt_vatAmount.Text))
        command.Parameters.AddWithValue("@net_total", ToDecimal(txt_total_price_Grand.Text))
        command.Parameters.AddWithValue("@quotation_remark", txt_quotation_remark.Text.Trim())
        command.Parameters.AddWithValue("@created_by", GetPipeCurrentAccountFullName())

        ' Only the update path adds @quotation_id, which identifies the row to change.
        If isUpdate Then
            command.Parameters.AddWithValue("@quotation_id", EditID)
            Return "
                UPDATE tbl_pipe_quotation_header SET
                    quotation_number = @quotation_number,
                    quotation_date = @quotation_date,
                    customer_id = @customer_id,
                    customer_order_id = @customer_order_id,
                    customer_order_number = @customer_order_number,
                    customer_reference_no = @customer_reference_no,
                    payment_type = @payment_type,
                    payment_status = @payment_status,
                    credit_days = @credit_days,
                    due_date = @due_date,
                    delivery_address = @delivery_address,
                    delivery_date = @delivery_date,
                    quotation_status = @quotation_status,
                    total_before_discount = @total_before_discount,
                    discount_amount = @discount_amount,
                    amount_after_discount = @amount_after_discount,
                    vat_type = @vat_type,
                    vat_percent = @vat_percent,
                    vat_amount = @vat_amount,
                    net_total = @net_total,
                    quotation_remark = @quotation_remark,
                    created_by = created_by,
                    updated_at = GETDATE()
                WHERE quotation_id = @quotation_id
            "
        Else
            ' The trailing SELECT SCOPE_IDENTITY() returns the identity generated by this insert
            ' in the current scope, so ExecuteScalar yields the new quotation id.
            Return "
            INSERT INTO tbl_pipe_quotation_header
            (
                quotation_number, quotation_date, customer_id, customer_order_id, customer_order_number,
                customer_reference_no, payment_type, payment_status, credit_days, due_date, delivery_address, delivery_date,
                quotation_status, total_before_discount, discount_amount, amount_after_discount,
                vat_type, vat_percent, vat_amount, net_total, quotation_remark, created_by, created_at
            )
            VALUES
            (
                @quotation_number, @quotation_date, @customer_id, @customer_order_id, @customer_order_number,
                @customer_reference_no, @payment_type, @payment_status, @credit_days, @due_date, @delivery_address, @delivery_date,
                @quotation_status, @total_before_discount, @discount_amount, @amount_after_discount,
                @vat_type, @vat_percent, @vat_amount, @net_total, @quotation_remark, @created_by, GETDATE()
            );
            SELECT SCOPE_IDENTITY();
        "
        End If
    End Function

    ''' <summary>
    ''' Writes the header and its items in a single transaction, so a failure in the items rolls
    ''' back the header as well.
    ''' </summary>
    Private Sub InsertQuotation()
        Dim cn As SqlConnection = Nothing
        Dim tran As SqlTransaction = Nothing
        Try
            M_cd.connect()
            cn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If cn.State <> ConnectionState.Open Then cn.Open()
            ' The header command and SaveQuotationItems both receive this connection and
            ' transaction, so they commit or roll back together.
            tran = cn.BeginTransaction()

            Using cm As New SqlCommand("", cn, tran)
                cm.CommandText = BuildHeaderCommand(cm, False)
                ' ExecuteScalar returns the SCOPE_IDENTITY value as a numeric object, and CInt
                ' converts it to the integer id used for the items and the preview.
                Dim newQuotationID As Integer = CInt(cm.ExecuteScalar())
                SaveQuotationItems(newQuotationID, cn, tran)
                tran.Commit()
                ' Clearing the transaction after Commit keeps the catch block from trying to roll
                ' back work that is already committed if a later step throws.
                tran = Nothing

                ' The list form is refreshed only while it is visible, so it shows the new
                ' quotation.
                If frmPipeQuotation_list.Visible = True Then
                    frmPipeQuotation_list.Search_data_to_dataGridView1()
                End If

                M_cd.msg_ok("บันทึกใบเสนอราคา สำเร็จ", "สำเร็จ")
                ' A print-preview failure is reported on its own, because the quotation is already
                ' saved and this must not surface as a save error.
                Try
                    M_pipe_preview_bill.Fuc_Print_preview_Quotation(newQuotationID)
                Catch ex As Exception
                    M_cd.msg_confirm("Quotation print preview error: " & ex.Message, "แจ้งเตือน")
                End Try
                Me.Close()
            End Using
        Catch ex As Exception
            ' Rollback errors are swallowed so that the original save error is the one shown to
            ' the user.
            If tran IsNot Nothing Then
                Try
                    tran.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("บันทึกใบเสนอราคาผิดพลาด: " & ex.Message, "แจ้งเตือน")
            ' DeleteBlankRows removed the entry row before saving, so it is restored for the user
            ' to keep editing after the failure.
            EnsureBlankRow()
        Finally
            If tran IsNot Nothing Then tran.Dispose()
        End Try
    End Sub
End Class
