' Handles where a pipe-cut document's work comes from: a real customer order, or production for
' stock aimed at a chosen customer. It also resets the form, colours the source and status combos,
' and fills each input row's location combo. The order-source state lives in shared fields:
' CustomerOrderID, StockCustomerID, SelectedCustomerOrderIDs, SelectedSourceDocumentID,
' CustomerRequiredDate and LastOrderSource. ApplyOrderSourceState keeps these fields consistent
' with the text in combo_order_source. Both order loaders clear the grids, add an input picker row
' and fill output rows from eligible order items. They then refresh the output sources, row
' levels, header machine and mold, and totals, in that order.
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the location combo in cell 2 of one input row with the locations that hold stock of
    ''' the row's pipe, then picks a value. It returns without changes for a non-input row or a row
    ''' whose pipe ID is 0 or less.
    ''' </summary>
    Private Sub LoadInputStockLocationItems(row As DataGridViewRow)
        If row Is Nothing OrElse Not IsInputRow(row) Then Return

        Dim info = GetInputRowInfo(row)

        If info.PipeID <= 0 Then Return

        ' 1. เพิ่ม Alias (lct) และระบุตาราง (lct.) ให้ชัดเจน เพื่อแก้ Error สับสน Column
        ' 2. FORMAT(...) หลอก DataBind เป็น String กลายๆ ให้ยัดเข้า ComboBox ได้ง่ายแม้กำหนด Type แล้ว
        Dim selectedFromLocationID As Integer = SafeToInteger(info.LocationID)
        ' When the row already has a location, this OR clause keeps it listed even at zero
        ' balance. For example, location 7 with balance 0 still appears. With no location the
        ' clause is empty, so only positive balances are listed.
        Dim forceFromSelectedLocationSql As String = If(selectedFromLocationID > 0, " OR lct.location_id = " & selectedFromLocationID.ToString(), "")
        ' The warehouse ID comes from the balance row, or from the location when that is null. The
        ' display text is "warehouse / location (balance)", or only the location name when the
        ' warehouse name is blank. The sort puts the selected location first, then the largest
        ' balance, so Rows(0) is the preferred default below.
        M_cd.Sql = "
            SELECT
                lct.location_id,
                ISNULL(bal.warehouse_id, lct.warehouse_id) AS warehouse_id,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END
                + N' (คงเหลือ ' + FORMAT(ISNULL(bal.quantity_balance, 0), 'N0') + N')' AS location_display,
                ISNULL(bal.quantity_balance, 0) AS quantity_balance
            FROM tbl_pipe_stock_balance bal
            INNER JOIN tbl_pipe_location lct ON bal.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, lct.warehouse_id) = wh.warehouse_id
            WHERE bal.pipe_id = " & info.PipeID.ToString() & "
              AND ISNULL(lct.is_active, 1) = 1
              AND (ISNULL(bal.quantity_balance, 0) > 0" & forceFromSelectedLocationSql & ")
            ORDER BY
                CASE WHEN lct.location_id = " & selectedFromLocationID.ToString() & " THEN 0 ELSE 1 END,
                ISNULL(bal.quantity_balance, 0) DESC,
                wh.warehouse_name,
                lct.location_name
        "

        Dim locationDt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' If cell 2 is not a combo cell, the method stops here, before the warehouse map and
        ' row.Tag are touched.
        Dim locationCell = TryCast(row.Cells(2), DataGridViewComboBoxCell)
        If locationCell Is Nothing Then Return

        locationCell.ValueType = GetType(Integer) ' จำเป็นถ้า Value เป็น null
        ' The data source is set on this cell rather than on the column, so each input row carries
        ' its own location list for its own pipe.
        locationCell.DataSource = locationDt
        locationCell.ValueMember = "location_id"
        locationCell.DisplayMember = "location_display"
        locationCell.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton

        ' -----------------------------------------------------------------------
        ' [BUGFIX Error 1] เพิ่มการเก็บ Warehouse ID ของตำแหน่งทุกอันลงใน Map
        ' เพื่อให้เวลากดเลือก ComboBox ในภายหลัง ระบบจะได้ไม่ต้องถอยไปใช้ Location ของสินค้าที่บิลเก่า!
        ' -----------------------------------------------------------------------
        For Each r As DataRow In locationDt.Rows
            If IsDBNull(r("location_id")) Then Continue For
            Dim locId As Integer = CInt(r("location_id"))
            LocationWarehouseMap(locId) = If(IsDBNull(r("warehouse_id")), DBNull.Value, r("warehouse_id"))
        Next

        ' -----------------------------------------------------------------------
        ' [BUGFIX Error 2] ตรวจสอบความถูกต้องก่อน Select สกัดบิลเก่าที่จะทับ SQL Constraint
        ' -----------------------------------------------------------------------
        Dim formLocId As Integer = selectedFromLocationID

        ' A location the row already had is kept as long as the query returned it, and row.Tag is
        ' left alone. That location can be absent only if it is inactive or has no balance row for
        ' this pipe. Otherwise the first result row becomes the default: with results 12 (balance
        ' 50) and 9 (balance 20), the cell gets 12.
        If formLocId > 0 AndAlso locationDt.Select("location_id = " & formLocId.ToString()).Length > 0 Then
            row.Cells(2).Value = formLocId
        ElseIf locationDt.Rows.Count > 0 Then
            Dim defaultLocId As Integer = CInt(locationDt.Rows(0)("location_id"))
            row.Cells(2).Value = defaultLocId
            info.LocationID = defaultLocId
            ' The warehouse is taken from the same first result row, so the default location and
            ' its warehouse always come from one record.
            info.WarehouseID = If(IsDBNull(locationDt.Rows(0)("warehouse_id")), DBNull.Value, locationDt.Rows(0)("warehouse_id"))
            ' Writing info back to row.Tag keeps the stored row info in step with the new cell
            ' value. When the query returned no rows, neither the cell nor the Tag is changed.
            row.Tag = info
        End If

    End Sub
    ''' <summary>
    ''' Resets the form for a new cut document: IDs and mode, order-source references, document
    ''' number, date, default combo values, time range, and both grids. The grids are cleared and
    ''' given one picker row each before RefreshOutputSourceInputItems and CalculateTotal run, so
    ''' those two work on the fresh rows.
    ''' </summary>
    Friend Sub Clear_TextBox()
        EditID = 0 ' 1. ล้างค่า ID กลาง
        FormMode = "AddNew" ' 2. รีเซ็ตโหมดการทำงานของฟอร์มกลับเป็น "เพิ่มข้อมูลใหม่"
        SelectedSourceDocumentID = 0
        CustomerOrderID = 0
        StockCustomerID = 0
        SelectedCustomerOrderIDs.Clear()
        CustomerRequiredDate = DBNull.Value
        ' The number shown comes from PreviewPipeDocNo, given the production header table, its
        ' number column, the CUT prefix and MONTH.
        txt_production_number.Text = M_pipe_global.PreviewPipeDocNo("tbl_pipe_production_header", "production_number", "CUT", "MONTH")
        DateTime_production_date.Value = Today

        ' The source text is set only when the combo has items. ApplyOrderSourceState below also
        ' fills a blank text with the customer-order source.
        If combo_order_source.Items.Count > 0 Then
            combo_order_source.Text = OrderSourceCustomerOrder
        End If

        ' เคลียร์ "ตัวแปรส่วนกลาง" ไม่ให้เอาไอดีใบตัดไปทำบิลเก่า
        txt_customer_order_number.Text = ""
        txt_customer_name.Text = ""
        ApplyOrderSourceState(False)

        Combo_production_status.Text = "ตัดเสร็จ"
        ' The status colour is applied here directly instead of being left to the status combo's
        ' SelectedIndexChanged handler.
        ApplyProductionStatusColor()

        Combo_process_type.Text = "ตัด"

        ' Combo_machine_id ให้ restore ด้วย _SelectedIndexChanged อัตโนมัติ
        If Combo_machine_id.Items.Count > 0 Then
            Combo_machine_id.SelectedIndex = 0 ' ให้ระบบ Event เคลียร์ Mold ให้เอง
        Else
            Combo_machine_id.Text = ""
        End If

        ' Combo_mold_id ให้ระบบดัก Event ว่าช่างเลือกเครื่องไหนมา แล้วถึงให้
        If Combo_mold_id.Items.Count > 0 Then
            Combo_mold_id.SelectedIndex = 0 ' ให้ระบบ Event ซ่อมตัวเอง ดึงแป้นมาให้
        Else
            Combo_mold_id.Text = ""
        End If

        txt_operator_name.Text = ""
        txt_remark.Text = ""

        ' Start time is now and end time is exactly one hour later.
        ApplyDefaultProductionTimeRange()

        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        AddInputPickerRow()
        AddOutputPickerRow()
        RefreshOutputSourceInputItems()
        CalculateTotal()

        ' The caption and blue colour mark the confirm button as saving a new record.
        btn_confirm.Text = "บันทึกข้อมูล"
        btn_confirm.ForeColor = Color.Blue
    End Sub
    ''' <summary>
    ''' Compares the trimmed text with OrderSourceCustomerOrder. Any other text, including empty, is
    ''' treated by callers as stock mode.
    ''' </summary>
    Private Function IsCustomerOrderSource() As Boolean
        Return combo_order_source.Text.Trim() = OrderSourceCustomerOrder
    End Function

    ''' <summary>
    ''' Only a change made while the combo has focus, with rows in either grid, asks for
    ''' confirmation and may clear rows. Changes made from code, or with empty grids, only reapply
    ''' the state without clearing anything.
    ''' </summary>
    Private Sub combo_order_source_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_order_source.SelectedIndexChanged
        If IsApplyingOrderSource Then Exit Sub

        If combo_order_source.Focused AndAlso (CountInputRows() > 0 OrElse CountOutputRows() > 0) Then
            If M_cd.confirm("การเปลี่ยนแหล่งที่มาของใบตัดจะล้างรายการสินค้าเดิม ต้องการดำเนินการต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                ' The guard flag is set while the old text is restored, so the change event raised
                ' by that assignment returns at the first line instead of prompting again.
                IsApplyingOrderSource = True
                combo_order_source.Text = LastOrderSource
                IsApplyingOrderSource = False
                ' Reapplies colours, label and ID rules for the restored source, and resets
                ' LastOrderSource to it.
                ApplyOrderSourceState(False)
                Exit Sub
            End If

            ' The user confirmed, so the references and both grids are reset to picker rows under
            ' the new source.
            ApplyOrderSourceState(True)
        Else
            ApplyOrderSourceState(False)
        End If
    End Sub

    ''' <summary>
    ''' Drops every order and stock-customer reference and empties both reference text boxes. It
    ''' touches neither the grids nor the source combo.
    ''' </summary>
    Private Sub ClearOrderSourceReference()
        CustomerOrderID = 0
        StockCustomerID = 0
        SelectedCustomerOrderIDs.Clear()
        SelectedSourceDocumentID = 0
        CustomerRequiredDate = DBNull.Value
        txt_customer_order_number.Text = ""
        txt_customer_name.Text = ""
    End Sub

    ''' <summary>
    ''' Runs only for a new document, never in Edit mode or when EditID is set. It also waits until
    ''' both grids have no item rows, so references disappear only once the new bill holds no items.
    ''' </summary>
    Private Sub ClearOrderSourceReferenceIfNewBillHasNoItems()
        If FormMode = "Edit" OrElse EditID > 0 Then Exit Sub
        If CountInputRows() > 0 OrElse CountOutputRows() > 0 Then Exit Sub

        ClearOrderSourceReference()
        ApplyOrderSourceReferenceLabel()
    End Sub

    ''' <summary>
    ''' Applies the current source mode. Colour and label come first, then the ID rules, then an
    ''' optional grid reset when clearRows is True. LastOrderSource is saved last so the change
    ''' handler can later revert to it.
    ''' </summary>
    Private Sub ApplyOrderSourceState(clearRows As Boolean)
        If combo_order_source.Text.Trim() = "" AndAlso combo_order_source.Items.Count > 0 Then
            combo_order_source.Text = OrderSourceCustomerOrder
        End If

        ApplyOrderSourceColor()
        ApplyOrderSourceReferenceLabel()

        Dim useCustomerOrder As Boolean = IsCustomerOrderSource()
        ' The text box stays enabled in both modes because its button picks an order in one mode
        ' and a stock customer in the other.
        txt_customer_order_number.Enabled = True

        ' After this call, CustomerOrderID is 0 in stock mode and StockCustomerID is 0 in order
        ' mode; the text boxes are cleared when clearRows is True or a stock customer is dropped.
        If Not useCustomerOrder Then
            CustomerOrderID = 0
            CustomerRequiredDate = DBNull.Value
        Else
            ' Switching to order mode with a stock customer chosen empties the boxes that held
            ' that customer's code and name. Order text already in them is kept when no stock
            ' customer was chosen.
            If StockCustomerID > 0 Then
                txt_customer_order_number.Text = ""
                txt_customer_name.Text = ""
            End If
            StockCustomerID = 0
        End If

        ' A clearing call also drops all references and leaves each grid with only its picker row,
        ' followed by a fresh total.
        If clearRows Then
            ClearOrderSourceReference()
            DataGridView1_pipe_production_input.Rows.Clear()
            DataGridView2_pipe_production_output.Rows.Clear()
            AddInputPickerRow()
            AddOutputPickerRow()
            RefreshOutputSourceInputItems()
            CalculateTotal()
        End If

        ' Stored trimmed, matching how the text is compared everywhere else.
        LastOrderSource = combo_order_source.Text.Trim()
    End Sub

    ''' <summary>
    ''' The label and tooltip switch so the same text box reads as an order reference in order mode
    ''' and as a target customer in stock mode.
    ''' </summary>
    Private Sub ApplyOrderSourceReferenceLabel()
        If IsCustomerOrderSource() Then
            lbl_customer_order_number.Text = "อ้างอิง Order :"
            txt_customer_order_number.ToolTip = "เลือกใบออเดอร์ลูกค้าจริงที่นำมาเข้ากระบวนการตัด"
        Else
            lbl_customer_order_number.Text = "ลูกค้าเป้าหมาย :"
            txt_customer_order_number.ToolTip = "เลือกลูกค้าเป้าหมายสำหรับผลิตเข้าเก็บสต็อก ยังไม่ใช่ใบออเดอร์จริง"
        End If
    End Sub

    ''' <summary>
    ''' Sets the colours of the closed combo from the current source text, then invalidates it so it
    ''' repaints at once.
    ''' </summary>
    Private Sub ApplyOrderSourceColor()
        Dim colors = GetOrderSourceColors(combo_order_source.Text.Trim())
        combo_order_source.BackColor = colors.Item1
        combo_order_source.ForeColor = colors.Item2
        combo_order_source.Invalidate()
    End Sub

    ''' <summary>
    ''' Returns the pair (background, foreground): yellow on black for a customer order, light pink
    ''' on black for stock, and system window colours for any other text.
    ''' </summary>
    Private Function GetOrderSourceColors(orderSource As String) As Tuple(Of Color, Color)
        Select Case orderSource
            Case OrderSourceCustomerOrder
                Return Tuple.Create(Color.Yellow, Color.Black)
            Case OrderSourceStock
                Return Tuple.Create(Color.LightPink, Color.Black)
            Case Else
                Return Tuple.Create(SystemColors.Window, SystemColors.WindowText)
        End Select
    End Function

    ''' <summary>
    ''' Each list entry is painted in the colours of its own source, so the open list previews both
    ''' modes. An index below zero means the edit area, which uses the combo's text and draws
    ''' nothing when that text is empty.
    ''' </summary>
    Private Sub combo_order_source_DrawItem(sender As Object, e As DrawItemEventArgs) Handles combo_order_source.DrawItem
        If e.Index < 0 AndAlso combo_order_source.Text.Trim() = "" Then Exit Sub

        Dim itemText As String = If(e.Index >= 0, combo_order_source.Items(e.Index).ToString(), combo_order_source.Text.Trim())
        Dim colors = GetOrderSourceColors(itemText)

        ' The brush is disposed by Using after every item is drawn, so repeated paints do not
        ' accumulate brushes.
        Using bgBrush As New SolidBrush(colors.Item1)
            e.Graphics.FillRectangle(bgBrush, e.Bounds)
        End Using

        TextRenderer.DrawText(e.Graphics, itemText, e.Font, e.Bounds, colors.Item2, TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' This form always targets the CUT process group; the code and name are handed to the order
    ''' search dialog before it opens.
    ''' </summary>
    Private Function GetSelectedProductionProcessGroupCode() As String
        Return "CUT"
    End Function

    Private Function GetSelectedProductionProcessGroupName() As String
        Return "งานตัด (RAW/CUT)"
    End Function

    Private Sub ApplyDefaultProductionTimeRange()
        Dim startDateTime As Date = Now
        DateTime_start_time.Value = startDateTime
        DateTime_end_time.Value = startDateTime.AddHours(1)
    End Sub

    Private Sub Combo_production_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_production_status.SelectedIndexChanged
        ApplyProductionStatusColor()
    End Sub

    Private Sub ApplyProductionStatusColor()
        Dim colors = GetProductionStatusColors(Combo_production_status.Text.Trim())
        Combo_production_status.BackColor = colors.Item1
        Combo_production_status.ForeColor = colors.Item2
        Combo_production_status.Invalidate()
    End Sub

    ''' <summary>
    ''' Three known status texts get their own colour pairs; any other text falls back to system
    ''' window colours, as in GetOrderSourceColors.
    ''' </summary>
    Private Function GetProductionStatusColors(statusText As String) As Tuple(Of Color, Color)
        Select Case statusText
            Case "ตัดเสร็จ"
                Return Tuple.Create(Color.LightGreen, Color.DarkGreen)
            Case "รอตัด"
                Return Tuple.Create(Color.MistyRose, Color.Red)
            Case "ยกเลิก"
                Return Tuple.Create(Color.Gainsboro, Color.DimGray)
            Case Else
                Return Tuple.Create(SystemColors.Window, SystemColors.WindowText)
        End Select
    End Function

    ''' <summary>
    ''' Same drawing scheme as the order-source combo, using the status colour map.
    ''' </summary>
    Private Sub Combo_production_status_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Combo_production_status.DrawItem
        If e.Index < 0 AndAlso Combo_production_status.Text.Trim() = "" Then Exit Sub

        Dim itemText As String = If(e.Index >= 0, Combo_production_status.Items(e.Index).ToString(), Combo_production_status.Text.Trim())
        Dim colors = GetProductionStatusColors(itemText)

        Using bgBrush As New SolidBrush(colors.Item1)
            e.Graphics.FillRectangle(bgBrush, e.Bounds)
        End Using

        TextRenderer.DrawText(e.Graphics, itemText, e.Font, e.Bounds, colors.Item2, TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' In stock mode the modal customer search opens with FormMode "frmPipeCutStock". In order mode
    ''' the order search opens with the CUT group code and name set first. Both dialogs are shared
    ''' My.Forms instances owned by this form.
    ''' </summary>
    Private Sub txt_customer_order_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_order_number.ButtonClick
        If Not IsCustomerOrderSource() Then
            My.Forms.frmPipeCustomer_search_select.FormMode = "frmPipeCutStock"
            My.Forms.frmPipeCustomer_search_select.ShowDialog(Me)
        Else
            My.Forms.frmPipeCustomerOrder_search_select.TargetProductionProcessGroupCode = GetSelectedProductionProcessGroupCode()
            My.Forms.frmPipeCustomerOrder_search_select.TargetProductionProcessGroupName = GetSelectedProductionProcessGroupName()
            My.Forms.frmPipeCustomerOrder_search_select.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Takes the ID as text. Non-numeric text or a value of 0 or less returns silently: "15"
    ''' proceeds, "abc" or "0" does nothing. Only customers whose is_active is 1 or null are
    ''' accepted.
    ''' </summary>
    Friend Sub SelectStockCustomer(customerIDValue As String)
        Dim parsedCustomerID As Integer = 0
        If Not Integer.TryParse(customerIDValue, parsedCustomerID) OrElse parsedCustomerID <= 0 Then Exit Sub

        M_cd.Sql = "
            SELECT TOP(1)
                customer_id,
                ISNULL(customer_code, N'') AS customer_code,
                ISNULL(customer_name, N'') AS customer_name
            FROM tbl_pipe_customer
            WHERE customer_id = '" & parsedCustomerID.ToString() & "'
              AND ISNULL(is_active, 1) = 1
        "
        Dim customerDt As DataTable = M_cd.cmd_excuteTeDataTable()

        If customerDt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลลูกค้าที่เลือก หรือสถานะลูกค้าถูกปิดใช้งาน", "แจ้งเตือน")
            Exit Sub
        End If

        ' Picking a stock customer clears the order ID and required date but leaves the grids and
        ' the source combo unchanged.
        StockCustomerID = CInt(customerDt.Rows(0)("customer_id"))
        CustomerOrderID = 0
        CustomerRequiredDate = DBNull.Value
        ' In stock mode the reference box shows the customer code, not an order number.
        txt_customer_order_number.Text = customerDt.Rows(0)("customer_code").ToString()
        txt_customer_name.Text = customerDt.Rows(0)("customer_name").ToString()
    End Sub

    Friend Sub LoadCustomerOrderItem(customerOrderIDValue As Integer, customerOrderItemIDValue As Integer)
        ' Wraps the single item ID in a one-element list and goes through the multi-item loader,
        ' which finds the order from the item itself.
        LoadCustomerOrderItems(New List(Of Integer) From {customerOrderItemIDValue})
    End Sub

    ''' <summary>
    ''' A positive item ID is routed to the item loader. Otherwise the order header is read by its
    ''' ID. When no header is found, a warning is shown and nothing on the form changes.
    ''' </summary>
    Friend Sub LoadCustomerOrder(customerOrderIDValue As Integer, Optional customerOrderItemIDValue As Integer = 0)
        If customerOrderItemIDValue > 0 Then
            LoadCustomerOrderItems(New List(Of Integer) From {customerOrderItemIDValue})
            Exit Sub
        End If

        M_cd.Sql = "
            SELECT TOP(1)
                ord.customer_order_id,
                ord.customer_order_number,
                ord.required_date,
                ISNULL(cus.customer_name, N'') AS customer_name
            FROM tbl_pipe_customer_order_header ord
            LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
            WHERE ord.customer_order_id = '" & customerOrderIDValue.ToString() & "'
        "
        Dim customerDt As DataTable = M_cd.cmd_excuteTeDataTable()

        If customerDt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบออเดอร์ลูกค้าที่เลือก !", "แจ้งเตือน")
            Exit Sub
        End If

        CustomerOrderID = customerOrderIDValue
        SelectedCustomerOrderIDs.Clear()
        SelectedCustomerOrderIDs.Add(customerOrderIDValue)
        CustomerRequiredDate = If(IsDBNull(customerDt.Rows(0)("required_date")), DBNull.Value, customerDt.Rows(0)("required_date"))
        SelectedSourceDocumentID = customerOrderIDValue
        ' This runs after the IDs are set. If it raises the change event, the unfocused combo
        ' means no prompt, and order mode keeps CustomerOrderID.
        combo_order_source.Text = OrderSourceCustomerOrder
        txt_customer_order_number.Text = customerDt.Rows(0)("customer_order_number").ToString()
        txt_customer_name.Text = customerDt.Rows(0)("customer_name").ToString()

        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        AddInputPickerRow()

        ' The item ID here is always 0 because positive IDs left earlier, so every eligible item
        ' of the order is loaded. A picker row is added only when none qualified.
        LoadCustomerOrderOutputRows(customerOrderIDValue, customerOrderItemIDValue, Nothing)
        If CountOutputRows() = 0 Then
            AddOutputPickerRow()
        End If

        ' Runs only after the output rows exist, in the same order as in LoadCustomerOrderItems.
        RefreshOutputSourceInputItems()
        Rows_level()
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Loads chosen items that may span several orders. A null or empty list only warns. Duplicate
    ''' IDs are removed before the query, which returns one row per distinct order header.
    ''' </summary>
    Friend Sub LoadCustomerOrderItems(customerOrderItemIDs As List(Of Integer))
        If customerOrderItemIDs Is Nothing OrElse customerOrderItemIDs.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการสินค้าในออเดอร์ที่ต้องการนำเข้าใบตัด !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim itemIDs As String = String.Join(",", customerOrderItemIDs.Distinct().Select(Function(id) id.ToString()).ToArray())
        M_cd.Sql = "
            SELECT DISTINCT
                ord.customer_order_id,
                ord.customer_order_number,
                ord.required_date,
                ord.customer_id,
                ISNULL(cus.customer_name, N'') AS customer_name
            FROM tbl_pipe_customer_order_item itm
            INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
            WHERE itm.customer_order_item_id IN (" & itemIDs & ")
            ORDER BY ord.customer_order_id
        "
        Dim customerDt As DataTable = M_cd.cmd_excuteTeDataTable()

        If customerDt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลรายการออเดอร์ลูกค้าที่เลือก !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Every order must share the first row's customer, with a null customer counted as 0. One
        ' mismatch shows a warning and leaves the form unchanged.
        Dim firstCustomerID As Integer = If(IsDBNull(customerDt.Rows(0)("customer_id")), 0, CInt(customerDt.Rows(0)("customer_id")))
        For Each dr As DataRow In customerDt.Rows
            Dim rowCustomerID As Integer = If(IsDBNull(dr("customer_id")), 0, CInt(dr("customer_id")))
            If rowCustomerID <> firstCustomerID Then
                M_cd.msg_confirm("ใบตัด 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
                Exit Sub
            End If
        Next

        ' The primary order ID and required date come from the lowest order ID, because of the
        ' ORDER BY. SelectedCustomerOrderIDs keeps every distinct order.
        CustomerOrderID = CInt(customerDt.Rows(0)("customer_order_id"))
        SelectedCustomerOrderIDs.Clear()

        Dim orderNumbers As New List(Of String)
        For Each dr As DataRow In customerDt.Rows
            Dim orderID As Integer = CInt(dr("customer_order_id"))
            If Not SelectedCustomerOrderIDs.Contains(orderID) Then
                SelectedCustomerOrderIDs.Add(orderID)
            End If

            Dim orderNumber As String = dr("customer_order_number").ToString()
            If Not orderNumbers.Contains(orderNumber) Then
                orderNumbers.Add(orderNumber)
            End If
        Next

        CustomerRequiredDate = If(IsDBNull(customerDt.Rows(0)("required_date")), DBNull.Value, customerDt.Rows(0)("required_date"))
        SelectedSourceDocumentID = CustomerOrderID
        combo_order_source.Text = OrderSourceCustomerOrder
        ' Distinct order numbers are shown comma-joined, for example "A1, B2" for items from two
        ' orders.
        txt_customer_order_number.Text = String.Join(", ", orderNumbers.ToArray())
        txt_customer_name.Text = customerDt.Rows(0)("customer_name").ToString()

        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        AddInputPickerRow()

        ' The original list is passed on, and its duplicates are removed again when the filter is
        ' built.
        LoadCustomerOrderOutputRows(0, 0, customerOrderItemIDs)
        If CountOutputRows() = 0 Then
            AddOutputPickerRow()
        End If

        RefreshOutputSourceInputItems()
        Rows_level()
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' The filter is chosen in this order: the item list, then a single item, then the whole order.
    ''' Only items whose order's process contains the Thai cut keyword or CUT (any case), with a
    ''' positive quantity and a pending status, are returned.
    ''' </summary>
    Private Sub LoadCustomerOrderOutputRows(customerOrderIDValue As Integer, Optional customerOrderItemIDValue As Integer = 0, Optional customerOrderItemIDs As List(Of Integer) = Nothing)
        Dim filterSql As String = ""

        If customerOrderItemIDs IsNot Nothing AndAlso customerOrderItemIDs.Count > 0 Then
            filterSql = "itm.customer_order_item_id IN (" & String.Join(",", customerOrderItemIDs.Distinct().Select(Function(id) id.ToString()).ToArray()) & ")"
        ElseIf customerOrderItemIDValue > 0 Then
            filterSql = "itm.customer_order_item_id = '" & customerOrderItemIDValue.ToString() & "'"
        Else
            filterSql = "itm.customer_order_id = '" & customerOrderIDValue.ToString() & "'"
        End If

        ' The required quantity falls back to the ordered quantity when it is null or 0: required
        ' 0 and ordered 40 gives 40. The actual weight falls back to the standard weight when it
        ' is null or 0, and defects start at 0.
        M_cd.Sql = "
            SELECT
                ord.customer_order_id,
                ord.customer_order_number,
                itm.customer_order_item_id,
                itm.pipe_id,
                CASE
                    WHEN ISNULL(itm.production_required, 0) > 0 THEN ISNULL(itm.production_required, 0)
                    ELSE ISNULL(itm.quantity_ordered, 0)
                END AS production_required,
                CAST(0 AS DECIMAL(18,2)) AS pipe_defective,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance,
                prd.location_id,
                lct.warehouse_id,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage
            FROM tbl_pipe_customer_order_item itm
            INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE " & filterSql & "
              AND (ISNULL(ord.production_process, N'') LIKE N'%ตัด%' OR UPPER(ISNULL(ord.production_process, N'')) LIKE N'%CUT%')
              AND (ISNULL(itm.production_required, 0) > 0 OR ISNULL(itm.quantity_ordered, 0) > 0)
              AND ISNULL(itm.item_status, N'') IN (N'รอผลิต', N'" & "รอผลิต".Replace("'", "''") & "')
            ORDER BY itm.customer_order_item_id
        "
        Dim itemDt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Each item is first offered to TryApplyTransformFromCustomerOrderItem with "CUT". A plain
        ' output row is added only when that returns False, and rows follow ascending item ID.
        For Each dr As DataRow In itemDt.Rows
            If TryApplyTransformFromCustomerOrderItem(dr, "CUT") Then Continue For
            AddCustomerOrderOutputRow(dr, 0, Nothing)
        Next
    End Sub

End Class
