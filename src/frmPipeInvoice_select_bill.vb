''' <summary>
''' A dialog for picking completed invoices (IV) to attach to the billing or receipt document of the
''' form that owns it. The owner's type sets the mode. In billing mode, invoices already on another
''' active billing are blocked; in receipt mode, billed invoices are allowed. Load sets filters and
''' grid layout, then runs Search_data_to_dataGridView1. That search rebuilds every row and tags
''' each one with an InvoiceSelectInfo holding its selectability and the reason it is blocked.
''' Clicks toggle the tick column only on selectable rows. Confirm checks the ticked rows, then
''' hands the distinct invoice IDs to the owner's LoadInvoiceID. CustomerID is the one piece of
''' state shared across searches; get_data_customer sets it and reset clears it.
''' </summary>
Public Class frmPipeInvoice_select_bill
    ''' <summary>
    ''' Customer filter for the search. Zero means all customers; a positive value adds an exact
    ''' customer_id condition.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Held in each grid row's Tag by Search_data_to_dataGridView1. ToggleSelection and the confirm
    ''' button read it back instead of re-querying, so the selectability rules are fixed at search
    ''' time.
    ''' </summary>
    Private Class InvoiceSelectInfo
        Public Property InvoiceID As Integer
        Public Property CustomerID As Integer
        Public Property BillingID As Integer
        Public Property BillingNumber As String = ""
        Public Property CanSelect As Boolean
        Public Property BlockedReason As String = ""
    End Class

    ''' <summary>
    ''' Cell positions used for every read and write of grid cells, so these values must follow the
    ''' column order defined for DataGridView1. ApplyColumnVisibility uses literal indexes of its
    ''' own, which must be kept in step with these.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const IVDate As Integer = 1
        Public Const IVNumber As Integer = 2
        Public Const PaymentType As Integer = 3
        Public Const IVDueDate As Integer = 4
        Public Const DaysRemaining As Integer = 5
        Public Const SaleNumber As Integer = 6
        Public Const BillingNumber As Integer = 7
        Public Const CustomerName As Integer = 8
        Public Const TotalQty As Integer = 9
        Public Const TotalAmount As Integer = 10
        Public Const DiscountAmount As Integer = 11
        Public Const AmountAfterDiscount As Integer = 12
        Public Const VatAmount As Integer = 13
        Public Const NetTotal As Integer = 14
        Public Const IVStatus As Integer = 15
        Public Const SelectCheck As Integer = 16
    End Class


    Private Sub frmPipeInvoice_select_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Resources.Home_icon
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddMonths(-1))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        SetupComboBox(Combo_iv_status, M_pipe_production_process.GetPipeIVStatusDisplayItems(True))
        ' Setting Text here does not trigger a search, because the SelectedIndexChanged handler
        ' ignores changes made while the combo is not focused.
        Combo_iv_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        ' Only the owner's type changes behaviour: the hint text here, and in the search the
        ' receipt-mode rule and which EditID is excluded.
        If TypeOf Me.Owner Is frmPipeReceipet Then
            lbl_alert.Text = "เลือก IV ที่ยังไม่ออกใบเสร็จได้ทั้งเงินสดและเครดิต จะเลือกแบบผ่านใบวางบิลหรือรับตรงจาก IV ก็ได้"
        Else
            lbl_alert.Text = "เลือก IV ที่ยังไม่ถูกวางบิลและยังไม่ออกใบเสร็จได้ทั้งเงินสดและเครดิต"
        End If

        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .ReadOnly = False
            .Columns(0).Width = 40
            .Columns(1).Width = 80
            .Columns(2).Width = 80
        End With

        ' Runs before the first search so the extra columns start hidden unless the checkbox is
        ' already ticked.
        ApplyColumnVisibility()
        Search_data_to_dataGridView1()
    End Sub

    Private Sub SetupComboBox(ByVal combo As ComboBox, ByVal items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged
        ApplyColumnVisibility()
    End Sub

    Private Sub ApplyColumnVisibility()
        ' Column 13 is the highest index touched below, so a grid with 13 or fewer columns would
        ' raise an index error; the method does nothing in that case.
        If DataGridView1 Is Nothing OrElse DataGridView1.Columns.Count <= 13 Then
            Return
        End If

        Dim showExtraColumns As Boolean = (CheckEdit_Ex_colum IsNot Nothing AndAlso CheckEdit_Ex_colum.Checked)
        ' These literals are PaymentType, TotalAmount, DiscountAmount, AmountAfterDiscount and
        ' VatAmount in GridColumnIndex. The checkbox shows or hides them together.
        Dim extraColumnIndexes() As Integer = {3, 10, 11, 12, 13}

        For Each columnIndex As Integer In extraColumnIndexes
            DataGridView1.Columns(columnIndex).Visible = showExtraColumns
        Next
    End Sub


    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeInvoice_select_bill"
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub
    Private Sub Combo_iv_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_iv_status.SelectedIndexChanged

        ' Load and btn_reset set Text in code while the combo is unfocused; skipping those changes
        ' avoids an extra query, and reset runs its own search anyway.
        If Not Combo_iv_status.Focused Then
            ' ต้องมั่นใจว่าเกิดจาก user เท่านั้น
            Return
        End If

        Search_data_to_dataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter. Marking the key as handled keeps the textbox from processing it, then
        ' the search runs with the current text.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Clears the customer, text and status filters; the two date pickers keep their values.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_iv_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Friend so code outside the class can set the customer filter. It looks the ID up to get the
    ''' display name, then refreshes the grid.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)
        ' Single quotes are doubled so the ID stays inside the SQL string literal.
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        ' An unknown ID leaves CustomerID, the name box and the grid as they were.
        If dt.Rows.Count = 0 Then Exit Sub

        CustomerID = dt.Rows(0)("customer_id")
        txt_cus_name.Text = dt.Rows(0)("customer_name").ToString

        '**** Call function
        Search_data_to_dataGridView1()
    End Sub

    Friend Sub Search_data_to_dataGridView1()

        ' With no columns defined, the cell writes below would have nothing to write to.
        If DataGridView1.Columns.Count = 0 Then Exit Sub
        Dim billingForm As frmPipeBilling = TryCast(Me.Owner, frmPipeBilling)
        ' A positive EditID means the owner is editing an existing document. That ID is excluded
        ' from the billed count, so invoices already on the billing being edited still count as
        ' unbilled. For example, an invoice only on billing 12, with billing 12 being edited, gets
        ' billing_count 0 and stays selectable.
        Dim billingID As Integer = If(billingForm IsNot Nothing AndAlso billingForm.EditID > 0, billingForm.EditID, 0)
        Dim receiptForm As frmPipeReceipet = TryCast(Me.Owner, frmPipeReceipet)
        Dim receiptID As Integer = If(receiptForm IsNot Nothing AndAlso receiptForm.EditID > 0, receiptForm.EditID, 0)
        ' Receipt mode depends only on the owner's type, whether or not its EditID is set.
        Dim isReceiptMode As Boolean = (receiptForm IsNot Nothing)

        Dim WhereClause As String = "WHERE iv.iv_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        If CustomerID > 0 Then
            WhereClause &= " AND iv.customer_id = " & CustomerID.ToString
        End If

        ' The same text Load sets as the default skips the status filter. Any other choice is
        ' converted from display text to a stored status code before comparing.
        If Combo_iv_status.Text.Trim <> "" AndAlso Combo_iv_status.Text.Trim <> "ทั้งหมด" Then
            WhereClause &= " AND ISNULL(iv.iv_status, N'') = N'" & M_pipe_production_process.GetPipeIVStatusCode(Combo_iv_status.Text).Replace("'", "''") & "'"
        End If

        ' Quotes are doubled once here because the same value goes into six LIKE patterns. Each
        ' pattern matches the text anywhere inside the field.
        Dim SearchText As String = txt_search.Text.Trim.Replace("'", "''")

        If SearchText <> "" Then
            WhereClause &= "
                AND (
                    iv.iv_number LIKE N'%" & SearchText & "%'
                    OR ISNULL(iv.sale_number, N'') LIKE N'%" & SearchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & SearchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & SearchText & "%'
                    OR ISNULL(iv.iv_remark, N'') LIKE N'%" & SearchText & "%'
                    OR ISNULL(active_bill.billing_number, N'') LIKE N'%" & SearchText & "%'
                )"
        End If

        ' Items are joined and summed with GROUP BY, so each invoice gives one row with its total
        ' quantity and amount. billed counts non-cancelled billings other than billingID.
        ' active_bill takes the highest-numbered non-cancelled billing, without excluding the one
        ' being edited. receipted counts non-cancelled receipts other than receiptID.
        ' days_remaining is the due date minus today in whole days: due three days from now gives
        ' 3, and due yesterday gives -1. Rows are sorted by payment type, then newest invoice
        ' first.
        M_cd.Sql = "
            SELECT
                iv.iv_id,
                iv.iv_number,
                iv.customer_id,
                iv.iv_date,
                iv.payment_type,
                iv.due_date,
				CASE
                        WHEN iv.due_date IS NULL THEN NULL
                        ELSE DATEDIFF(DAY, CAST(GETDATE() AS DATE), CAST(iv.due_date AS DATE))
                    END AS days_remaining,
                FORMAT(iv.iv_date, 'dd MMM yy', 'TH') AS iv_date_th,
                FORMAT(iv.due_date, 'dd MMM yy', 'TH') AS iv_due_date_th,
                ISNULL(iv.sale_number, N'') AS sale_number,
                ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_display,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(SUM(itm.quantity), 0) AS total_qty,
                ISNULL(SUM(itm.total_amount), 0) AS total_amount,
				ISNULL(iv.discount_amount, 0) AS discount_amount,
			    ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
				ISNULL(iv.vat_amount, 0) AS vat_amount,
                ISNULL(iv.net_total, 0) AS net_total,
                ISNULL(iv.payment_type, N'') AS payment_type,
                ISNULL(iv.iv_status, N'') AS iv_status,
                ISNULL(iv.created_by, N'') AS created_by,
                ISNULL(iv.iv_remark, N'') AS iv_remark,
                ISNULL(billed.billing_count, 0) AS billing_count,
                ISNULL(active_bill.billing_id, 0) AS billing_id,
                ISNULL(active_bill.billing_number, N'') AS billing_number,
                ISNULL(receipted.receipt_count, 0) AS receipt_count
            FROM tbl_pipe_iv_header iv
            LEFT JOIN tbl_pipe_iv_item itm ON iv.iv_id = itm.iv_id
            LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
            OUTER APPLY
            (
                SELECT COUNT(*) AS billing_count
                FROM tbl_pipe_billing_item bi
                INNER JOIN tbl_pipe_billing_header bh ON bi.billing_id = bh.billing_id
                WHERE bi.iv_id = iv.iv_id
                  AND ISNULL(bh.billing_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                  AND bh.billing_id <> " & billingID.ToString & "
            ) billed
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
                  AND rh.receipt_id <> " & receiptID.ToString & "
            ) receipted
            " & WhereClause & "
            GROUP BY
                iv.iv_id, iv.iv_number, iv.iv_date, iv.payment_type,iv.due_date, iv.sale_number,
                cus.customer_short_name, cus.customer_name, iv.discount_amount, iv.amount_after_discount, iv.vat_amount, iv.net_total, iv.payment_type,
                iv.customer_id, iv.iv_status, iv.created_by, iv.iv_remark, billed.billing_count,
                active_bill.billing_id, active_bill.billing_number, receipted.receipt_count
            ORDER BY iv.payment_type, iv.iv_id DESC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Every search rebuilds the grid from scratch, so ticks made before a new search are lost.
        DataGridView1.Rows.Clear()

        For Row As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            Dim gridRow As DataGridViewRow = DataGridView1.Rows(rowIndex)
            Dim ivStatusText As String = dt.Rows(Row)("iv_status").ToString
            Dim paymentTypeText As String = dt.Rows(Row)("payment_type").ToString
            Dim rowBillingCount As Integer = CInt(dt.Rows(Row)("billing_count"))
            ' The query already turns a missing billing into 0, but a DBNull here would also give
            ' 0.
            Dim rowBillingID As Integer = If(IsDBNull(dt.Rows(Row)("billing_id")), 0, CInt(dt.Rows(Row)("billing_id")))
            Dim rowReceiptCount As Integer = CInt(dt.Rows(Row)("receipt_count"))
            ' This flag decides both the tick cell's ReadOnly state and the blocked styling. The
            ' reason text below is worked out separately.
            Dim canSelectRow As Boolean = CanSelectInvoiceForCurrentMode(ivStatusText, paymentTypeText, rowBillingCount, rowBillingID, rowReceiptCount, isReceiptMode)
            Dim blockedReason As String = ""

            ' The reasons are checked in the same order as CanSelectInvoiceForCurrentMode: paid,
            ' not completed, already receipted, then billed (billing mode only). A selectable row
            ' gets an empty reason.
            If M_pipe_production_process.GetPipeIVStatusCode(ivStatusText) = "PAID" Then
                blockedReason = "IV นี้รับชำระแล้ว ไม่สามารถนำไปออกใบเสร็จหรือใบวางบิลซ้ำได้"
            ElseIf M_pipe_production_process.GetPipeIVStatusCode(ivStatusText) <> "COMPLETED" Then
                blockedReason = "เลือกได้เฉพาะ IV ที่ออกครบแล้ว"
            ElseIf rowReceiptCount > 0 Then
                blockedReason = "IV นี้ถูกนำไปออกใบเสร็จรับเงินแล้ว ไม่สามารถนำไปออกใบเสร็จหรือใบวางบิลซ้ำได้"
            ElseIf Not isReceiptMode AndAlso rowBillingCount > 0 Then
                blockedReason = "IV นี้ถูกนำไปวางบิลแล้ว"
            End If

            gridRow.Height = 28
            gridRow.Tag = New InvoiceSelectInfo With {
                .InvoiceID = CInt(dt.Rows(Row)("iv_id")),
                .CustomerID = If(IsDBNull(dt.Rows(Row)("customer_id")), 0, CInt(dt.Rows(Row)("customer_id"))),
                .BillingID = rowBillingID,
                .BillingNumber = dt.Rows(Row)("billing_number").ToString,
                .CanSelect = canSelectRow,
                .BlockedReason = blockedReason
            }

            gridRow.Cells(GridColumnIndex.RowNo).Value = (Row + 1).ToString
            gridRow.Cells(GridColumnIndex.IVDate).Value = dt.Rows(Row)("iv_date_th").ToString
            gridRow.Cells(GridColumnIndex.IVNumber).Value = dt.Rows(Row)("iv_number").ToString
            gridRow.Cells(GridColumnIndex.IVNumber).Style.ForeColor = Color.Blue
            gridRow.Cells(GridColumnIndex.PaymentType).Value = dt.Rows(Row)("payment_type").ToString
            gridRow.Cells(GridColumnIndex.IVDueDate).Value = dt.Rows(Row)("iv_due_date_th").ToString
            ' Receives the raw status code from the query, not the display text written to the
            ' status cell.
            gridRow.Cells(GridColumnIndex.DaysRemaining).Value = FormatDaysRemaining(dt.Rows(Row)("days_remaining"), dt.Rows(Row)("iv_status").ToString())
            gridRow.Cells(GridColumnIndex.SaleNumber).Value = dt.Rows(Row)("sale_number").ToString
            gridRow.Cells(GridColumnIndex.BillingNumber).Value = dt.Rows(Row)("billing_number").ToString
            gridRow.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(Row)("customer_display").ToString
            gridRow.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(Row)("customer_name").ToString
            gridRow.Cells(GridColumnIndex.TotalQty).Value = FormatNumberValue(dt.Rows(Row)("total_qty"), "#,##0.##")
            gridRow.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(Row)("total_amount"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(dt.Rows(Row)("discount_amount"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.AmountAfterDiscount).Value = FormatNumberValue(dt.Rows(Row)("amount_after_discount"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.VatAmount).Value = FormatNumberValue(dt.Rows(Row)("vat_amount"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.NetTotal).Value = FormatNumberValue(dt.Rows(Row)("net_total"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.IVStatus).Value = M_pipe_production_process.GetPipeIVStatusDisplay(dt.Rows(Row)("iv_status").ToString)
            ' Every row starts unticked. A blocked row's tick cell is read-only, and its tooltip
            ' shows why.
            gridRow.Cells(GridColumnIndex.SelectCheck).Value = False
            gridRow.Cells(GridColumnIndex.SelectCheck).ReadOnly = Not canSelectRow
            gridRow.Cells(GridColumnIndex.SelectCheck).ToolTipText = blockedReason

            ' Order matters. The status and due-date colours are applied first, then
            ' ApplyBlockedRowStyle sets every cell of a blocked row to grey, so those colours are
            ' replaced; the bold due-date font is kept.
            ApplyStatusColor(gridRow)
            ApplyDueDateWarning(gridRow, dt.Rows(Row)("days_remaining"))

            If Not canSelectRow Then
                ApplyBlockedRowStyle(gridRow, blockedReason)
            End If
        Next

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then
            Return
        End If

        ' Clicking the tick column toggles through ToggleSelection, so the CanSelect check and the
        ' blocked message apply there as well.
        If e.ColumnIndex = GridColumnIndex.SelectCheck Then
            ToggleSelection(DataGridView1.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then
            Return
        End If
        ' The click handler has already toggled a tick-column cell.
        If e.ColumnIndex = GridColumnIndex.SelectCheck Then
            Return
        End If

        ToggleSelection(DataGridView1.Rows(e.RowIndex))
    End Sub

    Private Sub ToggleSelection(ByVal row As DataGridViewRow)
        ' Rows without an InvoiceSelectInfo tag are ignored.
        Dim info As InvoiceSelectInfo = TryCast(row.Tag, InvoiceSelectInfo)

        If info Is Nothing Then
            Return
        End If

        If Not info.CanSelect Then
            ' Shows the stored reason, or a generic message when that reason is blank.
            M_cd.msg_confirm(If(info.BlockedReason.Trim = "", "รายการนี้ไม่สามารถเลือกได้", info.BlockedReason), "แจ้งเตือน")
            Return
        End If

        Dim isChecked As Boolean = False

        ' A cell that was never set has no value, and a text that cannot be parsed leaves
        ' isChecked False, so both are treated as unticked.
        If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing Then
            Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString, isChecked)
        End If

        row.Cells(GridColumnIndex.SelectCheck).Value = Not isChecked
        ' Commits the new value so the grid shows it even while the cell is being edited.
        DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub ApplyDueDateWarning(ByVal row As DataGridViewRow, ByVal value As Object)
        If value Is Nothing OrElse IsDBNull(value) Then
            Return
        End If

        ' Reads the status cell's display text and converts it back to a code. This relies on the
        ' status cell being filled before this method is called.
        Dim ivStatusCode As String = M_pipe_production_process.GetPipeIVStatusCode(row.Cells(GridColumnIndex.IVStatus).Value.ToString)

        If ivStatusCode = "CANCELLED" OrElse ivStatusCode = "PAID" Then
            Return
        End If

        Dim daysRemaining As Integer = 0

        If Not Integer.TryParse(value.ToString, daysRemaining) Then
            Return
        End If

        Dim warningColor As Color = Color.Empty

        ' Examples: -10 gives dark red, -3 or 0 gives red, 2 gives orange, and 4 or more leaves
        ' the cells unchanged.
        Select Case daysRemaining
            Case Is <= -7
                warningColor = Color.DarkRed
            Case -6 To -1
                warningColor = Color.Red
            Case 0
                warningColor = Color.Red
            Case 1 To 3
                warningColor = Color.Orange
            Case Else
                Return
        End Select

        ' Only the due-date and days-remaining cells change, in both normal and selected colours,
        ' and they are shown in bold.
        For Each columnIndex As Integer In {GridColumnIndex.IVDueDate, GridColumnIndex.DaysRemaining}
            With row.Cells(columnIndex).Style
                .ForeColor = warningColor
                .SelectionForeColor = warningColor
                .Font = New Drawing.Font(row.DataGridView.Font, Drawing.FontStyle.Bold)
            End With
        Next
    End Sub

    Private Sub ApplyStatusColor(ByVal row As DataGridViewRow)
        ' Any code other than PAID, COMPLETED or CANCELLED shows the status in red.
        Dim ivStatusCode As String = M_pipe_production_process.GetPipeIVStatusCode(row.Cells(GridColumnIndex.IVStatus).Value.ToString)

        Select Case ivStatusCode
            Case "PAID"
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Blue
                row.Cells(GridColumnIndex.DaysRemaining).Style.ForeColor = Color.Blue
            Case "COMPLETED"
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.IVStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    Private Function IsCashPaymentType(ByVal paymentType As String) As Boolean
        Dim normalizedPaymentType As String = If(paymentType, "").Trim
        Return normalizedPaymentType = "เงินสด" OrElse normalizedPaymentType.Equals("Cash", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The rules in order: the invoice must be COMPLETED, and it must have no non-cancelled receipt
    ''' apart from the one being edited. Receipt mode then allows it even if billed; billing mode
    ''' requires no other active billing. For example, a COMPLETED invoice with receiptCount 0 and
    ''' billingCount 1 gives True in receipt mode and False in billing mode.
    ''' </summary>
    Private Function CanSelectInvoiceForCurrentMode(ByVal ivStatus As String, ByVal paymentType As String, ByVal billingCount As Integer, ByVal billingID As Integer, ByVal receiptCount As Integer, ByVal isReceiptMode As Boolean) As Boolean
        If M_pipe_production_process.GetPipeIVStatusCode(ivStatus) <> "COMPLETED" Then
            Return False
        End If

        If receiptCount > 0 Then
            Return False
        End If

        If isReceiptMode Then
            Return True
        End If

        Return billingCount = 0
    End Function

    Private Sub ApplyBlockedRowStyle(ByVal row As DataGridViewRow, ByVal blockedReason As String)
        ' Runs after the status and due-date colours, so a blocked row ends up entirely grey on
        ' light grey, with the reason as every cell's tooltip.
        row.DefaultCellStyle.ForeColor = Color.Gray

        For Each cell As DataGridViewCell In row.Cells
            With cell.Style
                .ForeColor = Color.Gray
                .BackColor = Color.LightGray
            End With

            cell.ToolTipText = blockedReason
        Next
    End Sub

    Private Function FormatDaysRemaining(ByVal value As Object, ByVal ivStatus As String) As String
        ' A paid invoice gets the paid text whatever its due date. Otherwise -4 reads as four days
        ' over, 0 as due today, and 5 as five days left; a missing or unparsable value gives an
        ' empty cell.
        If M_pipe_production_process.GetPipeIVStatusCode(ivStatus) = "PAID" Then
            Return "รับชำระแล้ว"
        ElseIf value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        Else
            Dim daysRemaining As Integer = 0

            If Integer.TryParse(value.ToString, daysRemaining) Then
                If daysRemaining < 0 Then
                    Return "เกิน " & Math.Abs(daysRemaining).ToString & " วัน"
                ElseIf daysRemaining = 0 Then
                    Return "ครบกำหนดวันนี้"
                Else
                    Return "อีก " & daysRemaining.ToString & " วัน"
                End If
            End If

            Return ""
        End If

    End Function

    Private Function FormatNumberValue(ByVal value As Object, ByVal formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            ' A missing value is shown as zero in the given format, for example "0.00".
            Return Decimal.Zero.ToString(formatText)
        End If

        Dim amount As Decimal = 0

        ' If parsing fails, amount stays 0, so bad data shows as zero rather than raising an
        ' error.
        Decimal.TryParse(value.ToString, amount)
        Return amount.ToString(formatText)
    End Function

    ''' <summary>
    ''' Collects ticked rows by reading the tick cell's value, using the same parsing as
    ''' ToggleSelection.
    ''' </summary>
    Private Function GetSelectedRows() As List(Of DataGridViewRow)
        Dim selectedRows As New List(Of DataGridViewRow)

        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim isChecked As Boolean = False

            If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing Then
                Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString, isChecked)
            End If

            If isChecked Then
                selectedRows.Add(row)
            End If
        Next

        Return selectedRows
    End Function

    Private Sub Btn_confirm_select_Click(sender As Object, e As EventArgs) Handles Btn_confirm_select.Click
        Dim selectedRows As List(Of DataGridViewRow) = GetSelectedRows()

        If selectedRows.Count = 0 Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบแจ้งหนี้อย่างน้อย 1 รายการ", "แจ้งเตือน")
            Return
        End If

        ' The first ticked row is the reference for the same-customer check and the same-billing
        ' check.
        Dim firstInfo As InvoiceSelectInfo = CType(selectedRows(0).Tag, InvoiceSelectInfo)

        ' Checks CanSelect again on confirm and reports the first blocked row's reason.
        If selectedRows.Any(Function(row) Not CType(row.Tag, InvoiceSelectInfo).CanSelect) Then
            Dim blockedRow As DataGridViewRow = selectedRows.First(Function(row) Not CType(row.Tag, InvoiceSelectInfo).CanSelect)
            M_cd.msg_confirm(CType(blockedRow.Tag, InvoiceSelectInfo).BlockedReason, "แจ้งเตือน")
            Return
        End If

        ' Every selected invoice must belong to the same customer as the first one.
        If selectedRows.Any(Function(row) CType(row.Tag, InvoiceSelectInfo).CustomerID <> firstInfo.CustomerID) Then
            M_cd.msg_confirm("เลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            Return
        End If

        ' Distinct removes repeated IDs before they are passed to the owner.
        Dim selectedIDs As List(Of Integer) = selectedRows.Select(Function(row) CType(row.Tag, InvoiceSelectInfo).InvoiceID).Distinct.ToList
        Dim billingForm As frmPipeBilling = TryCast(Me.Owner, frmPipeBilling)

        If billingForm IsNot Nothing Then
            ' The dialog closes only when the owner accepts the IDs; otherwise it stays open with
            ' the ticks kept.
            If billingForm.LoadInvoiceID(selectedIDs) Then
                Me.Close()
            End If

            ' Returns here so a billing owner never reaches the receipt-specific check below.
            Return
        End If

        Dim receiptForm As frmPipeReceipet = TryCast(Me.Owner, frmPipeReceipet)

        If receiptForm IsNot Nothing Then
            ' Unbilled invoices all carry BillingID 0, so a set of only unbilled invoices passes.
            ' Mixing billing 7 with an unbilled invoice (0), or billing 7 with billing 8, is
            ' rejected.
            If selectedRows.Any(Function(row) CType(row.Tag, InvoiceSelectInfo).BillingID <> firstInfo.BillingID) Then
                M_cd.msg_confirm("ใบเสร็จรับเงิน 1 ใบ เลือกได้เฉพาะ IV ที่อยู่ในใบวางบิลเดียวกันเท่านั้น", "แจ้งเตือน")
                Return
            End If

            If receiptForm.LoadInvoiceID(selectedIDs) Then
                Me.Close()
            End If
        End If

    End Sub

End Class
