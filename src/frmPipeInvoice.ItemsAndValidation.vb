' Runs the item grid and pre-save checks of the pipe invoice form. Sale rows fill the header and
' the grid, and each item row carries an InvoiceItemTag with its sale, item, pipe and location
' ids, per-unit weights and remaining invoiceable quantity. RefreshSaleReferenceFromGrid rebuilds
' SaleID and the sale number text from those tags and grid column 2 whenever rows change.
' btn_confirm_Click commits pending edits, drops blank rows, recomputes totals and references,
' then runs ValidateBeforeSave before SaveInvoice, and restores the blank row on any failure.
' Invoice numbers are checked against the document date's period prefix and existing headers
' before saving, and again under update locks inside the insert transaction.
Imports System.Data.SqlClient

Partial Public Class frmPipeInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The first row supplies customer, contact and payment fields, while SaleID and the sale
    ''' number text are derived from all rows; a Nothing or empty table leaves every field
    ''' untouched.
    ''' </summary>
    Private Sub ApplySaleHeader(ByVal dt As DataTable)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub

        Dim r As DataRow = dt.Rows(0)

        ' SaleID is kept only when all rows share one sale: rows from sales 5, 5 and 8 give two
        ' distinct ids, so SaleID becomes 0.
        Dim saleIDs = dt.AsEnumerable() _
                        .Select(Function(itemRow) CInt(itemRow("sale_id"))) _
                        .Distinct() _
                        .ToList()

        SaleID = If(saleIDs.Count = 1, saleIDs(0), 0)
        CustomerID = CInt(r("customer_id"))

        ' Blank sale numbers are dropped and duplicates collapsed, so rows numbered A, A, B
        ' display as "A, B".
        txt_sale_number.Text = String.Join(", ",
        dt.AsEnumerable() _
          .Select(Function(itemRow) itemRow("sale_number").ToString()) _
          .Where(Function(value) value.Trim() <> "") _
          .Distinct() _
          .ToArray())

        txt_customer_name.Text = r("customer_code").ToString() & " " &
                         r("customer_name").ToString() & " (" &
                         r("customer_short_name").ToString() & ")"

        SetCustomerReferenceNumber(r("customer_reference_no").ToString(), True)
        txt_customer_iv_contact.Text = r("customer_contact").ToString()
        txt_customer_iv_phone.Text = r("customer_phone").ToString()
        txt_delivery_address.Text = r("delivery_address").ToString()

        ' Both date pickers keep their current value when the column is DBNull, while null credit
        ' days become "0".
        If Not IsDBNull(r("delivery_date")) Then
            DateTime_delivery_date.Value = CDate(r("delivery_date"))
        End If

        Combo_payment_type.Text = r("payment_type").ToString()
        Combo_payment_status.Text = r("payment_status").ToString()
        txt_credit_days.Text = If(IsDBNull(r("credit_days")), "0", r("credit_days").ToString())

        If Not IsDBNull(r("due_date")) Then
            DateTime_due_date.Value = CDate(r("due_date"))
        End If
    End Sub

    ''' <summary>
    ''' Only item rows count, and ids and numbers keep first-seen order; the CType cast expects
    ''' every item row to carry an InvoiceItemTag.
    ''' </summary>
    Private Sub RefreshSaleReferenceFromGrid()
        Dim saleIDs As New List(Of Integer)
        Dim saleNumbers As New List(Of String)

        For Each r As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(r) Then Continue For

            Dim tag = CType(r.Tag, InvoiceItemTag)
            If tag.SaleID > 0 AndAlso Not saleIDs.Contains(tag.SaleID) Then
                saleIDs.Add(tag.SaleID)
            End If

            Dim saleNumber = GetGridText(r, 2).Trim()
            If saleNumber <> "" AndAlso Not saleNumbers.Contains(saleNumber) Then
                saleNumbers.Add(saleNumber)
            End If
        Next

        ' As in ApplySaleHeader, more than one distinct sale, or none, leaves SaleID at 0.
        SaleID = If(saleIDs.Count = 1, saleIDs(0), 0)
        txt_sale_number.Text = String.Join(", ", saleNumbers.ToArray())
    End Sub

    ''' <summary>
    ''' Adds one grid row for a sale item invoiced at ivQty, scaling discount and weight to that
    ''' quantity before CalculateRowTotal fills the row total.
    ''' </summary>
    Private Sub AddSaleItemRow(ByVal sourceRow As DataRow, ByVal ivQty As Decimal)
        Dim saleQty As Decimal = ToDecimal(sourceRow("sale_qty"))
        Dim unitPrice As Decimal = ToDecimal(sourceRow("unit_price"))
        Dim discountAmount As Decimal = ToDecimal(sourceRow("sale_discount_amount"))

        ' Standard weight is stored per unit: a total of 120 over a sale quantity of 4 gives 30; a
        ' zero sale quantity gives 0 instead of dividing.
        Dim weightStdPerUnit As Decimal =
            If(saleQty > 0,
               ToDecimal(sourceRow("sale_weight_std")) / saleQty,
               0D)

        ' The actual-weight column is taken as a per-unit figure here, and cell 6 shows it
        ' multiplied by ivQty.
        Dim weightActualPerUnit As Decimal = ToDecimal(sourceRow("sale_weight_actual"))

        ' Partial invoicing prorates the discount: 300 on a sale quantity of 10 invoiced at 4
        ' becomes 120; invoicing the full quantity or more keeps the whole discount.
        If saleQty > 0 AndAlso ivQty < saleQty Then
            discountAmount = discountAmount * ivQty / saleQty
        End If

        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)

        row.Height = 28
        ' MaxIVQty records the remaining invoiceable quantity as it stood when the row was loaded.
        row.Tag = New InvoiceItemTag With {
            .SaleID = CInt(sourceRow("sale_id")),
            .SaleItemID = CInt(sourceRow("sale_item_id")),
            .PipeID = CInt(sourceRow("pipe_id")),
            .WarehouseID = NullIfZero(sourceRow("warehouse_id")),
            .LocationID = NullIfZero(sourceRow("location_id")),
            .WeightStdPerUnit = weightStdPerUnit,
            .WeightActualPerUnit = weightActualPerUnit,
            .MaxIVQty = ToDecimal(sourceRow("iv_remaining_qty"))
        }

        ' Column 0 shows an ellipsis; clicking that column opens the item context menu.
        row.Cells(0).Value = "..."
        row.Cells(2).Value = sourceRow("sale_number").ToString()
        row.Cells(2).Style.ForeColor = Color.Blue
        row.Cells(3).Value = sourceRow("pipe_code").ToString()
        row.Cells(4).Value = GetPipeInvoiceGrade(sourceRow)
        row.Cells(5).Value = GetPipeInvoiceDisplayName(sourceRow)
        row.Cells(6).Value = FormatNumberValue(weightActualPerUnit * ivQty)
        row.Cells(7).Value = sourceRow("item_remark").ToString()
        row.Cells(8).Value = sourceRow("location_display").ToString()
        row.Cells(9).Value = ivQty.ToString("#,##0.##")
        row.Cells(10).Value = unitPrice.ToString("#,##0.00")
        row.Cells(11).Value = discountAmount.ToString("#,##0.00")

        ' Runs after all cells are filled, because the row total is read from the quantity, price
        ' and discount cells.
        CalculateRowTotal(row)
    End Sub


    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        ' Moving the current cell first makes the menu's Opening check and the delete button act
        ' on the clicked row, not a previously selected one.
        If e.ColumnIndex = 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ContextMenuStrip1.Show(Windows.Forms.Cursor.Position)
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Defaults are add on and delete off; a downstream lock disables both, and delete is
        ' enabled only when the current row is an item row.
        btn_ad_item.Enabled = True
        btn_delete_item.Enabled = False

        If IsDownstreamEditLocked() Then
            btn_ad_item.Enabled = False
            btn_delete_item.Enabled = False
            Exit Sub
        End If

        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        btn_delete_item.Enabled = IsItemRow(row)
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        If IsDownstreamEditLocked() Then
            M_cd.msg_confirm("IV นี้ถูกนำไปวางบิลหรือออกใบเสร็จแล้ว ไม่สามารถเพิ่มรายการได้",
                             "แจ้งเตือน")
            Exit Sub
        End If

        ' Opens the item search dialog modally, owned by this form.
        frmPipeSale_search_select_item.ShowDialog(Me)
    End Sub

    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        If IsDownstreamEditLocked() Then
            M_cd.msg_confirm("IV นี้ถูกนำไปวางบิลหรือออกใบเสร็จแล้ว ไม่สามารถลบรายการได้",
                             "แจ้งเตือน")
            Exit Sub
        End If

        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        If Not IsItemRow(row) Then Exit Sub

        If M_cd.confirm("ยืนยันลบรายการนี้ออกจากใบแจ้งหนี้ ใช่หรือไม่ ?",
                        "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' After removal, rows are renumbered and totals and sale references recomputed; the header
        ' is cleared once no items remain, and a blank row is always restored last.
        DataGridView1.Rows.Remove(row)
        Rows_level()
        CalculateTotal()
        RefreshSaleReferenceFromGrid()

        If CountItemRows() = 0 Then
            ClearSaleHeader()
        End If

        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' New invoices are never locked; in Edit mode each call queries the database for a
    ''' non-cancelled billing or receipt item.
    ''' </summary>
    Private Function IsDownstreamEditLocked() As Boolean
        Return FormMode = "Edit" AndAlso EditID > 0 AndAlso HasActiveBillingOrReceiptForInvoice(EditID)
    End Function

    Private Sub InvoiceRemark_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' While the remark cell is being edited, EndEdit commits it, which raises CellEndEdit and
        ' saves the remark; if EndEdit fails, closing is cancelled so the text is not lost.
        If DataGridView1.CurrentCell IsNot Nothing AndAlso
       DataGridView1.CurrentCell.ColumnIndex = 7 AndAlso
       DataGridView1.IsCurrentCellInEditMode Then

            If Not DataGridView1.EndEdit() Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.RowIndex < 0 OrElse e.RowIndex >= DataGridView1.Rows.Count Then Exit Sub

        ' The remark is saved as soon as editing ends, with invoice id 0 when the form is not in
        ' Edit mode.
        If e.ColumnIndex = 7 Then
            SavePipeGridItemRemark(
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex),
            If(FormMode = "Edit", EditID, 0),
            True)
            Exit Sub
        End If

        ' Only quantity edits are checked against the row limit, but quantity, price and discount
        ' edits all refresh the row total and then the invoice totals.
        If e.ColumnIndex = 9 OrElse e.ColumnIndex = 10 OrElse e.ColumnIndex = 11 Then
            Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
            If e.ColumnIndex = 9 Then
                ValidateRowQuantityLimit(row, True)
            End If
            CalculateRowTotal(row)
            CalculateTotal()
        End If
    End Sub

    Private Sub Combo_iv_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_iv_status.SelectedIndexChanged
        CalculateTotal()
    End Sub

    Private Sub Combo_payment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_type.SelectedIndexChanged
        ' Credit recomputes the due date from the credit days; any other payment type resets
        ' credit days to 0 and sets the due date to the invoice date.
        If Combo_payment_type.Text = PaymentTypeCredit Then
            CalculateAndSetDueDate()
        Else
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_iv_date.Value
        End If

        ApplyCreateReceiptAvailability()
    End Sub

    Private Sub Check_create_reciepet_CheckedChanged(sender As Object, e As EventArgs) Handles Check_create_reciepet.CheckedChanged
        ' Unchecking is always accepted; checking is undone with a warning unless payment is cash.
        ' Setting Checked to False re-enters this handler, which then exits at its first line.
        If Not Check_create_reciepet.Checked Then Exit Sub

        If IsCashInvoicePayment() Then Exit Sub

        Check_create_reciepet.Checked = False
        M_cd.msg_confirm("การเปิดใบเสร็จรับเงินอัตโนมัติ ใช้ได้เฉพาะ IV เงินสดเท่านั้น",
                         "แจ้งเตือน")
    End Sub

    Private Sub ApplyCreateReceiptAvailability()
        ' Exits when the check box is Nothing; otherwise the caption is reset on each call, and a
        ' non-cash payment forces the box unchecked and disabled.
        If Check_create_reciepet Is Nothing Then Exit Sub

        Check_create_reciepet.Properties.Caption = "ต่อด้วยการออกใบเสร็จรับเงินทันที"

        If IsCashInvoicePayment() Then
            Check_create_reciepet.Enabled = True
        Else
            Check_create_reciepet.Checked = False
            Check_create_reciepet.Enabled = False
        End If
    End Sub

    Private Function IsCashInvoicePayment() As Boolean
        ' Appending an empty string turns a Nothing text into "", so the trim cannot fail; "Cash"
        ' is matched ignoring case.
        Dim paymentType As String = (Combo_payment_type.Text & "").Trim()
        Return paymentType = PaymentTypeCash OrElse
           paymentType = PaymentTypeCash OrElse
           paymentType.Equals("Cash", StringComparison.OrdinalIgnoreCase)
    End Function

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
        ' Normalises the display to the parsed percentage plus a suffix, so an entry of 7 shows as
        ' "7 %".
        txt_vat_percent.Text = GetVatPercent().ToString("0.##") & " %"
        CalculateTotal()
    End Sub

    Private Sub CalculateAndSetDueDate()
        ' The due date is the invoice date plus the credit days, so 30 credit days place it 30
        ' days after the invoice date.
        DateTime_due_date.Value = DateTime_iv_date.Value.AddDays(GetCreditDays())
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        ' Commits a dirty cell so the value typed last is included before totals and validation
        ' run.
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

        DataGridView1.EndEdit()
        ' Blank rows are removed before validation so they are not counted as items; every path
        ' that does not save calls EnsureBlankRow to put one back.
        DeleteBlankRows()

        Rows_level()
        RefreshSaleReferenceFromGrid()
        CalculateTotal()

        If Not ValidateBeforeSave() Then
            EnsureBlankRow()
            Exit Sub
        End If

        ' Edit mode with a positive EditID saves as an update (SaveInvoice True); everything else
        ' saves as new.
        If Me.FormMode = "Edit" AndAlso Me.EditID > 0 Then

            If M_cd.confirm("ยืนยันแก้ไขใบแจ้งหนี้ " & txt_iv_number.Text.Trim() & " ใช่หรือไม่ ?",
                                        "ยืนยัน") = MsgBoxResult.No Then

                EnsureBlankRow()

            Else
                SaveInvoice(True)

            End If

        Else

            If M_cd.confirm("ยืนยันบันทึกใบแจ้งหนี้ " & txt_iv_number.Text.Trim() & " ใช่หรือไม่ ?",
                        "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
            Else
                SaveInvoice(False)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, each showing a warning and often
    ''' focusing the offending control or cell: header fields, invoice number, source issues,
    ''' permissions, downstream lock, status-change confirmation, per-row values, then duplicate
    ''' sale products.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean

        ' The length limit applies to the trimmed reference text.
        If txt_customer_reference_no.Text.Trim().Length > 500 Then
            M_cd.msg_confirm("เลขอ้างอิงลูกค้าต้องไม่เกิน 500 ตัวอักษร", "แจ้งเตือน")
            txt_customer_reference_no.Focus()
            Return False
        End If

        If txt_iv_number.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาระบุเลขที่ใบแจ้งหนี้",
                            "แจ้งเตือน")
            Return False
        End If

        If Not ValidateIVNumberBeforeSave() Then Return False

        If txt_sale_number.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกใบขาย/เบิกที่ต้องการออก IV",
                            "แจ้งเตือน")
            txt_sale_number.Focus()
            Return False
        End If

        If CustomerID <= 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลลูกค้า กรุณาเลือกใบขาย/เบิกใหม่",
                            "แจ้งเตือน")
            Return False
        End If

        If CountItemRows() = 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการสินค้าอย่างน้อย 1 รายการ",
                            "แจ้งเตือน")
            Return False
        End If

        Dim ivStatusCode As String = GetPipeIVStatusCode(Combo_iv_status.Text)

        ' Any row whose tag has a non-empty SourceIssue blocks saving unless the invoice is being
        ' cancelled; the first flagged row's sale number cell is selected.
        If ivStatusCode <> "CANCELLED" Then
            For Each r As DataGridViewRow In DataGridView1.Rows
                Dim tag = TryCast(r.Tag, InvoiceItemTag)
                If tag IsNot Nothing AndAlso tag.SourceIssue <> "" Then
                    M_cd.msg_confirm(tag.SourceIssue & vbCrLf &
                                     "กรุณาลบรายการที่ทำเครื่องหมายไว้ แล้วเลือกรายการจาก IS ล่าสุดมาแทนก่อนบันทึก IV",
                                     "แจ้งเตือน")
                    DataGridView1.CurrentCell = r.Cells(2)
                    Return False
                End If
            Next
        End If

        ' Cancelling needs the cancel permission and any status other than draft or cancelled
        ' needs the post permission; draft needs neither.
        If ivStatusCode = "CANCELLED" Then
            If Not RequirePipePhase2Permission("pipe_phase2_cancel_iv", "ยกเลิก IV") Then
                Return False
            End If
        ElseIf ivStatusCode <> "DRAFT" Then
            If Not RequirePipePhase2Permission("pipe_phase2_post_iv", "ยืนยัน IV") Then
                Return False
            End If
        End If

        If FormMode = "Edit" AndAlso EditID > 0 Then
            If HasActiveBillingOrReceiptForInvoice(EditID) Then
                M_cd.msg_confirm("IV นี้ถูกนำไปวางบิลหรือออกใบเสร็จแล้ว ไม่สามารถแก้ไขใบแจ้งหนี้ได้" & vbCrLf &
                                 "หากจำเป็นต้องแก้ไข กรุณายกเลิกเอกสารปลายทางก่อน",
                                 "แจ้งเตือน")
                Return False
            End If

            If (ivStatusCode = "DRAFT" OrElse ivStatusCode = "CANCELLED") AndAlso
               HasActiveBillingOrReceiptForInvoice(EditID) Then
                M_cd.msg_confirm("IV นี้ถูกนำไปวางบิลหรือออกใบเสร็จแล้ว กรุณายกเลิกเอกสารปลายทางก่อน จึงจะเปลี่ยนสถานะ IV เป็นร่าง/ยกเลิกได้",
                                 "แจ้งเตือน")
                Return False
            End If

            ' The status-change confirmation is only reached once the downstream checks above have
            ' passed.
            If Not ConfirmInvoiceStatusImpact(EditID, ivStatusCode) Then
                Return False
            End If
        End If

        ' Before saving, a non-cash payment forces the auto-receipt box off.
        ApplyCreateReceiptAvailability()

        ' Each item row needs a quantity above 0 within its limit, an actual weight above 0 and a
        ' unit price of at least 0, so a zero price is allowed.
        For Each r As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(r) Then Continue For

            If GetGridDecimal(r, 9) <= 0 Then
                M_cd.msg_confirm("กรุณาระบุจำนวนสินค้าให้มากกว่า 0",
                                "แจ้งเตือน")
                DataGridView1.CurrentCell = r.Cells(9)
                Return False
            End If

            If Not ValidateRowQuantityLimit(r, True) Then Return False

            If GetGridDecimal(r, 6) <= 0 Then
                M_cd.msg_confirm("กรุณาระบุน้ำหนักจริงให้มากกว่า 0",
                                "แจ้งเตือน")
                DataGridView1.CurrentCell = r.Cells(6)
                Return False
            End If

            If GetGridDecimal(r, 10) < 0 Then
                M_cd.msg_confirm("ราคาต่อหน่วยต้องไม่ติดลบ",
                                "แจ้งเตือน")
                DataGridView1.CurrentCell = r.Cells(10)
                Return False
            End If
        Next

        If Not ValidateDuplicateSaleProducts() Then Return False

        Return True
    End Function

    ''' <summary>
    ''' The expected prefix is "IV" plus the period code of the invoice date; a number that does not
    ''' parse for that period fails with a warning naming the prefix.
    ''' </summary>
    Private Function ValidateIVNumberBeforeSave() As Boolean
        Dim runningNumber As Integer
        Dim expectedPrefix As String = "IV" & GetPipeInvoicePeriodCode(DateTime_iv_date.Value.Date)
        Dim ivNumber As String = txt_iv_number.Text.Trim()

        If Not TryParsePipeInvoiceNumber(ivNumber, GetPipeInvoicePeriodCode(DateTime_iv_date.Value.Date), runningNumber) Then
            M_cd.msg_confirm("เลขที่ IV ไม่ตรงกับปีของวันที่เอกสาร" & vbCrLf &
                            "เลขที่ของปีนี้ต้องขึ้นต้นด้วย " & expectedPrefix,
                            "แจ้งเตือน")
            Return False
        End If

        Try
            M_cd.connect()
            ' An empty connection-switch setting selects Cn, otherwise Cn2, and the connection is
            ' opened if it is not already open.
            Dim activeConnection As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If activeConnection.State <> ConnectionState.Open Then
                activeConnection.Open()
            End If

            ' Hyphens are stripped and the running part is compared as an integer, so numbers that
            ' differ only by hyphens or leading zeros count as the same number.
            Using cmd As New SqlCommand("
                SELECT COUNT(*)
                FROM tbl_pipe_iv_header
                WHERE REPLACE(iv_number, N'-', N'') LIKE @doc_prefix + N'%'
              AND TRY_CONVERT(INT, SUBSTRING(REPLACE(iv_number, N'-', N''), LEN(@doc_prefix) + 1, 20)) = @running_number
                  AND iv_id <> @iv_id
            ", activeConnection)
                cmd.Parameters.AddWithValue("@doc_prefix", expectedPrefix)
                cmd.Parameters.AddWithValue("@running_number", runningNumber)
                ' In Edit mode the invoice's own header is excluded so that keeping its current
                ' number passes.
                cmd.Parameters.AddWithValue("@iv_id", If(FormMode = "Edit", EditID, 0))

                If CInt(cmd.ExecuteScalar()) > 0 Then
                    M_cd.msg_confirm("เลขที่ IV " & ivNumber & " ถูกใช้งานแล้ว กรุณาเลือกเลขใหม่",
                                    "แจ้งเตือน")
                    Return False
                End If
            End Using
        Catch ex As Exception
            M_cd.msg_confirm("ตรวจสอบเลขที่ IV ผิดพลาด: " & ex.Message,
                            "แจ้งเตือน")
            Return False
        End Try

        Return True
    End Function

    Private Function ConfirmInvoiceStatusImpact(ByVal ivID As Integer, ByVal newStatusCode As String) As Boolean
        ' No prompt appears when the stored status is empty or unchanged; otherwise any answer
        ' other than No counts as confirmation.
        Dim oldStatusCode = GetOriginalInvoiceStatusCode(ivID)

        If oldStatusCode = "" OrElse oldStatusCode = newStatusCode Then
            Return True
        End If

        Dim msg =
        "มีการเปลี่ยนสถานะ IV จาก " & GetPipeIVStatusDisplay(oldStatusCode) &
        " เป็น " & GetPipeIVStatusDisplay(newStatusCode) & vbCrLf &
        "- สถานะรายการใบขายและสถานะหัวใบขายจะถูกคำนวณใหม่" & vbCrLf &
        "- IV จะไม่ตัดสต็อกซ้ำ เพราะใบขาย/เบิกเป็นจุดตัดสต็อกหลัก" & vbCrLf &
        "ยืนยันบันทึกการเปลี่ยนสถานะนี้หรือไม่ ?"

        Return M_cd.confirm(msg, "ยืนยัน") <> MsgBoxResult.No
    End Function

    Private Function GetOriginalInvoiceStatusCode(ByVal ivID As Integer) As String
        ' A non-positive id, a missing row or a null result gives "", and stored text is converted
        ' to a status code.
        If ivID <= 0 Then Return ""

        M_cd.Sql = "SELECT ISNULL(iv_status, N'') FROM tbl_pipe_iv_header WHERE iv_id = " & ivID.ToString()
        Dim result = M_cd.cmd_excuteScalar()
        If result Is Nothing OrElse IsDBNull(result) Then Return ""

        Return GetPipeIVStatusCode(result.ToString())
    End Function

    ''' <summary>
    ''' Sums billing items and receipt items that reference the invoice under headers not marked
    ''' cancelled; a null header status is treated as active.
    ''' </summary>
    Private Function HasActiveBillingOrReceiptForInvoice(ByVal ivID As Integer) As Boolean
        If ivID <= 0 Then Return False

        M_cd.Sql = "
            SELECT
                ISNULL((
                    SELECT COUNT(*)
                    FROM tbl_pipe_billing_item bi
                    INNER JOIN tbl_pipe_billing_header bh ON bi.billing_id = bh.billing_id
                    WHERE bi.iv_id = " & ivID.ToString() & "
                      AND ISNULL(bh.billing_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                ), 0)
                +
                ISNULL((
                    SELECT COUNT(*)
                    FROM tbl_pipe_receipt_item ri
                    INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
                    WHERE ri.iv_id = " & ivID.ToString() & "
                      AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                ), 0)
        "

        Dim result = M_cd.cmd_excuteScalar()
        Dim docCount As Integer = 0
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then Integer.TryParse(result.ToString(), docCount)
        Return docCount > 0
    End Function

    ''' <summary>
    ''' Runs inside the caller's insert transaction; UPDLOCK with HOLDLOCK keeps the matching range
    ''' locked until that transaction ends, so a concurrent insert of the same number waits. It
    ''' throws rather than returning false, and excludes no id, so it suits inserts only.
    ''' </summary>
    Private Sub EnsureIVNumberAvailableForInsert(ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction)
        Dim periodCode = GetPipeInvoicePeriodCode(DateTime_iv_date.Value.Date)
        Dim runningNumber As Integer

        If Not TryParsePipeInvoiceNumber(txt_iv_number.Text, periodCode, runningNumber) Then
            Throw New InvalidOperationException("เลขที่ IV ไม่ถูกต้อง")
        End If

        Using cmd As New SqlCommand("
            SELECT COUNT(*)
            FROM tbl_pipe_iv_header WITH (UPDLOCK, HOLDLOCK)
            WHERE REPLACE(iv_number, N'-', N'') LIKE @doc_prefix + N'%'
              AND TRY_CONVERT(INT, SUBSTRING(REPLACE(iv_number, N'-', N''), LEN(@doc_prefix) + 1, 20)) = @running_number
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@doc_prefix", "IV" & periodCode)
            cmd.Parameters.AddWithValue("@running_number", runningNumber)

            If CInt(cmd.ExecuteScalar()) > 0 Then
                Throw New InvalidOperationException("เลขที่ IV นี้ถูกใช้งานแล้ว กรุณาเลือกเลขใหม่")
            End If
        End Using
    End Sub
End Class
