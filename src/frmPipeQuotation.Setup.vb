' Sets up the quotation form and fills its item grid. On load it locks the header lookup editors,
' fills the combo lists and shapes the grid, then either loads a saved quotation or resets to a
' new one. Items arrive by two paths: one product picked in the product search (get_pipe_product),
' or customer-order lines picked in the order search (LoadCustomerOrderItems). Both remove
' trailing blank rows, skip pipe IDs that ProductAlreadyExists reports, add tagged rows, recompute
' numbering and totals, and restore a blank row. The CustomerID, CustomerOrderID, EditID and
' FormMode fields carry the header state between these paths.
Imports DevExpress.XtraEditors

Partial Public Class frmPipeQuotation
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Header locks are applied before SetupForm. Edit mode needs both FormMode "Edit" and a
    ''' positive EditID. Any other case goes to Clear_TextBox, which sets FormMode back to "AddNew"
    ''' and EditID to 0.
    ''' </summary>
    Private Sub frmPipeQuotation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ApplyHeaderButtonEditTextLock()
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        SetupForm()
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadQuotationForEdit(EditID)
        Else
            Clear_TextBox()
        End If
    End Sub

    ''' <summary>
    ''' Fills the three header combos from the status and payment constants, prepares the grid, and
    ''' writes a fixed help text into the context box.
    ''' </summary>
    Private Sub SetupForm()
        SetupComboBox(Combo_quotation_status,
                      QuotationStatusOpen,
                      QuotationStatusAccepted,
                      QuotationStatusRejected,
                      QuotationStatusCancelled)

        SetupComboBox(Combo_payment_type,
                      PaymentTypeCash,
                      PaymentTypeCredit)

        SetupComboBox(Combo_payment_status,
                      PaymentStatusUnpaid,
                      PaymentStatusPaid)

        SetupGrid()
        txt_ContextMessage.Text =
            "คำแนะนำ" & vbCrLf &
            "1. ใบเสนอราคาใช้แจ้งราคาและเงื่อนไขให้ลูกค้าก่อนเปิดใบขาย" & vbCrLf &
            "2. เอกสารนี้ยังไม่กระทบสต็อก และยังไม่เปลี่ยนสถานะออเดอร์" & vbCrLf &
            "3. เมื่อบันทึกแล้วสามารถเปิดกลับมาแก้ไขได้ตามสถานะเอกสาร" & vbCrLf &
            "4. รายการสินค้า ราคา ส่วนลด และ VAT จะถูกเก็บประจำใบเสนอราคานี้"
    End Sub

    ''' <summary>
    ''' Items are cleared before they are added, so calling this again does not duplicate entries.
    ''' DropDownList limits the user to the listed values.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, ParamArray items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Grid columns are addressed by fixed index, so the designer column order must match. Column 7
    ''' gets the quantity, 8 the unit price and 9 the discount (see get_pipe_product). Columns 3, 4
    ''' and 7 to 9 are tinted as editable, and column 2 (pipe code) and column 10 are read-only.
    ''' </summary>
    Private Sub SetupGrid()

        With DataGridView1
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' TryCast gives Nothing when column 5 is not a combo column, so the item list is
            ' skipped rather than failing. Column 5 must still exist, or the index throws.
            Dim comboCol = TryCast(.Columns(5), DataGridViewComboBoxColumn)

            If comboCol IsNot Nothing Then
                comboCol.Items.Clear()

                comboCol.Items.AddRange(QuotationStatusOpen,
                                        QuotationStatusAccepted,
                                        QuotationStatusRejected,
                                        QuotationStatusCancelled)

                comboCol.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            End If

            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = False
            .Columns(3).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(4).ReadOnly = False
            .Columns(4).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(5).ReadOnly = True
            .Columns(5).Visible = False
            .Columns(10).ReadOnly = True
            .Columns(7).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(8).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(9).DefaultCellStyle.BackColor = Color.PaleGreen
            ' With no sortable column, a header click cannot reorder the rows, so rows stay in the
            ' order they were added.
            DisableGridSort(DataGridView1)
        End With
    End Sub

    Private Sub DisableGridSort(dgv As DataGridView)
        For Each col As DataGridViewColumn In dgv.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' Picks the item's display name in priority order: a non-blank item_product_name, then a
    ''' non-blank pipe_size, then pipe_name, else "". Each column is checked with Contains, so rows
    ''' that lack some of these columns still work. For example, a blank item_product_name with
    ''' pipe_size "X" returns "X". The parts list only ever holds the size, so the join returns that
    ''' size unchanged.
    ''' </summary>
    Private Function GetPipeQuotationDisplayName(sourceRow As DataRow) As String
        If sourceRow Is Nothing Then
            Return ""
        End If

        If sourceRow.Table.Columns.Contains("item_product_name") Then
            Dim snapshotName As String = sourceRow("item_product_name").ToString().Trim()
            If snapshotName <> "" Then
                Return snapshotName
            End If
        End If

        Dim sizeName As String = If(sourceRow.Table.Columns.Contains("pipe_size"), sourceRow("pipe_size").ToString().Trim(), "")
        Dim displayParts As New List(Of String)()

        If sizeName <> "" Then
            displayParts.Add(sizeName)
        End If

        If displayParts.Count > 0 Then
            Return String.Join(" ", displayParts.ToArray())
        ElseIf sourceRow.Table.Columns.Contains("pipe_name") Then
            Return sourceRow("pipe_name").ToString().Trim()
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Uses item_pipe_grade when it is present and non-blank, otherwise pipe_grade (which may be
    ''' blank), otherwise "".
    ''' </summary>
    Private Function GetPipeQuotationGrade(sourceRow As DataRow) As String
        If sourceRow Is Nothing Then
            Return ""
        End If

        If sourceRow.Table.Columns.Contains("item_pipe_grade") Then
            Dim snapshotGrade As String = sourceRow("item_pipe_grade").ToString().Trim()
            If snapshotGrade <> "" Then Return snapshotGrade
        End If

        If sourceRow.Table.Columns.Contains("pipe_grade") Then
            Return sourceRow("pipe_grade").ToString().Trim()
        End If

        Return ""
    End Function

    ''' <summary>
    ''' These three header fields are meant to be filled from their lookup buttons, so typing into
    ''' them is blocked.
    ''' </summary>
    Private Sub ApplyHeaderButtonEditTextLock()
        SetButtonEditTextEntryLocked(txt_quotation_number, True)
        SetButtonEditTextEntryLocked(txt_customer_order_number, True)
        SetButtonEditTextEntryLocked(txt_customer_code, True)
    End Sub

    ''' <summary>
    ''' Sets ReadOnly on both the control and its Properties, and switches the text style to
    ''' DisableTextEditor when locking. Passing locked = False restores Standard. A Nothing editor
    ''' is ignored.
    ''' </summary>
    Private Sub SetButtonEditTextEntryLocked(editor As ButtonEdit, locked As Boolean)
        If editor Is Nothing Then Return
        editor.ReadOnly = locked
        editor.Properties.ReadOnly = locked
        editor.Properties.TextEditStyle = If(locked, DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor, DevExpress.XtraEditors.Controls.TextEditStyles.Standard)
    End Sub


    ''' <summary>
    ''' Resets the form to a new, empty quotation, including the customer, order and edit IDs. The
    ''' quotation number shown is a preview built by PreviewPipeDocNo from the header table, number
    ''' column, prefix "QT" and the "YEAR" argument.
    ''' </summary>
    Friend Sub Clear_TextBox()
        CustomerID = 0
        CustomerOrderID = 0
        EditID = 0
        FormMode = "AddNew"

        txt_quotation_number.Text = M_pipe_global.PreviewPipeDocNo("tbl_pipe_quotation_header",
                                                           "quotation_number",
                                                           "QT",
                                                           "YEAR")

        txt_customer_order_number.Text = ""
        DateTime_quotation_date.Value = Today
        DateTime_delivery_date.Value = Today
        DateTime_due_date.Value = Today
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_quotation_contact.Text = ""
        txt_customer_quotation_phone.Text = ""
        txt_customer_reference_no.Text = ""
        txt_delivery_address.Text = ""
        txt_quotation_remark.Text = ""
        txt_credit_days.Text = "0"
        txt_discountAmount.Text = "0.00"
        txt_total_price.Text = "0.00"
        txt_total_priceNext.Text = "0.00"
        txt_vatAmount.Text = "0.00"
        txt_total_price_Grand.Text = "0.00"
        ' "0.##" drops trailing zeros, so a default of 7 shows as "7 %" and 7.5 shows as "7.5 %".
        txt_vat_percent.Text = M_chktable.GetDefaultVatPercent.ToString("0.##") & " %"
        chk_vatType_include.Checked = M_chktable.GetDefaultVatTypeInclude()
        Combo_quotation_status.Text = QuotationStatusOpen
        Combo_payment_type.Text = PaymentTypeCash
        Combo_payment_status.Text = PaymentStatusUnpaid

        ' The grid is emptied and then given exactly one blank entry row.
        DataGridView1.Rows.Clear()

        AddBlankRow()

        ' Payment type and credit days start disabled in the new-document state.
        Combo_payment_type.Enabled = False
        txt_credit_days.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the customer search with FormMode set to this form's name before showing it as a modal
    ''' dialog.
    ''' </summary>
    Private Sub txt_customer_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_code.ButtonClick
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeQuotation"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Fills the customer header from tbl_pipe_customer. If the customer is not found, nothing
    ''' changes. A NULL credit_day becomes "0". The payment type default is then derived from the
    ''' credit days.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)

        ' Single quotes in the ID are doubled so the value stays inside one SQL string literal.
        M_cd.Sql = "SELECT TOP (1) * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        CustomerID = dt.Rows(0)("customer_id")
        txt_customer_code.Text = dt.Rows(0)("customer_code").ToString()
        txt_customer_name.Text = dt.Rows(0)("customer_name").ToString()
        txt_customer_quotation_contact.Text = dt.Rows(0)("customer_contact").ToString()
        txt_customer_quotation_phone.Text = dt.Rows(0)("customer_phone").ToString()
        txt_delivery_address.Text = dt.Rows(0)("customer_address").ToString()
        txt_credit_days.Text = If(IsDBNull(dt.Rows(0)("credit_day")), "0", dt.Rows(0)("credit_day").ToString())

        ApplyPaymentTypeDefaultFromCreditDays()
    End Sub

    ''' <summary>
    ''' Opens the customer-order search with an empty group code and the quotation label as its
    ''' group name, owned by this form.
    ''' </summary>
    Private Sub txt_customer_order_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_order_number.ButtonClick
        With frmPipeCustomerOrder_search_select
            .TargetProductionProcessGroupCode = ""
            .TargetProductionProcessGroupName = "ใบเสนอราคา"
            .ShowDialog(Me)
        End With
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        With frmPipeProduct_search_select
            .FormMode = "frmPipeQuotation"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Adds one product row to the grid. Every exit path calls EnsureBlankRow, so the grid always
    ''' ends with its blank entry row.
    ''' </summary>
    Friend Sub get_pipe_product(pipeID As String)

        ' Blank rows are removed first, so the duplicate check and the new row work on real items
        ' only.
        DeleteBlankRows()

        'Validate ห้ามเลือกสินค้าซ้ำ
        If ProductAlreadyExists(pipeID) Then
            M_cd.msg_confirm("สินค้าที่เลือกมีอยู่ในรายการแล้ว ไม่สามารถเพิ่มซ้ำได้", "แจ้งเตือน")
            EnsureBlankRow()
            Exit Sub
        End If

        ' With no customer selected, 0 is put into the SQL so the statement stays well formed.
        Dim quotationSaleCustomerID As String = If(CustomerID > 0, CustomerID.ToString, "0")

        ' The actual weight falls back to the standard weight when it is NULL or 0. The price
        ' prefers this customer's most recent positive unit price from a non-cancelled sale,
        ' ordered by sale_date, then sale_id, then sale_item_id. If there is none, it uses
        ' price_sale. For example, a last sale at 120 against a price_sale of 100 gives 120, and
        ' no such sale gives 100. Val turns the pipe ID into a number, so "12abc" becomes 12 and
        ' "abc" becomes 0.
        M_cd.Sql = "
            SELECT TOP (1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                prd.location_id,
                loc.warehouse_id,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(prd.price_sale, 0) AS price_sale,
                ISNULL(last_sale.unit_price, 0) AS last_customer_price_sale,
                CASE
                    WHEN ISNULL(last_sale.unit_price, 0) > 0 THEN ISNULL(last_sale.unit_price, 0)
                    ELSE ISNULL(prd.price_sale, 0)
                END AS effective_price_sale
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location loc ON prd.location_id = loc.location_id
            OUTER APPLY
            (
                SELECT TOP (1)
                    ISNULL(sit.unit_price, 0) AS unit_price
                FROM tbl_pipe_sale_item sit
                INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                WHERE sh.customer_id = " & quotationSaleCustomerID & "
                  AND sit.pipe_id = prd.pipe_id
                  AND ISNULL(sit.unit_price, 0) > 0
                  AND ISNULL(sh.sale_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                ORDER BY
                    sh.sale_date DESC,
                    sh.sale_id DESC,
                    sit.sale_item_id DESC
            ) last_sale
            WHERE prd.pipe_id = " & Val(pipeID).ToString

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count = 0 Then
            EnsureBlankRow()
            Exit Sub
        Else

            ' The row Tag keeps the pipe, warehouse and location IDs and the weight per unit. A
            ' NULL warehouse or location is stored as 0.
            Dim rowIndex = DataGridView1.Rows.Add()
            Dim row = DataGridView1.Rows(rowIndex)
            Dim itemTag As New QuotationItemTag With {
                .PipeID = dt.Rows(0)("pipe_id"),
                .WarehouseID = If(IsDBNull(dt.Rows(0)("warehouse_id")), 0, CInt(dt.Rows(0)("warehouse_id"))),
                .LocationID = If(IsDBNull(dt.Rows(0)("location_id")), 0, CInt(dt.Rows(0)("location_id"))),
                .WeightActualPerUnit = ToDecimal(dt.Rows(0)("pipe_weight_actual_kg"))
            }
            row.Tag = itemTag

            ' Each new row starts with quantity "1", the chosen price formatted, and a discount of
            ' "0.00". The row total is then computed, rows are renumbered and the document totals
            ' are recalculated.
            row.Cells(0).Value = "..."
            row.Cells(2).Value = dt.Rows(0)("pipe_code").ToString()
            row.Cells(3).Value = GetPipeQuotationGrade(dt.Rows(0))
            row.Cells(4).Value = GetPipeQuotationDisplayName(dt.Rows(0))
            row.Cells(5).Value = Combo_quotation_status.Text
            row.Cells(7).Value = "1"
            row.Cells(8).Value = FormatNumberValue(dt.Rows(0)("effective_price_sale"))
            row.Cells(9).Value = "0.00"
            CalculateRowTotal(row)
            Rows_level()
            CalculateTotal()
            ClearHeaderReferenceIfNoItems()
            EnsureBlankRow()

        End If
    End Sub

    ''' <summary>
    ''' Runs only when the grid has no items left. It wipes the customer and order reference, resets
    ''' the payment fields, sets the delivery date to today and the due date to the quotation date.
    ''' </summary>
    Private Sub ClearHeaderReferenceIfNoItems()
        If CountItems() > 0 Then Exit Sub

        ' Whether anything was filled in is captured before the wipe. The warning below then
        ' appears only when there was customer or order data to lose.
        Dim shouldAskBeforeClear As Boolean = CustomerOrderID > 0 OrElse CustomerID > 0 OrElse txt_customer_order_number.Text.Trim() <> "" OrElse txt_customer_code.Text.Trim() <> "" OrElse txt_customer_name.Text.Trim() <> ""

        CustomerOrderID = 0
        CustomerID = 0
        txt_customer_order_number.Text = ""
        txt_customer_reference_no.Text = ""
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_quotation_contact.Text = ""
        txt_customer_quotation_phone.Text = ""
        txt_delivery_address.Text = ""
        txt_credit_days.Text = "0"
        Combo_payment_type.Text = PaymentTypeCash
        Combo_payment_status.Text = PaymentStatusUnpaid
        DateTime_delivery_date.Value = Today
        DateTime_due_date.Value = DateTime_quotation_date.Value

        If shouldAskBeforeClear Then
            M_cd.msg_confirm("ลบรายการสินค้าทั้งหมดแล้ว ระบบล้างข้อมูลลูกค้าและอ้างอิงออเดอร์ออก เพื่อป้องกันหัวบิลไม่ตรงกับรายการใหม่", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Imports the chosen customer-order lines. It returns True only if at least one row was added.
    ''' An empty or Nothing ID list returns False at once.
    ''' </summary>
    Friend Function LoadCustomerOrderItems(customerOrderItemIDs As List(Of Integer)) As Boolean
        If customerOrderItemIDs Is Nothing OrElse customerOrderItemIDs.Count = 0 Then Return False

        ' The IDs are integers joined with commas after Distinct, so the IN list holds only
        ' numbers.
        Dim itemIDList = String.Join(",", customerOrderItemIDs.Distinct().Select(Function(id) id.ToString()).ToArray())
        If itemIDList.Trim() = "" Then Return False

        DeleteBlankRows()

        M_cd.Sql = "
            SELECT
                ord.customer_order_id,
                ord.customer_order_number,
                ord.customer_reference_no,
                ord.required_date,
                ord.customer_id,
                cus.customer_code,
                cus.customer_name,
                cus.customer_contact,
                cus.customer_phone,
                cus.customer_address,
                cus.credit_day,
                itm.customer_order_item_id,
                itm.pipe_id,
                itm.location_id,
                loc.warehouse_id,
                ISNULL(itm.quantity_ordered, 0) AS quantity_ordered,
                ISNULL(itm.unit_price, 0) AS order_unit_price,
                ISNULL(itm.discount_amount, 0) AS order_discount_amount,
                ISNULL(itm.item_remark, N'') AS item_remark,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(prd.price_sale, 0) AS price_sale
            FROM tbl_pipe_customer_order_item itm
            INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location loc ON itm.location_id = loc.location_id
            WHERE itm.customer_order_item_id IN (" & itemIDList & ")
            ORDER BY ord.customer_order_id, itm.customer_order_item_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการออเดอร์ลูกค้าที่เลือก", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The first row's customer must match the one already on the form when items exist. If the
        ' grid is empty, a different customer is accepted and replaces the current one.
        Dim selectedCustomerID As Integer = CInt(dt.Rows(0)("customer_id"))
        If CustomerID > 0 AndAlso CustomerID <> selectedCustomerID AndAlso CountItems() > 0 Then
            M_cd.msg_confirm("ใบเสนอราคา 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Every selected line must belong to that same customer, otherwise nothing is imported.
        If dt.AsEnumerable().Any(Function(row) CInt(row("customer_id")) <> selectedCustomerID) Then
            M_cd.msg_confirm("รายการที่เลือกมีลูกค้าคนละราย กรุณาเลือกเฉพาะลูกค้าคนเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The header is applied before the item loop. It stays applied even if every line is then
        ' skipped.
        ApplyCustomerOrderHeader(dt)

        Dim importedCount As Integer = 0
        ' Lines whose pipe ID ProductAlreadyExists reports are skipped and are not counted.
        For Each orderRow As DataRow In dt.Rows
            If ProductAlreadyExists(orderRow("pipe_id").ToString()) Then Continue For
            AddCustomerOrderQuotationRow(orderRow)
            importedCount += 1
        Next

        Rows_level()
        CalculateTotal()
        EnsureBlankRow()

        ' When all selected lines were already present, the user is told and the call returns
        ' False, even though the header was updated.
        If importedCount = 0 Then
            M_cd.msg_confirm("รายการที่เลือกถูกนำเข้าใบเสนอราคานี้แล้ว", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies the customer from the first row and derives the payment type from its credit days.
    ''' The reference number is filled only if the field is empty.
    ''' </summary>
    Private Sub ApplyCustomerOrderHeader(dt As DataTable)
        If dt.Rows.Count = 0 Then Exit Sub

        Dim firstRow As DataRow = dt.Rows(0)
        CustomerID = CInt(firstRow("customer_id"))

        txt_customer_code.Text = firstRow("customer_code").ToString()
        txt_customer_name.Text = firstRow("customer_name").ToString()
        txt_customer_quotation_contact.Text = firstRow("customer_contact").ToString()
        txt_customer_quotation_phone.Text = firstRow("customer_phone").ToString()
        txt_delivery_address.Text = firstRow("customer_address").ToString()
        txt_credit_days.Text = If(IsDBNull(firstRow("credit_day")), "0", firstRow("credit_day").ToString())
        ApplyPaymentTypeDefaultFromCreditDays()

        If txt_customer_reference_no.Text.Trim() = "" Then
            txt_customer_reference_no.Text = firstRow("customer_reference_no").ToString()
        End If

        ' One distinct order links the quotation to that order. Lines from several orders leave
        ' CustomerOrderID at 0.
        Dim distinctOrderIDs = dt.AsEnumerable().Select(Function(row) CInt(row("customer_order_id"))).Distinct().ToList()
        If distinctOrderIDs.Count = 1 Then
            CustomerOrderID = distinctOrderIDs(0)
        Else
            CustomerOrderID = 0
        End If

        ' The order-number text is replaced only when the combined value is non-blank.
        Dim combinedOrderNumbers = GetCombinedCustomerOrderNumbers(dt)
        If combinedOrderNumbers <> "" Then
            txt_customer_order_number.Text = combinedOrderNumbers
        End If

        ' The delivery date becomes the earliest non-NULL required_date, so required dates on the
        ' 10th and the 5th give the 5th. If every date is NULL, the current value is kept.
        Dim deliveryDates = dt.AsEnumerable().Where(Function(row) Not IsDBNull(row("required_date"))).Select(Function(row) CDate(row("required_date"))).ToList()
        If deliveryDates.Count > 0 Then
            DateTime_delivery_date.Value = deliveryDates.Min()
        End If

        ' For credit payment, the due date is recalculated after the header changes.
        If Combo_payment_type.Text = PaymentTypeCredit Then CalculateAndSetDueDate()
    End Sub
End Class
