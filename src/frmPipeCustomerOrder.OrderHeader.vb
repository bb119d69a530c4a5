' Runs the order-header side of the customer order form. On load it fills fixed combo lists and
' styles the item grid, then either loads an existing order or applies defaults for a new one.
' Payment type, credit days, order date and due date drive each other through event handlers, so a
' change to any of them recomputes the due date and payment status. The chosen production process
' sets the header status, colours the process combo and copies the header status into each item
' row's status cell. FormMode and EditID decide new or edit mode, and Clear_TextBox resets both
' before it reapplies defaults.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmPipeCustomerOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order matters here: the combo items and grid columns must exist before
    ''' LoadCustomerOrderForEdit or the defaults write combo text and grid cells. Edit mode needs
    ''' both FormMode "Edit" and a positive EditID; anything else opens as a new order.
    ''' </summary>
    Private Sub frmPipeCustomerOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The order number and customer code are never typed: Run_bil_number fills the number and
        ' get_data_customer fills the code.
        txt_customer_order_number.ReadOnly = True
        txt_customer_code.ReadOnly = True
        XtraTabControl1.SelectedTabPage = XtraTabPage1

        SetupOrderHeaderControls()
        SetupDataGrid()
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadCustomerOrderForEdit(EditID)
        Else
            SetOrderHeaderDefaultValues()
        End If
    End Sub

    Private Sub SetupOrderHeaderControls()
        SetupComboBox(Combo_order_status, {OrderStatusWaiting, OrderStatusProducing, OrderStatusCompleted, OrderStatusReadyToShip, OrderStatusDelivered, OrderStatusCancelled})
        SetupComboBox(Combo_payment_type, {PaymentTypeCash, PaymentTypeCredit})
        SetupComboBox(Combo_payment_status, {PaymentStatusUnpaid, PaymentStatusPaid})
        SetupComboBox(Combo_production_process, {ProductionProcessCut, ProductionProcessRoll, ProductionProcessReadySale})
        ' Owner drawing is what makes Combo_production_process_DrawItem run, so each process is
        ' painted in its own colour.
        Combo_production_process.DrawMode = DrawMode.OwnerDrawFixed
        Combo_production_process.FlatStyle = FlatStyle.Flat
        DateTime_required_date.ShowCheckBox = True
        ' A custom format is needed so UpdateRequiredDateDisplay can blank the picker by switching
        ' CustomFormat to a space.
        DateTime_required_date.Format = DateTimePickerFormat.Custom
    End Sub

    ''' <summary>
    ''' An unchecked required date means none is set; the value goes back to today so ticking the
    ''' box starts from the current date.
    ''' </summary>
    Private Sub ResetRequiredDateSelection()
        DateTime_required_date.Value = Today
        DateTime_required_date.Checked = False
        UpdateRequiredDateDisplay()
    End Sub

    Private Sub UpdateRequiredDateDisplay()
        ' A single space hides the text while unchecked; checked shows day/month/year, e.g.
        ' 07/01/2025.
        DateTime_required_date.CustomFormat = If(DateTime_required_date.Checked, "dd/MM/yyyy", " ")
    End Sub

    Private Sub DateTime_required_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_required_date.ValueChanged
        UpdateRequiredDateDisplay()
    End Sub

    ''' <summary>
    ''' Clearing first lets the setup run again without duplicate items; in DropDownList style,
    ''' setting Text to a listed value still selects that item.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGrid()
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Columns are addressed by fixed index throughout the form: 0 holds the "..." cell, 1
            ' the row number written by Rows_level, and 6 the item status.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(3).Width = 300
            .Columns(4).Visible = False
            .Columns(7).Width = 110

            ' TryCast makes the status setup skip quietly when column 6 is not a combo column,
            ' instead of throwing.
            Dim statusColumn As DataGridViewComboBoxColumn = TryCast(.Columns(6), DataGridViewComboBoxColumn)
            If statusColumn IsNot Nothing Then
                statusColumn.Items.Clear()
                statusColumn.Items.AddRange(New Object() {OrderStatusWaiting, OrderStatusProducing, OrderStatusCompleted, OrderStatusReadyToShip, OrderStatusDelivered, OrderStatusCancelled})
                statusColumn.ReadOnly = True
                ' The status column is read-only and shows no drop-down arrow, so it appears as
                ' grey text that only code writes.
                statusColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                statusColumn.DefaultCellStyle.BackColor = Color.WhiteSmoke
                statusColumn.DefaultCellStyle.ForeColor = Color.DimGray
            End If
            ' A combo cell raises DataError for a value missing from its Items, so every status
            ' text the code may write has to be listed here.
            AddOrderStatusItemsToGridStatusColumn(statusColumn)
            DisableGridSort(DataGridView1)
        End With
    End Sub

    Private Sub AddOrderStatusItemsToGridStatusColumn(statusColumn As DataGridViewComboBoxColumn)
        If statusColumn Is Nothing Then Return

        ' The Contains check skips the entries already added above, so the list ends up as the
        ' header statuses plus the extras, each added once.
        For Each statusItem In Combo_order_status.Items
            Dim statusText As String = statusItem.ToString()
            If Not statusColumn.Items.Contains(statusText) Then
                statusColumn.Items.Add(statusText)
            End If
        Next

        ' Three further fixed status texts are accepted in item cells besides the header statuses.
        For Each statusText In {"รอออกIV", "ออกIVบางส่วน", "ออกIVครบ"}
            If statusText.Trim() <> "" AndAlso Not statusColumn.Items.Contains(statusText) Then
                statusColumn.Items.Add(statusText)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lets a status value that is not in the fixed lists be shown by adding it to the column's
    ''' items first; text that is blank after trimming adds nothing.
    ''' </summary>
    Private Sub EnsureOrderItemStatusGridValue(statusText As String)
        Dim statusColumn As DataGridViewComboBoxColumn = TryCast(DataGridView1.Columns(6), DataGridViewComboBoxColumn)
        If statusColumn Is Nothing Then Return
        statusText = statusText.Trim()
        If statusText <> "" AndAlso Not statusColumn.Items.Contains(statusText) Then
            statusColumn.Items.Add(statusText)
        End If
    End Sub

    Private Sub SetOrderHeaderDefaultValues()
        ' The lock reset runs first so the new order starts unlocked. A number is generated only
        ' when the box is blank, so a number already shown is kept.
        ResetDownstreamEditLockState()
        If txt_customer_order_number.Text.Trim = "" Then
            Run_bil_number()
        End If
        DateTime_customer_order_date.Value = Today
        ResetRequiredDateSelection()
        DateTime_due_date.Value = Today
        ' Combo text is set only when items exist; setting it on an empty list would not select
        ' anything.
        If Combo_order_status.Items.Count > 0 Then Combo_order_status.Text = OrderStatusWaiting
        ' Index -1 leaves the process unchosen, and the colour call then falls back to system
        ' window colours.
        Combo_production_process.SelectedIndex = -1
        ApplyProductionProcessComboColor()
        If Combo_payment_type.Items.Count > 0 Then Combo_payment_type.Text = PaymentTypeCash
        ApplyPaymentTypeState()
        ' The VAT default is applied before CalculateTotal so the first totals already use it.
        M_chktable.ApplyDefaultVatSetting(chk_vatType_include, txt_vat_percent)
        CalculateTotal()
        UpdateContextMessage()

        ' Keeps at least one row with the "..." cell, giving the user somewhere to open the item
        ' menu.
        If DataGridView1.Rows.Count = 0 Then
            addNew_row(DataGridView1)
        End If
    End Sub

    Friend Sub Clear_TextBox()
        ' Ids and mode are reset before defaults so IsNewOrderMode is true while
        ' SetOrderHeaderDefaultValues runs.
        CustomerID = 0
        EditID = 0
        FormMode = "AddNew"

        ' Blanking the number makes SetOrderHeaderDefaultValues request a fresh one.
        txt_customer_order_number.Text = ""
        DateTime_customer_order_date.Value = Today
        ResetRequiredDateSelection()
        DateTime_due_date.Value = Today
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_order_contact.Text = ""
        txt_delivery_address.Text = ""
        txt_customer_order_phone.Text = ""
        txt_customer_reference_no.Text = ""
        txt_order_remark.Text = ""
        Combo_production_process.SelectedIndex = -1
        txt_credit_days.Text = "0"
        txt_discountAmount.Text = "0.00"
        txt_total_price.Text = "0.00"
        txt_total_priceNext.Text = "0.00"
        txt_vatAmount.Text = "0.00"
        txt_total_price_Grand.Text = "0.00"

        ' With the rows cleared, the defaults step adds back a single blank row.
        DataGridView1.Rows.Clear()

        SetOrderHeaderDefaultValues()
    End Sub

    Private Sub Run_bil_number()
        txt_customer_order_number.Text = M_pipe_global.PreviewPipeDocNo("tbl_pipe_customer_order_header", "customer_order_number", "OR", "MONTH")
    End Sub

    Private Sub txt_customer_order_number_Click(sender As Object, e As EventArgs) Handles txt_customer_order_number.Click
        ' A click previews the number again only for new orders; an edited order keeps its loaded
        ' number.
        If IsNewOrderMode() Then Run_bil_number()
    End Sub

    Private Sub txt_customer_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_customer_code.ButtonClick
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeCustomerOrder"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' If no customer row matches, the fields keep their values. A NULL credit_day becomes "0", and
    ''' the payment type is then derived from the credit days.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)
        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_customer Where customer_id='" & CUS_ID.Replace("'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then Return

        CustomerID = CInt(dt.Rows(0)("customer_id"))
        txt_customer_code.Text = dt.Rows(0)("customer_code").ToString()
        txt_customer_name.Text = dt.Rows(0)("customer_name").ToString()
        txt_customer_order_contact.Text = dt.Rows(0)("customer_contact").ToString()
        txt_delivery_address.Text = dt.Rows(0)("customer_address").ToString()
        txt_customer_order_phone.Text = dt.Rows(0)("customer_phone").ToString()
        txt_credit_days.Text = If(IsDBNull(dt.Rows(0)("credit_day")), "0", dt.Rows(0)("credit_day").ToString())
        ' For example, credit_day 30 selects Credit with the due date 30 days after the order
        ' date, while 0 or NULL selects Cash with the due date equal to the order date.
        ApplyPaymentTypeDefaultFromCreditDays()
    End Sub

    Private Sub Combo_payment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_type.SelectedIndexChanged
        If Combo_payment_type.Text = PaymentTypeCredit Then
            ' Choosing credit with no credit days reloads only the customer's credit days, and they
            ' decide the type again: a customer with zero or missing credit days is switched
            ' straight back to cash. If no customer row is found, nothing is reloaded.
            If GetCreditDays() = 0 Then LoadCustomerCreditDays()
        Else
            ' Cash has no credit period, so the days are cleared and the due date matches the
            ' order date before the state refresh.
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_customer_order_date.Value
        End If
        ' The state is refreshed before the due date is recomputed. With 15 credit days, for
        ' example, the due date becomes the order date plus 15.
        ApplyPaymentTypeState()
        CalculateAndSetDueDate()
        UpdateContextMessage()
    End Sub

    ''' <summary>
    ''' ExecuteScalar gives Nothing when no row matches, for example CustomerID 0, and DBNull when
    ''' credit_day is NULL; the Finally block closes the connection even if the query throws.
    ''' </summary>
    Private Sub LoadCustomerCreditDays()
        Dim creditDay As Object = Nothing
        Try
            M_cd.connect()
            Using cmd As New SqlClient.SqlCommand("SELECT credit_day FROM tbl_pipe_customer WHERE customer_id = @customer_id", GetActiveConnection())
                cmd.Parameters.AddWithValue("@customer_id", CustomerID)
                creditDay = cmd.ExecuteScalar()
            End Using
        Finally
            M_cd.CloseConnect()
        End Try
        If creditDay Is Nothing Then Return
        txt_credit_days.Text = If(IsDBNull(creditDay), "0", creditDay.ToString())
        ApplyPaymentTypeDefaultFromCreditDays()
    End Sub

    ''' <summary>
    ''' Setting Combo_payment_type.Text can raise SelectedIndexChanged again. In the credit branch
    ''' GetCreditDays is then above zero, so the reload is not repeated.
    ''' </summary>
    Private Sub ApplyPaymentTypeDefaultFromCreditDays()
        If GetCreditDays() > 0 Then
            Combo_payment_type.Text = PaymentTypeCredit
            CalculateAndSetDueDate()
        Else
            ' ถ้าไม่มีวันเครดิต ให้เป็นเงินสด
            Combo_payment_type.Text = PaymentTypeCash
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_customer_order_date.Value
        End If
        ApplyPaymentTypeState()
    End Sub

    Private Sub Combo_order_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_order_status.SelectedIndexChanged
        ' Only user changes are checked. Status text set in code while the combo is unfocused,
        ' such as defaults or process changes, skips the check and the message.
        If Not Combo_order_status.Focused Then Return
        ' For a new order, Completed is allowed only with the ready-for-sale process. Otherwise
        ' the status reverts to waiting, a warning is shown and the grid is left unchanged.
        If IsNewOrderMode() AndAlso Not IsReadySaleProcessSelected() AndAlso Combo_order_status.Text.Trim = OrderStatusCompleted Then
            Combo_order_status.Text = OrderStatusWaiting
            UpdateContextMessage()
            M_cd.msg_confirm("ไม่สามารถเลือกสถานะผลิตเสร็จตอนสร้างบิลใหม่ได้" & vbCrLf &
                      "ให้บันทึกเป็นรอผลิตหรือกำลังผลิตก่อน แล้วให้ระบบสรุปสถานะหลังทำใบตัด/ใบรีดเสร็จ", "แจ้งเตือน")
            Return
        End If
        ApplyOrderStatusToGridItems()
        UpdateContextMessage()
    End Sub

    Private Sub Combo_production_process_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_production_process.SelectedIndexChanged
        ' The status default runs first so the row warnings, message and grid update all see the
        ' new status.
        ApplyProductionProcessStatusDefault()
        ApplyProductionProcessComboColor()
        ApplyProductionProcessWarningToRows()
        UpdateContextMessage()
        ApplyOrderStatusToGridItems()
    End Sub

    Private Sub ApplyProductionProcessStatusDefault()
        ' Ready-for-sale forces Completed. Leaving it in a new order drops Completed back to
        ' waiting, while an edited order keeps its status.
        If IsReadySaleProcessSelected() Then
            Combo_order_status.Text = OrderStatusCompleted
        ElseIf IsNewOrderMode() AndAlso Combo_order_status.Text.Trim = OrderStatusCompleted Then
            Combo_order_status.Text = OrderStatusWaiting
        End If
        ApplyOrderStatusToGridItems()
        ' Each row's production-required state depends on the process, so every row is
        ' re-evaluated.
        RefreshProductionRequiredRows()
    End Sub

    Private Sub RefreshProductionRequiredRows()
        For Each row As DataGridViewRow In DataGridView1.Rows
            ApplyProductionRequiredForRow(row)
        Next
    End Sub

    Private Sub ApplyProductionProcessComboColor()
        Dim colors = GetProductionProcessColors(Combo_production_process.Text.Trim())
        Combo_production_process.BackColor = colors.Item1
        Combo_production_process.ForeColor = colors.Item2
        ' Invalidate forces a repaint so the owner-drawn item shows the new colours.
        Combo_production_process.Invalidate()
    End Sub

    ''' <summary>
    ''' The text goes through NormalizeProductionProcessName before matching. Item1 is the back
    ''' colour and Item2 the fore colour; unknown or blank text gets system window colours.
    ''' </summary>
    Private Function GetProductionProcessColors(processText As String) As Tuple(Of Color, Color)
        Dim processName As String = NormalizeProductionProcessName(processText)
        Select Case processName
            Case ProductionProcessRoll
                Return Tuple.Create(Color.LightPink, Color.Black)
            Case ProductionProcessCut
                Return Tuple.Create(Color.Yellow, Color.Black)
            Case ProductionProcessReadySale
                Return Tuple.Create(Color.Honeydew, Color.DarkGreen)
            Case Else
                Return Tuple.Create(SystemColors.Window, SystemColors.WindowText)
        End Select
    End Function

    Private Sub Combo_production_process_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Combo_production_process.DrawItem
        ' Index -1 is the closed box's own area. With blank text nothing is painted there;
        ' otherwise the current text is drawn in its colour.
        If e.Index < 0 AndAlso Combo_production_process.Text.Trim() = "" Then Return

        Dim processText As String = If(e.Index >= 0, Combo_production_process.Items(e.Index).ToString(), Combo_production_process.Text.Trim())
        Dim colors = GetProductionProcessColors(processText)
        Using backBrush As New SolidBrush(colors.Item1)
            e.Graphics.FillRectangle(backBrush, e.Bounds)
        End Using
        TextRenderer.DrawText(e.Graphics, processText, e.Font, e.Bounds, colors.Item2, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        e.DrawFocusRectangle()
    End Sub

    Private Sub txt_credit_days_TextChanged(sender As Object, e As EventArgs) Handles txt_credit_days.TextChanged
        ' When read-only (cash), code resetting the days to "0" does not recompute the due date;
        ' the cash paths set the due date themselves.
        If txt_credit_days.ReadOnly Then Return
        CalculateAndSetDueDate()
    End Sub

    Private Sub DateTime_customer_order_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_customer_order_date.ValueChanged
        CalculateAndSetDueDate()
    End Sub

    Private Sub txt_credit_days_Leave(sender As Object, e As EventArgs) Handles txt_credit_days.Leave
        ' Normalises what was typed: "abc" or "-5" becomes "0" and " 12 " becomes "12".
        txt_credit_days.Text = GetCreditDays().ToString()
        CalculateAndSetDueDate()
    End Sub

    Private Sub ApplyPaymentTypeState()
        Dim isCredit As Boolean = (Combo_payment_type.Text = PaymentTypeCredit)
        txt_credit_days.ReadOnly = Not isCredit
        DateTime_due_date.Enabled = isCredit

        If isCredit Then
            ' Choosing credit changes a blank or paid status to unpaid and leaves any other status
            ' alone; cash always marks the order paid.
            If Combo_payment_status.Text = "" OrElse Combo_payment_status.Text = PaymentStatusPaid Then
                Combo_payment_status.Text = PaymentStatusUnpaid
            End If
        Else
            txt_credit_days.Text = "0"
            Combo_payment_status.Text = PaymentStatusPaid
        End If
    End Sub

    Private Sub CalculateAndSetDueDate()
        ' The time part of the order date is dropped, so 30 credit days gives midnight of the date
        ' 30 days later.
        DateTime_due_date.Value = DateTime_customer_order_date.Value.Date.AddDays(GetCreditDays())
    End Sub

    Private Function GetCreditDays() As Integer
        Dim days As Integer = 0
        ' A failed parse leaves days at 0, and negative values are clamped to 0, so the result is
        ' never below zero.
        Integer.TryParse(txt_credit_days.Text.Trim(), days)
        If days < 0 Then days = 0
        Return days
    End Function

    ''' <summary>
    ''' Overwrites the status of every item row and skips placeholder rows; a blank header status
    ''' leaves the rows untouched.
    ''' </summary>
    Private Sub ApplyOrderStatusToGridItems()
        Dim orderStatus As String = Combo_order_status.Text.Trim()
        If orderStatus = "" Then Return

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            row.Cells(6).Value = orderStatus
        Next
    End Sub

    Private Function IsNewOrderMode() As Boolean
        ' Any state other than "Edit" with a positive id counts as new, including an unset
        ' FormMode.
        Return Not (FormMode = "Edit" AndAlso EditID > 0)
    End Function

    ''' <summary>
    ''' Picks the guidance text by normalised process: a ready-for-sale text, or a general text that
    ''' names the follow-up document and adds a warning when the status is Completed.
    ''' </summary>
    Private Sub UpdateContextMessage()
        If txt_ContextMessage Is Nothing Then Return

        Dim processText As String = Combo_production_process.Text.Trim()
        Dim orderStatus As String = If(Combo_order_status.Text.Trim() = "", "-", Combo_order_status.Text.Trim())
        Dim processName As String = NormalizeProductionProcessName(processText)

        If processName = ProductionProcessReadySale Then
            txt_ContextMessage.Text = "1. ใช้กรณีสินค้าพร้อมขาย ไม่ต้องเปิดใบตัด/ใบรีด" & vbCrLf &
                          "2. ระบบจะตั้งสถานะรายการเป็นผลิตเสร็จ เพื่อให้นำไปเปิดใบขายได้ทันที" & vbCrLf &
                          "3. ตรวจสอบจำนวนและราคาก่อนบันทึกออเดอร์" & vbCrLf &
                          "4. สถานะปัจจุบัน: " & orderStatus
            Return
        End If

        ' Blank and cut processes both map to the second document; only roll maps to the first.
        Dim targetDocument As String = If(processName = ProductionProcessRoll, "ใบรีด", "ใบตัด")
        Dim warningText As String = ""
        If orderStatus = OrderStatusCompleted Then
            warningText = vbCrLf & "6. คำเตือน: ใช้สถานะผลิตเสร็จเฉพาะเมื่อรายการย่อยในออเดอร์ผลิตครบแล้ว" & vbCrLf &
                          "7. ถ้ายังมีรายการรอผลิต การเลือกสถานะนี้อาจทำให้ค้นหาออเดอร์ไปเปิดใบตัด/ใบรีดต่อไม่ได้"
        End If

        txt_ContextMessage.Text = "1. เลือกกระบวนการของออเดอร์ให้ตรงกับงานที่จะนำไปทำต่อ" & vbCrLf &
                      "2. ออเดอร์นี้จะถูกนำไปเลือกที่ " & targetDocument & vbCrLf &
                      "3. ถ้ารายการสินค้าไม่ตรงกับกระบวนการ ระบบจะแสดงแถวเป็นสีแดงเพื่อให้ตรวจสอบ" & vbCrLf &
                      "4. สถานะผลิตเสร็จควรให้ระบบสรุปจากรายการย่อยหลังทำใบตัด/ใบรีดเสร็จ" & vbCrLf &
                      "5. สถานะปัจจุบัน: " & orderStatus & warningText
    End Sub

    Private Sub addNew_row(ByRef dgv As DataGridView)
        ' Rows.Add returns the index of the new row, which is then sized and marked with "..." in
        ' column 0.
        Dim newItem As Integer = dgv.Rows.Add()
        With dgv.Rows(newItem)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    Friend Sub DisableGridSort(dgv As DataGridView)
        For Each col As DataGridViewColumn In dgv.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' A row Tag must be Nothing or a Tuple(Of String, String), otherwise DirectCast throws.
    ''' Untagged rows clear _id and _name so values from a previously clicked row are not kept.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            Dim row As DataGridViewRow = .Rows(e.RowIndex)
            If row.Tag IsNot Nothing Then
                Dim tagValue = DirectCast(row.Tag, Tuple(Of String, String))
                _id = tagValue.Item1
                _name = tagValue.Item2
            Else
                _id = Nothing
                _name = Nothing
            End If

            ' The item menu opens at the mouse position only when the clicked column's header text
            ' is "...".
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim menuPos As Point = New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(menuPos)
            End If
        End With
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        If IsDownstreamEditLocked() Then
            M_cd.msg_confirm("ออเดอร์นี้ถูกนำไปใช้ต่อแล้ว ไม่สามารถเพิ่มรายการสินค้าได้", "แจ้งเตือน")
            Return
        End If
        With frmPipeProduct_search_select
            .FormMode = "frmPipeCustomerOrder"
            .SearchContext = "PipeSale"
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Adding is allowed unless the order is locked. Deleting is allowed only when unlocked and
        ' the current cell lies on an item row.
        Dim isLocked As Boolean = IsDownstreamEditLocked()
        btn_ad_item.Enabled = Not isLocked
        btn_delete_item.Enabled = False
        If isLocked Then Return

        If DataGridView1.CurrentCell Is Nothing OrElse DataGridView1.CurrentCell.RowIndex < 0 Then Return
        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        btn_delete_item.Enabled = IsItemRow(row)
    End Sub

    ''' <summary>
    ''' Renumbers rows from 1 after adds or deletes, shades columns 8, 10 and 11, fills blank item
    ''' statuses with waiting, and refreshes each row's warning and stock tooltip.
    ''' </summary>
    Friend Sub Rows_level()
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                .Rows(i).Cells(1).Value = (i + 1)
                .Rows(i).Cells(8).Style.BackColor = Color.PaleGreen
                .Rows(i).Cells(10).Style.BackColor = Color.PaleGreen
                .Rows(i).Cells(11).Style.BackColor = Color.PaleGreen

                If GetGridText(.Rows(i), 6) = "" AndAlso IsItemRow(.Rows(i)) Then
                    .Rows(i).Cells(6).Value = OrderStatusWaiting
                End If

                ApplyProductionProcessWarningToRow(.Rows(i))
                ApplyStockBalanceTooltip(.Rows(i))
            Next
        End With
        UpdateContextMessage()
    End Sub
End Class
