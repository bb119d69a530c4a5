' Sets up the pipe sale/issue form and its item grid, and keeps each grid row's stock-location
' choice in line with live stock balances. On load the header editors are locked, the combos and
' grid columns are configured, and the form either loads an existing sale or resets to a blank new
' one. Each grid row carries a SaleItemTag in its Tag; the location cell in column 7 is rebuilt
' per row from a query on the row's pipe. Changes the user makes in that cell are written back
' into the tag with its location and warehouse IDs. Customer-reference writes made by code are
' told apart from user typing through two shared flags.
Imports ElvoVio._0._0.M_pipe_production_process
Imports Telerik.Reporting.Processing
Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPipeSale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Runs again inside SetupForm; calling it here as well locks the header editors before
        ' anything else is set up.
        ApplyHeaderButtonEditTextLock()
        XtraTabControl1.SelectedTabPage = XtraTabPage1
        ' SetupForm writes its own guidance text into txt_ContextMessage, so the text set on the
        ' next lines must come after it or it would be overwritten.
        SetupForm()

        txt_ContextMessage.Text = GetSaleContextMessage()
        txt_ContextMessage.Text &= vbCrLf & "4. ใบขาย 1 ใบเลือกแหล่งอ้างอิงได้ทางเดียวเท่านั้น: ออเดอร์ลูกค้า หรือ ใบเสนอราคา" &
                                   vbCrLf & "5. หากเปลี่ยนแหล่งอ้างอิง ระบบจะถามยืนยันและล้างรายการเดิมก่อน เพื่อป้องกันรายการปนกัน"

        ' Both checks are needed: a form in "Edit" mode with no positive EditID falls through to
        ' Clear_TextBox, which switches FormMode back to "AddNew".
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadSaleForEdit(EditID)
        Else
            Clear_TextBox()
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed guidance text that Load shows, with vbCrLf between lines; Load then appends
    ''' two more numbered lines to it.
    ''' </summary>
    Private Function GetSaleContextMessage() As String
        Return "1. ใบขาย/เบิก (IS) ใช้รวบรวมรายการที่จะส่งมอบหรือเบิกสินค้า" & vbCrLf &
               "2. ขั้นตอนนี้เป็นจุดตัดสต็อกจริง เมื่อสถานะใบขายไม่ใช่ร่างหรือยกเลิก" & vbCrLf &
               "3. 1 ใบขาย/เบิก สามารถมีหลายรายการสินค้าได้ แต่ต้องเป็นลูกค้ารายเดียวกัน" & vbCrLf &
               "4. จำนวนขาย/เบิกปรับเกินออเดอร์ได้: ขายครบหรือเกินจะปิดส่งมอบ ขายขาดจะคงยอดไว้เปิดใบขายถัดไป" & vbCrLf &
               "5. 1 ใบขาย/เบิก สามารถทยอยออก IV ได้หลายใบจนกว่าจะครบจำนวน" & vbCrLf &
               "เงื่อนไข" & vbCrLf &
               "1. ถ้าใบขายถูกนำไปออก IV แล้ว ระบบจะล็อกลูกค้า อ้างอิงออเดอร์ สถานะ และรายการสินค้า" & vbCrLf &
               "2. หากต้องการแก้จำนวนหลังออก IV แล้ว ให้ตรวจสอบ/ยกเลิก IV ที่เกี่ยวข้องก่อน" & vbCrLf &
               "3. รายการที่ออก IV ครบแล้ว จะไม่สามารถนำไปออก IV ซ้ำได้"
    End Function

    Private Sub SetCustomerReferenceNumber(value As String,
                                           Optional preserveUserValue As Boolean = False)
        ' With preserveUserValue set, a reference the user has typed is kept and the new value is
        ' dropped; without it the value is always written.
        If preserveUserValue AndAlso CustomerReferenceEdited Then Return

        ' Raised while writing so CustomerReference_TextChanged ignores this change; the Finally
        ' block lowers it even if setting Text throws, so later user edits are still noticed.
        SettingCustomerReference = True
        Try
            txt_customer_reference_no.Text = value
            ' Reset after the write because the text now comes from code, not from the user.
            CustomerReferenceEdited = False
        Finally
            SettingCustomerReference = False
        End Try
    End Sub

    Private Sub CustomerReference_TextChanged(sender As Object,
                                              e As EventArgs) Handles txt_customer_reference_no.TextChanged
        ' Only changes made outside SetCustomerReferenceNumber mark the reference as user-edited.
        If SettingCustomerReference Then Return

        CustomerReferenceEdited = True
    End Sub


    Private Sub SetupForm()
        txt_WeightActual_total.ReadOnly = True
        txt_customer_reference_no.ReadOnly = False
        txt_customer_reference_no.MaxLength = 500

        ' The status list and the grid's status column use the same
        ' GetPipeSaleStatusDisplayItems(False) items, so their display values match.
        SetupComboBox(Combo_sale_status, GetPipeSaleStatusDisplayItems(False))
        SetupComboBox(Combo_payment_type, New Object() {PaymentTypeCash, PaymentTypeCredit})
        SetupComboBox(Combo_payment_status, New Object() {PaymentStatusUnpaid, PaymentStatusPaid})

        ApplyHeaderButtonEditTextLock()
        SetupGrid()

        ' Load replaces this text with GetSaleContextMessage plus two extra lines.
        txt_ContextMessage.Text = "คำแนะนำ" & vbCrLf &
                                  "1. ใบขาย/เบิกสินค้า (IS) เป็นจุดตัดสต็อกจริง" & vbCrLf &
                                  "2. สถานะร่างหรือยกเลิกจะไม่ตัดสต็อก ส่วนสถานะใช้งานจะตัดสต็อกตามรายการ" & vbCrLf &
                                  "3. 1 ใบขายสามารถมีหลายรายการสินค้าได้" & vbCrLf &
                                  "4. ภายหลัง 1 ใบขายสามารถทยอยออก IV ได้หลายใบ"
    End Sub

    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        ' DropDownList stops free typing, so these combos only hold the values added above.
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub ApplyHeaderButtonEditTextLock()
        SetButtonEditTextEntryLocked(txt_sale_number, True)
        SetButtonEditTextEntryLocked(txt_quotation_number, True)
        SetButtonEditTextEntryLocked(txt_customer_order_number, True)
        SetButtonEditTextEntryLocked(txt_customer_code, True)
    End Sub

    ''' <summary>
    ''' Sets ReadOnly on both the control and its Properties and hides the text box, so the value
    ''' can only change through code while the editor's buttons remain.
    ''' </summary>
    Private Sub SetButtonEditTextEntryLocked(editor As DevExpress.XtraEditors.ButtonEdit,
                                             locked As Boolean)
        If editor Is Nothing Then Return

        editor.ReadOnly = locked
        editor.Properties.ReadOnly = locked
        editor.Properties.TextEditStyle = If(locked,
                                             DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor,
                                             DevExpress.XtraEditors.Controls.TextEditStyles.Standard)
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .ReadOnly = False
            ' Every column is made editable first; the lines below then lock or colour the ones
            ' that need it, so this loop must stay ahead of them.
            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = False
            Next

            .Columns(1).ReadOnly = True


            .Columns(8).DefaultCellStyle.BackColor = Color.LightYellow


            ' With user-added rows turned off, new rows come only from code such as AddBlankRow.
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            SetupLocationColumn()

            ' TryCast leaves the status items unset if column 6 is not a combo column, instead of
            ' failing.
            Dim statusColumn = TryCast(.Columns(6), DataGridViewComboBoxColumn)
            If statusColumn IsNot Nothing Then
                statusColumn.Items.Clear()
                statusColumn.Items.AddRange(GetPipeSaleStatusDisplayItems(False))
                statusColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            End If

            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = False
            .Columns(3).DefaultCellStyle.BackColor = Color.PaleGreen

            .Columns(4).ReadOnly = False
            .Columns(4).DefaultCellStyle.BackColor = Color.PaleGreen


            .Columns(7).ReadOnly = False
            .Columns(7).DefaultCellStyle.BackColor = Color.PaleGreen

            ' The status column is locked, greyed and hidden, so its value is set only by code.
            .Columns(6).ReadOnly = True
            .Columns(6).DefaultCellStyle.BackColor = Color.Gainsboro


            .Columns(6).Visible = False

            ' Actual total weight is shown but read-only.
            .Columns(5).HeaderText = "น้ำหนักรวมจริง(กก.)"
            .Columns(5).ReadOnly = True
            .Columns(5).DefaultCellStyle.BackColor = Color.Gainsboro

            .Columns(12).ReadOnly = True

            .Columns(9).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(10).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(11).DefaultCellStyle.BackColor = Color.PaleGreen
            ' Column 11 gets the editable colour but is hidden.
            .Columns(11).Visible = False

            DisableGridSort(DataGridView1)

        End With
    End Sub

    ''' <summary>
    ''' Leaves the column without a shared list; each row gets its own combo cell bound to that
    ''' pipe's balances in LoadSaleStockLocationItems. Integer ValueType matches location_id.
    ''' </summary>
    Private Sub SetupLocationColumn()
        Dim locationColumn = TryCast(DataGridView1.Columns(7), DataGridViewComboBoxColumn)
        If locationColumn Is Nothing Then Return

        locationColumn.DataSource = Nothing
        locationColumn.ValueType = GetType(Integer)
        locationColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton

    End Sub

    ''' <summary>
    ''' Returns the locations that hold stock of one pipe, with display text and balance. For pipeID
    ''' &lt;= 0 the WHERE 1 = 0 query gives an empty table with the same four columns, so callers
    ''' always see the same schema.
    ''' </summary>
    Private Function GetLocationLookupTable(pipeID As Integer,
                                             currentLocationID As Integer) As DataTable
        If pipeID <= 0 Then
            M_cd.Sql = "
                SELECT
                    CAST(NULL AS INT) AS location_id,
                    CAST(NULL AS INT) AS warehouse_id,
                    CAST(N'' AS NVARCHAR(300)) AS location_display,
                    CAST(0 AS DECIMAL(18,2)) AS quantity_balance
                WHERE 1 = 0
            "
        Else
            ' Lets the row's current location stay in the list even when its balance is zero; e.g.
            ' currentLocationID 5 adds " OR loc.location_id = 5". Because of the INNER JOIN, it
            ' still needs a balance row for this pipe.
            Dim currentLocationCondition As String = If(
                currentLocationID > 0,
                " OR loc.location_id = " & currentLocationID.ToString,
                "")

            ' Display text joins the warehouse and location names with " / " when both are
            ' present, otherwise uses whichever is present, then adds the balance formatted with
            ' N0. Missing is_active counts as active. Rows sort with the current location first,
            ' then the largest balance, then by name; with currentLocationID 0 the CASE puts every
            ' row in rank 1.
            M_cd.Sql = "
            SELECT
                loc.location_id,
                ISNULL(bal.warehouse_id, loc.warehouse_id) AS warehouse_id,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') <> N'' AND ISNULL(loc.location_name, N'') <> N''
                        THEN wh.warehouse_name + N' / ' + loc.location_name
                    ELSE COALESCE(NULLIF(loc.location_name, N''), NULLIF(wh.warehouse_name, N''), N'')
                END + N' (เหลือ ' + FORMAT(ISNULL(bal.quantity_balance, 0), 'N0') + N')' AS location_display,
                ISNULL(bal.quantity_balance, 0) AS quantity_balance
            FROM tbl_pipe_stock_balance bal
            INNER JOIN tbl_pipe_location loc ON bal.location_id = loc.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, loc.warehouse_id) = wh.warehouse_id
            WHERE bal.pipe_id = " & pipeID.ToString & "
              AND ISNULL(loc.is_active, 1) = 1
              AND (ISNULL(bal.quantity_balance, 0) > 0" & currentLocationCondition & ")
            ORDER BY
                CASE WHEN loc.location_id = " & currentLocationID.ToString & " THEN 0 ELSE 1 END,
                ISNULL(bal.quantity_balance, 0) DESC,
                wh.warehouse_name,
                loc.location_name
        "
        End If

        Return M_cd.cmd_excuteTeDataTable()
    End Function

    ''' <summary>
    ''' Rebuilds column 7 of one row as a combo cell for its pipe and picks a location, keeping the
    ''' tag's LocationID and WarehouseID in step with what the cell shows.
    ''' </summary>
    Private Sub LoadSaleStockLocationItems(row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim itemTag = TryCast(row.Tag, SaleItemTag)
        ' A row with no tag or no pipe gets a plain empty text cell, not a combo.
        If itemTag Is Nothing OrElse itemTag.PipeID <= 0 Then
            SetEmptyLocationCell(row)
            Return
        End If

        Try
            Dim locationTable = GetLocationLookupTable(itemTag.PipeID, itemTag.LocationID)

            ' No location holds this pipe, so the tag's location is cleared and the cell shows the
            ' no-stock warning.
            If locationTable Is Nothing OrElse locationTable.Rows.Count = 0 Then
                itemTag.LocationID = 0
                itemTag.WarehouseID = 0
                SetNoStockLocationCell(row)
                Return
            End If

            ' A new cell per row is needed because each pipe has its own list of locations and
            ' balances.
            Dim locationCell As New DataGridViewComboBoxCell
            locationCell.ValueType = GetType(Integer)
            locationCell.DataSource = locationTable
            locationCell.ValueMember = "location_id"
            locationCell.DisplayMember = "location_display"
            locationCell.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
            ' After the swap, if the row holds more cells than the grid has columns, the cell at
            ' index 8 is removed so the counts match again.
            row.Cells(7) = locationCell : If row.Cells.Count > row.DataGridView.ColumnCount Then row.Cells.RemoveAt(8)

            row.Cells(7).Style.BackColor = Color.PaleGreen
            row.Cells(7).Style.ForeColor = DataGridView1.DefaultCellStyle.ForeColor
            row.Cells(7).ToolTipText = ""

            ' Keeps the tag's location only when it is still in the returned list.
            If itemTag.LocationID > 0 AndAlso locationTable.Select("location_id = " & itemTag.LocationID.ToString).Length > 0 Then
                row.Cells(7).Value = itemTag.LocationID
            ElseIf itemTag.RequireExplicitLocation Then
                itemTag.LocationID = 0
                itemTag.WarehouseID = 0
                row.Cells(7).Value = Nothing
                row.Cells(7).ToolTipText = "กรุณาเลือกสถานที่เก็บสำหรับแถวที่เพิ่มใหม่"
            Else
                ' Defaults to the first row, which by the query's ordering is the current location
                ' or else the largest balance; e.g. rows (12, balance 40) and (7, balance 10) pick
                ' location 12.
                itemTag.LocationID = CInt(locationTable.Rows(0)("location_id"))
                itemTag.WarehouseID = If(IsDBNull(locationTable.Rows(0)("warehouse_id")), 0, CInt(locationTable.Rows(0)("warehouse_id")))
                row.Cells(7).Value = itemTag.LocationID
            End If
        Catch ex As Exception
            SetEmptyLocationCell(row)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub SetEmptyLocationCell(row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim locationCell As New DataGridViewTextBoxCell
        locationCell.Value = ""
        row.Cells(7) = locationCell : If row.Cells.Count > row.DataGridView.ColumnCount Then row.Cells.RemoveAt(8)
        row.Cells(7).Style.BackColor = Color.White
        row.Cells(7).Style.ForeColor = DataGridView1.DefaultCellStyle.ForeColor
        row.Cells(7).ToolTipText = ""
    End Sub

    ''' <summary>
    ''' Used when the pipe has no stock anywhere; the red text cell and tooltips on columns 2, 4 and
    ''' 7 tell the user to receive stock first.
    ''' </summary>
    Private Sub SetNoStockLocationCell(row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim toolTip As String = "สินค้านี้ยังไม่มีจำนวนคงเหลือในระบบ กรุณารับเข้าสินค้าก่อนจึงจะขาย/ออก IV ได้"
        Dim locationCell As New DataGridViewTextBoxCell
        locationCell.Value = "ไม่มีสต็อกคงเหลือ"
        row.Cells(7) = locationCell : If row.Cells.Count > row.DataGridView.ColumnCount Then row.Cells.RemoveAt(8)
        row.Cells(7).Style.BackColor = Color.MistyRose
        row.Cells(7).Style.ForeColor = Color.Red
        row.Cells(7).ToolTipText = toolTip
        row.Cells(2).ToolTipText = toolTip
        row.Cells(4).ToolTipText = toolTip
    End Sub

    ''' <summary>
    ''' Looks up a location's warehouse in the database; returns 0 for a non-positive ID, a missing
    ''' location or a NULL warehouse.
    ''' </summary>
    Private Function GetWarehouseIDByLocationID(locationID As Integer) As Integer
        If locationID <= 0 Then Return 0

        M_cd.Sql = "
            SELECT TOP (1) ISNULL(warehouse_id, 0) AS warehouse_id
            FROM tbl_pipe_location
            WHERE location_id = " & locationID.ToString
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then Return 0
        Return CInt(dt.Rows(0)("warehouse_id"))
    End Function

    ''' <summary>
    ''' Copies the location chosen in column 7 back into the row's SaleItemTag. A text cell, such as
    ''' the no-stock one, fails TryParse and counts as no choice.
    ''' </summary>
    Private Sub ApplyLocationFromGrid(row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim itemTag = TryCast(row.Tag, SaleItemTag)
        If itemTag Is Nothing Then Return

        Dim selectedLocationID As Integer = 0
        If row.Cells(7).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(7).Value) Then
            Integer.TryParse(row.Cells(7).Value.ToString, selectedLocationID)
        End If

        If selectedLocationID <= 0 Then
            ' A row waiting for a merge after a quantity edit must have its location chosen again,
            ' so location, warehouse and pipe stage are cleared.
            If itemTag.MergeAfterQuantityEdit Then
                itemTag.RequireExplicitLocation = True
                itemTag.LocationID = 0
                itemTag.WarehouseID = 0
                itemTag.PipeStage = DBNull.Value
                Return
            End If

            ' Otherwise an empty cell does not overwrite a location the tag already holds.
            If itemTag.LocationID > 0 Then Return

            itemTag.LocationID = 0
            itemTag.WarehouseID = 0
            Return
        End If

        itemTag.LocationID = selectedLocationID
        itemTag.RequireExplicitLocation = False
        ' The warehouse comes from the cell's bound table, so no database call is made here.
        itemTag.WarehouseID = GetWarehouseIDFromLocationCell(row, selectedLocationID)
    End Sub

    ''' <summary>
    ''' Finds the warehouse of a location in the table bound to the row's combo cell. Returns 0 when
    ''' the cell is not a combo, has no such table or column, has no matching row, or the warehouse
    ''' is NULL.
    ''' </summary>
    Private Function GetWarehouseIDFromLocationCell(row As DataGridViewRow,
                                                    locationID As Integer) As Integer
        If row Is Nothing OrElse locationID <= 0 Then Return 0

        Dim locationCell = TryCast(row.Cells(7), DataGridViewComboBoxCell)
        If locationCell Is Nothing Then Return 0

        Dim locationTable = TryCast(locationCell.DataSource, DataTable)
        If locationTable Is Nothing OrElse Not locationTable.Columns.Contains("warehouse_id") Then Return 0

        Dim locationRows = locationTable.Select("location_id = " & locationID.ToString)
        If locationRows.Length = 0 OrElse IsDBNull(locationRows(0)("warehouse_id")) Then Return 0

        Return CInt(locationRows(0)("warehouse_id"))
    End Function
    ''' <summary>
    ''' Chooses the item name by priority: a non-blank item_product_name, then pipe_size, then
    ''' pipe_name. E.g. blank item_product_name with pipe_size "4 นิ้ว" gives "4 นิ้ว"; missing
    ''' columns are skipped, so it never fails on a missing column.
    ''' </summary>
    Private Function GetPipeSaleDisplayName(dataRow As DataRow) As String
        If dataRow Is Nothing Then Return ""

        If dataRow.Table.Columns.Contains("item_product_name") Then
            Dim itemProductName As String = dataRow("item_product_name").ToString.Trim
            If itemProductName <> "" Then Return itemProductName
        End If

        Dim pipeSize As String = If(dataRow.Table.Columns.Contains("pipe_size"),
            dataRow("pipe_size").ToString.Trim,
            "")

        Dim nameParts As New List(Of String)
        If pipeSize <> "" Then nameParts.Add(pipeSize)


        If nameParts.Count > 0 Then
            Return String.Join(" ", nameParts.ToArray)
        End If

        If dataRow.Table.Columns.Contains("pipe_name") Then
            Return dataRow("pipe_name").ToString.Trim
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Same priority rule for grade: a non-blank item_pipe_grade first, else pipe_grade, else "".
    ''' </summary>
    Private Function GetPipeSaleGrade(dataRow As DataRow) As String
        If dataRow Is Nothing Then Return ""

        If dataRow.Table.Columns.Contains("item_pipe_grade") Then
            Dim itemPipeGrade As String = dataRow("item_pipe_grade").ToString.Trim
            If itemPipeGrade <> "" Then Return itemPipeGrade
        End If

        If dataRow.Table.Columns.Contains("pipe_grade") Then Return dataRow("pipe_grade").ToString.Trim

        Return ""
    End Function

    ''' <summary>
    ''' Clicking a header can then no longer reorder rows, so row order stays as the code built it.
    ''' </summary>
    Private Sub DisableGridSort(dgv As DataGridView)
        For Each col As DataGridViewColumn In dgv.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' Resets the whole form to a new, empty sale: reference IDs, mode, pending merges and IV flag
    ''' first, then the header fields and grid.
    ''' </summary>
    Friend Sub Clear_TextBox()
        PendingSaleRowMerges.Clear()
        CustomerID = 0
        QuotationID = 0
        CustomerOrderID = 0
        EditID = 0
        FormMode = "AddNew"
        SaleHasRelatedIV = False

        ' Shows the next sale number for the "IS" prefix and the "YEAR" setting from
        ' PreviewPipeDocNo.
        txt_sale_number.Text = PreviewPipeDocNo("tbl_pipe_sale_header", "sale_number", "IS", "YEAR")
        txt_quotation_number.Text = ""
        txt_customer_order_number.Text = ""

        DateTime_sale_date.Value = Today
        DateTime_due_date.Value = Today
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_sale_contact.Text = ""
        txt_delivery_address.Text = ""
        DateTime_delivery_date.Value = Today
        txt_customer_sale_phone.Text = ""
        ' False forces the clear even if the user had typed a reference, and resets the edited
        ' flag.
        SetCustomerReferenceNumber("", False)
        txt_sale_remark.Text = ""
        txt_credit_days.Text = "0"
        txt_discountAmount.Text = "0.00"
        txt_total_price.Text = "0.00"
        txt_total_priceNext.Text = "0.00"
        txt_vatAmount.Text = "0.00"
        txt_total_price_Grand.Text = "0.00"
        txt_WeightActual_total.Text = "0.00"
        ' VAT percent and include-VAT setting start from the defaults in M_chktable.
        txt_vat_percent.Text = M_chktable.GetDefaultVatPercent().ToString("0.##") & " %"
        chk_vatType_include.Checked = M_chktable.GetDefaultVatTypeInclude()

        Combo_sale_status.Text = GetPipeSaleStatusDisplay("OPEN")
        Combo_payment_type.Text = PaymentTypeCash
        Combo_payment_status.Text = PaymentStatusUnpaid

        If Check_create_invoice IsNot Nothing Then Check_create_invoice.Checked = False
        ' User-added rows are off, so AddBlankRow supplies the single starting row.
        DataGridView1.Rows.Clear()
        AddBlankRow()
        ' Runs after SaleHasRelatedIV is set to False above, so the lock state matches a new sale.
        ApplyRelatedIVEditLock()

        ' Payment type and credit days start disabled for a new sale.
        Combo_payment_type.Enabled = False
        txt_credit_days.Enabled = False
    End Sub

    ''' <summary>
    ''' An order reference counts when either the stored ID is set or the order number box is not
    ''' blank, so a number present without an ID still counts.
    ''' </summary>
    Private Function HasCustomerOrderReference() As Boolean
        Return CustomerOrderID > 0 OrElse txt_customer_order_number.Text.Trim <> ""
    End Function

    ''' <summary>
    ''' Same rule for quotations: the stored ID or a non-blank quotation number.
    ''' </summary>
    Private Function HasQuotationReference() As Boolean
        Return QuotationID > 0 OrElse txt_quotation_number.Text.Trim <> ""
    End Function

End Class
