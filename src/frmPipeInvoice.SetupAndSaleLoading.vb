' Sets up the pipe invoice form and fills its grid from sale/issue lines that still have an
' uninvoiced quantity. On load the form configures its combos, grid and help text, then either
' loads an existing invoice for editing or resets to a new invoice and, if a sale ID was handed
' in, imports that sale. LoadSaleID finds the sale's lines whose quantity exceeds what
' non-cancelled invoices already cover and passes their IDs to LoadSaleItems. LoadSaleItems
' re-queries full detail, rejects changed selections or mixed customers, applies the sale header
' and adds one row per line at its remaining quantity. SetCustomerReferenceNumber and the
' TextChanged handler share two flags so that writes made by code are not counted as user edits.
Imports Newtonsoft.Json
Partial Public Class frmPipeInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    ' =========================================================
    ' ตั้งค่าฟอร์มตอนโหลด
    ' =========================================================
    Private Sub frmPipeInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txt_iv_number.ReadOnly = True
        txt_sale_number.ReadOnly = True
        XtraTabControl1.SelectedTabPage = XtraTabPage1
        ' SetupForm must run before the load or reset below, because those set combo Text values
        ' that must match the items it adds and they rely on the grid columns it configures.
        SetupForm()

        ' Edit mode needs a positive EditID; any other state falls through to a fresh new-invoice
        ' reset, which itself sets FormMode to AddNew and EditID to 0.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadInvoiceForEdit(EditID)
        Else
            Clear_TextBox()
            If AutoLoadSaleID > 0 Then
                LoadSaleID(AutoLoadSaleID)
                ' AutoLoadSaleID is used once, then zeroed, so a later reset of the form does not
                ' import the same sale again.
                AutoLoadSaleID = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' When preserveUserValue is True and the user has typed in the box since the last write by
    ''' code, the current text is kept; with False the value always overwrites it.
    ''' </summary>
    Private Sub SetCustomerReferenceNumber(value As String, Optional preserveUserValue As Boolean = False)
        If preserveUserValue AndAlso CustomerReferenceEdited Then
            Return
        End If

        ' The flag makes the TextChanged event raised by the assignment below return early, and
        ' Finally clears it even if the assignment throws.
        SettingCustomerReference = True
        Try
            txt_customer_reference_no.Text = value
            ' After a write by code, the box counts as unedited until the user types again.
            CustomerReferenceEdited = False
        Finally
            SettingCustomerReference = False
        End Try
    End Sub

    ''' <summary>
    ''' Any text change not made through SetCustomerReferenceNumber is treated as a user edit, which
    ''' later preserve-mode writes will respect.
    ''' </summary>
    Private Sub CustomerReference_TextChanged(sender As Object, e As EventArgs) Handles txt_customer_reference_no.TextChanged
        If SettingCustomerReference Then
            Return
        End If

        CustomerReferenceEdited = True
    End Sub

    Private Sub SetupForm()
        txt_WeightActual_total.ReadOnly = True

        txt_customer_reference_no.ReadOnly = False
        txt_customer_reference_no.MaxLength = 500

        ' The status list comes from the shared module so that the display text set in
        ' Clear_TextBox matches one of its items.
        SetupComboBox(Combo_iv_status, M_pipe_production_process.GetPipeIVStatusEditItems())
        SetupComboBox(Combo_payment_type, New Object() {PaymentTypeCash, PaymentTypeCredit})
        SetupComboBox(Combo_payment_status, New Object() {PaymentStatusUnpaid, PaymentStatusPaid})

        SetupGrid()
        ApplyCreateReceiptAvailability()

        ' The help text says stock is already deducted at the sale/issue step and that an IV line
        ' must not exceed the uninvoiced remainder, which LoadSaleItems uses as each new row's
        ' quantity.
        txt_ContextMessage.Text =
            "1. ใบแจ้งหนี้ (IV) ใช้ออกเอกสารการเงินต่อจากใบขาย/เบิก สต็อกถูกตัดตั้งแต่ขั้นตอนใบขายแล้ว" & vbCrLf &
            "2. เลือกรายการจากใบขาย/เบิก (IS) ที่ยังออก IV ไม่ครบ" & vbCrLf &
            "3. 1 ใบ IV อ้างอิงได้หลายใบขาย/เบิก แต่ต้องอยู่ในชื่อลูกค้าเดียวกัน" & vbCrLf &
            "4. จำนวน IV ต่อรายการต้องไม่เกินยอดคงเหลือที่ยังไม่เคยออก IV" & vbCrLf &
            "เงื่อนไข" & vbCrLf &
            "1. IV จะไม่ตัดสต็อกซ้ำ เพราะใบขาย/เบิกเป็นจุดตัดสต็อกหลัก" & vbCrLf &
            "2. สถานะ IV ใช้ควบคุมเอกสารการเงินและการรับชำระ" & vbCrLf &
            "3. เมื่อบันทึกแล้ว ระบบจะอัปเดตสถานะรายการและหัวใบขาย/เบิกกลับให้อัตโนมัติ"
    End Sub

    ''' <summary>
    ''' DropDownList restricts the combo to its items, so any later Text assignment only selects a
    ''' value that is in the list; callers rebuild the list before setting text.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Columns are addressed by index, so reordering the designer columns changes which ones are
    ''' editable, coloured or hidden here.
    ''' </summary>
    Private Sub SetupGrid()
        With DataGridView1
            .ReadOnly = False

            ' Every column is unlocked first and specific ones are then locked, so columns 0 and 7
            ' and the green columns 4, 5, 9 and 10 remain editable.
            For Each colm As DataGridViewColumn In .Columns
                colm.ReadOnly = False
            Next

            .Columns(1).ReadOnly = True 'ชื่อสินค้า
            .Columns(7).DefaultCellStyle.BackColor = Color.LightYellow
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True

            'จำนวน น้ำหนักแสดงและแก้ไขได้
            .Columns(4).ReadOnly = False
            .Columns(5).ReadOnly = False

            'weight real
            .Columns(6).HeaderText = "น้ำหนักรวมจริง(กก.)"
            .Columns(6).ReadOnly = True

            .Columns(8).ReadOnly = True 'vatAmountL
            .Columns(12).ReadOnly = True

            .Columns(9).ReadOnly = False
            .Columns(10).ReadOnly = False
            .Columns(11).ReadOnly = True
            .Columns(11).Visible = False

            'สีจำนวน น้ำหนัก ราคา Unit
            .Columns(4).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(5).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(6).DefaultCellStyle.BackColor = Color.Gainsboro
            .Columns(9).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(10).DefaultCellStyle.BackColor = Color.PaleGreen

            ' Sorting is disabled so rows stay in the order they were loaded, which is sale ID
            ' then sale item ID.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ConfigureInvoiceGridColumnWidths()
        End With

    End Sub

    ''' <summary>
    ''' Listed columns get fixed pixel widths; columns 5 and 7 share the leftover width 65:35, for
    ''' example 500 spare pixels give about 325 and 175, never below their minimums of 170 and 130.
    ''' </summary>
    Private Sub ConfigureInvoiceGridColumnWidths()
        Dim widths As New Dictionary(Of Integer, Integer) From {
            {0, 34},
            {1, 40},
            {2, 110},
            {3, 100},
            {4, 90},
            {6, 130},
            {8, 90},
            {9, 70},
            {10, 95},
            {12, 110}
        }

        For Each item As KeyValuePair(Of Integer, Integer) In widths
            With DataGridView1.Columns(item.Key)
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Width = item.Value
            End With
        Next

        With DataGridView1.Columns(5)
            .MinimumWidth = 170
            .FillWeight = 65
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With

        With DataGridView1.Columns(7)
            .MinimumWidth = 130
            .FillWeight = 35
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With
    End Sub

    ''' <summary>
    ''' The name is chosen in order: item_product_name, sale_item_product_name, pipe_size, then
    ''' pipe_name, skipping blank values; Contains checks let it accept rows from queries that lack
    ''' some of these columns.
    ''' </summary>
    Private Function GetPipeInvoiceDisplayName(dataRow As DataRow) As String
        If dataRow Is Nothing Then
            Return ""
        End If

        If dataRow.Table.Columns.Contains("item_product_name") Then
            Dim productName As String = dataRow("item_product_name").ToString().Trim()
            If productName <> "" Then Return productName
        End If

        If dataRow.Table.Columns.Contains("sale_item_product_name") Then
            Dim saleProductName As String = dataRow("sale_item_product_name").ToString().Trim()
            If saleProductName <> "" Then Return saleProductName
        End If

        Dim pipeSize As String = If(dataRow.Table.Columns.Contains("pipe_size"),
                                    dataRow("pipe_size").ToString().Trim(),
                                    "")

        Dim parts As New List(Of String)
        If pipeSize <> "" Then
            parts.Add(pipeSize)
        End If

        ' Only the pipe size can enter the list, so a non-blank size is returned as is; otherwise
        ' pipe_name is returned even when it is blank too.
        If parts.Count > 0 Then
            Return String.Join(" ", parts.ToArray())
        ElseIf dataRow.Table.Columns.Contains("pipe_name") Then
            Return dataRow("pipe_name").ToString().Trim()
        End If

        Return ""
    End Function
    ''' <summary>
    ''' The grade is chosen in order: item_pipe_grade, sale_item_pipe_grade, then pipe_grade. For
    ''' LoadSaleItems rows, the sale line grade is aliased sale_item_pipe_grade, so a blank sale
    ''' grade with product grade "A" yields "A".
    ''' </summary>
    Private Function GetPipeInvoiceGrade(dataRow As DataRow) As String
        If dataRow Is Nothing Then Return ""

        If dataRow.Table.Columns.Contains("item_pipe_grade") Then
            Dim itemGrade As String = dataRow("item_pipe_grade").ToString().Trim()
            If itemGrade <> "" Then Return itemGrade
        End If

        If dataRow.Table.Columns.Contains("sale_item_pipe_grade") Then
            Dim saleGrade As String = dataRow("sale_item_pipe_grade").ToString().Trim()
            If saleGrade <> "" Then Return saleGrade
        End If

        If dataRow.Table.Columns.Contains("pipe_grade") Then
            Return dataRow("pipe_grade").ToString().Trim()
        End If

        Return ""
    End Function
    ''' <summary>
    ''' Resets the form to a new invoice: it clears the IDs, draws the next number for today's date
    ''' and leaves one blank grid row.
    ''' </summary>
    Friend Sub Clear_TextBox()
        EditID = 0
        FormMode = "AddNew"
        SaleID = 0
        CustomerID = 0

        DateTime_iv_date.Value = Today
        txt_iv_number.Text = GetNextPipeInvoiceNumber(DateTime_iv_date.Value.Date, False)
        txt_sale_number.Text = ""

        ' The status list is rebuilt before its text is set, so the COMPLETED display value is
        ' guaranteed to be an item of the DropDownList.
        SetupComboBox(Combo_iv_status, M_pipe_production_process.GetPipeIVStatusEditItems())
        Combo_iv_status.Text = M_pipe_production_process.GetPipeIVStatusDisplay("COMPLETED")
        txt_customer_name.Text = ""
        SetCustomerReferenceNumber("", False)
        txt_customer_iv_contact.Text = ""
        txt_customer_iv_phone.Text = ""
        txt_delivery_address.Text = ""
        DateTime_delivery_date.Value = Today

        Combo_payment_type.Text = PaymentTypeCash
        Combo_payment_status.Text = PaymentStatusUnpaid
        txt_credit_days.Text = "0"
        DateTime_due_date.Value = Today
        ApplyCreateReceiptAvailability()
        txt_iv_remark.Text = ""

        txt_discountAmount.Text = "0.00"
        txt_total_price.Text = "0.00"
        txt_total_priceNext.Text = "0.00"
        ' The VAT rate is written as display text including the percent sign, not as a number.
        txt_vat_percent.Text = "7 %"
        txt_vatAmount.Text = "0.00"
        txt_total_price_Grand.Text = "0.00"
        txt_WeightActual_total.Text = "0.00"
        chk_vatType_include.Checked = False

        btn_confirm.Enabled = True
        ' All rows are removed and one blank entry row is put back, so the grid never starts
        ' empty.
        DataGridView1.Rows.Clear()
        AddBlankRow()

        ' Payment type and credit days are left disabled after the reset, although they keep the
        ' values just written.
        Combo_payment_type.Enabled = False
        txt_credit_days.Enabled = False

    End Sub

    ''' <summary>
    ''' Clears only the sale and customer header fields; grid rows, invoice number and totals are
    ''' left as they are, and payment status is set to no selection.
    ''' </summary>
    Private Sub ClearSaleHeader()
        SaleID = 0
        CustomerID = 0

        txt_sale_number.Text = ""
        txt_customer_name.Text = ""
        SetCustomerReferenceNumber("", False)
        txt_customer_iv_contact.Text = ""
        txt_customer_iv_phone.Text = ""
        txt_delivery_address.Text = ""
        Combo_payment_status.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Sale lines are picked in a separate search dialog, shown modally with this form as its
    ''' owner.
    ''' </summary>
    Private Sub txt_sale_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_sale_number.ButtonClick
        frmPipeSale_search_select_item.ShowDialog(Me)
    End Sub

    Friend Function LoadSaleID(saleID As Integer) As Boolean
        If saleID <= 0 Then Return False

        ' Remaining is sale quantity minus the quantity on non-cancelled invoices; with 10 sold
        ' and invoices of 4 and 3 (plus 2 on a cancelled one), 3 remain and the line is listed.
        ' Unlike the detail query, this one does not exclude the invoice being edited and only
        ' matches the CANCELLED status text for the sale.
        Sql = "
            SELECT itm.sale_item_id
            FROM tbl_pipe_sale_item itm
            INNER JOIN tbl_pipe_sale_header sale ON itm.sale_id = sale.sale_id
            OUTER APPLY
            (
                SELECT SUM(ISNULL(ii.quantity, 0)) AS iv_qty
                FROM tbl_pipe_iv_item ii
                INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                WHERE ii.sale_item_id = itm.sale_item_id
                  AND ISNULL(ih.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
            ) iv_used
            WHERE itm.sale_id = " & saleID.ToString() & "
              AND ISNULL(sale.sale_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
              AND ISNULL(itm.quantity, 0) - ISNULL(iv_used.iv_qty, 0) > 0
            ORDER BY itm.sale_item_id
        "

        ' The query runs through the shared Sql field, so Sql must be set immediately before this
        ' call.
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            msg_confirm("ใบขาย/เบิกนี้ไม่มีรายการคงเหลือที่ต้องออก IV แล้ว", "แจ้งเตือน")
            Return False
        End If

        ' IDs keep the query's sale_item_id order when passed on.
        Dim saleItemIDs = dt.AsEnumerable().Select(Function(row) CInt(row("sale_item_id"))).ToList()
        Return LoadSaleItems(saleItemIDs)
    End Function

    Friend Function LoadSaleItems(saleItemIDs As List(Of Integer)) As Boolean
        If saleItemIDs Is Nothing OrElse saleItemIDs.Count = 0 Then Return False

        ' Keeps only positive, distinct IDs not already in the grid; {5, 5, 0, 7} with 7 already
        ' present becomes {5}.
        Dim newSaleItemIDs = saleItemIDs _
            .Where(Function(id) id > 0) _
            .Distinct() _
            .Where(Function(id) Not SaleItemAlreadyExists(id)) _
            .ToList()
        If newSaleItemIDs.Count = 0 Then
            msg_confirm("รายการใบขาย/เบิกที่เลือกมีอยู่ในใบแจ้งหนี้นี้แล้ว", "แจ้งเตือน")
            ' Every early return after this point restores a blank entry row, because the grid
            ' expects one.
            EnsureBlankRow()
            Return False
        End If

        Dim idList As String = String.Join(",", newSaleItemIDs.Select(Function(id) id.ToString()).ToArray())
        If idList.Trim() = "" Then Return False

        ' Blank rows are removed before adding, so imported rows are not placed after an empty
        ' row; EnsureBlankRow adds one back at the end.
        DeleteBlankRows()

        ' The uninvoiced quantity excludes the invoice being edited (ih.iv_id <> EditID), so its
        ' own lines do not count against it; for a new invoice the comparison is with 0. The stage
        ' is taken from a positive stock balance, preferring the item's exact location, then its
        ' warehouse, then the largest balance, then the newest stock_id, before falling back to
        ' type names.
        Sql = "
            SELECT
                sale.sale_id,
                sale.sale_number,
                sale.customer_id,
                sale.customer_reference_no,
                sale.delivery_address,
                sale.delivery_date,
                sale.payment_type,
                sale.payment_status,
                sale.credit_days,
                sale.due_date,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name,
                cus.customer_contact,
                cus.customer_phone,
                itm.sale_item_id,
                itm.pipe_id,
                itm.warehouse_id,
                itm.location_id,
                ISNULL(itm.quantity, 0) AS sale_qty,
                ISNULL(itm.weight_std_kg, 0) AS sale_weight_std,
                ISNULL(itm.weight_actual_kg, 0) AS sale_weight_actual,
                ISNULL(itm.unit_price, 0) AS unit_price,
                ISNULL(itm.discount_amount, 0) AS sale_discount_amount,
                ISNULL(itm.item_remark, N'') AS item_remark,
                ISNULL(itm.item_pipe_grade, N'') AS sale_item_pipe_grade,
                ISNULL(itm.item_product_name, N'') AS item_product_name,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') <> N'' AND ISNULL(loc.location_name, N'') <> N''
                        THEN wh.warehouse_name + N' / ' + loc.location_name
                    ELSE COALESCE(NULLIF(loc.location_name, N''), NULLIF(wh.warehouse_name, N''), N'')
                END AS location_display,
                COALESCE(NULLIF(stock_pick.pipe_stage, N''), NULLIF(typ.type_short_name, N''), NULLIF(typ.type_code, N''), typ.type_name, N'') AS pipe_stage,
                ISNULL(iv_used.iv_qty, 0) AS iv_used_qty,
                ISNULL(itm.quantity, 0) - ISNULL(iv_used.iv_qty, 0) AS iv_remaining_qty
            FROM tbl_pipe_sale_item itm
            INNER JOIN tbl_pipe_sale_header sale ON itm.sale_id = sale.sale_id
            LEFT JOIN tbl_pipe_customer cus ON sale.customer_id = cus.customer_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
            LEFT JOIN tbl_pipe_location loc ON itm.location_id = loc.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(itm.warehouse_id, loc.warehouse_id) = wh.warehouse_id
            OUTER APPLY
            (
                SELECT TOP (1)
                    bal.pipe_stage
                FROM tbl_pipe_stock_balance bal
                WHERE bal.pipe_id = itm.pipe_id
                  AND (itm.warehouse_id IS NULL OR bal.warehouse_id = itm.warehouse_id)
                  AND (itm.location_id IS NULL OR bal.location_id = itm.location_id)
                  AND ISNULL(bal.quantity_balance, 0) > 0
                ORDER BY
                    CASE WHEN itm.location_id IS NOT NULL AND bal.location_id = itm.location_id THEN 0 ELSE 1 END,
                    CASE WHEN itm.warehouse_id IS NOT NULL AND bal.warehouse_id = itm.warehouse_id THEN 0 ELSE 1 END,
                    ISNULL(bal.quantity_balance, 0) DESC,
                    bal.stock_id DESC
            ) stock_pick
            OUTER APPLY
            (
                SELECT SUM(ISNULL(ii.quantity, 0)) AS iv_qty
                FROM tbl_pipe_iv_item ii
                INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                WHERE ii.sale_item_id = itm.sale_item_id
                  AND ISNULL(ih.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                  AND ih.iv_id <> " & If(EditID > 0, EditID, 0).ToString() & "
            ) iv_used
            WHERE itm.sale_item_id IN (" & idList & ")
              AND ISNULL(sale.sale_status, N'') NOT IN (N'ยกเลิก', N'CANCELLED', N'Cancelled')
            ORDER BY sale.sale_id, itm.sale_item_id
        "

        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            msg_confirm("ไม่พบรายการใบขาย/เบิกที่เลือก", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' IDs are distinct and cancelled sales are filtered out, so a lower row count means some
        ' selected lines no longer qualify, and the whole selection is refused.
        If dt.Rows.Count <> newSaleItemIDs.Count Then
            msg_confirm("รายการใบขาย/เบิกที่เลือกบางรายการถูกแก้ไขหรือยกเลิกแล้ว กรุณาเลือกรายการล่าสุดใหม่", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The first row's customer is taken as the customer for the whole selection.
        Dim saleCustomerID As Integer = CInt(dt.Rows(0)("customer_id"))
        ' A different customer is refused only while the grid already holds item rows; an empty
        ' grid lets the new sale replace the earlier customer.
        If CustomerID > 0 AndAlso CustomerID <> saleCustomerID AndAlso CountItemRows() > 0 Then
            msg_confirm("ใบแจ้งหนี้ 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        If dt.AsEnumerable().Any(Function(row) CInt(row("customer_id")) <> saleCustomerID) Then
            msg_confirm("รายการที่เลือกมีลูกค้าคนละราย กรุณาเลือกรายการของลูกค้าคนเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The header is applied from the query before any rows are added, so it is set even if the
        ' loop adds nothing.
        ApplySaleHeader(dt)

        Dim addedCount As Integer = 0
        For Each row As DataRow In dt.Rows
            Dim saleItemID As Integer = CInt(row("sale_item_id"))
            ' This check is repeated per row because earlier rows in this same loop may already
            ' have added the ID.
            If SaleItemAlreadyExists(saleItemID) Then Continue For

            Dim remainingQty As Decimal = ToDecimal(row("iv_remaining_qty"))
            ' The detail query does not filter by remainder, so fully invoiced lines (10 sold, 10
            ' invoiced gives 0) are skipped here.
            If remainingQty <= 0 Then Continue For

            ' Each row starts with the full remaining quantity as its invoice quantity.
            AddSaleItemRow(row, remainingQty)
            addedCount += 1
        Next

        ' Row numbering, totals and the sale reference text are recomputed from the grid after all
        ' rows are in place.
        Rows_level()
        CalculateTotal()
        RefreshSaleReferenceFromGrid()
        EnsureBlankRow()

        ' False is returned here even though the header may already have been updated.
        If addedCount = 0 Then
            msg_confirm("รายการที่เลือกถูกนำไปออก IV ครบแล้ว หรือมีอยู่ในใบนี้แล้ว", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

End Class
