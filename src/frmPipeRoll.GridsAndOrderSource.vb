' Configures the four production grids of the roll form and fills the machine, mold and location
' pickers from the database. It also manages the bill's order source, which is either a real
' customer order or a target stock customer. Clear_TextBox and ApplyOrderSourceState(True) rebuild
' the grids the same way: they clear all four grids and add one starting row to each. The fields
' CustomerOrderID, StockCustomerID, SelectedSourceDocumentID and CustomerRequiredDate are shared
' state, and switching source zeroes the id of the other source. LoadLocationItems and
' LoadInputStockLocationItems both write LocationWarehouseMap, which maps a location id to its
' warehouse id or DBNull.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmPipeRoll
    Inherits XtraForm

    'DataGridView - pipe INPUT
    Private Sub SetupInputGrid()
        ' Columns are addressed by fixed index, so this setup depends on the designer column
        ' order. Column 2 is cast to the location combo below, and column 3 gets the source-link
        ' colors.
        With DataGridView1_pipe_production_input
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' หัว Grid Header อยู่ Center
            .SelectionMode = DataGridViewSelectionMode.CellSelect   'คลิกในกริด เลือก ทีละ Cell
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill  'ขยายความกว้าง Column อัตโนมัติ

            ' Every column is made non-sortable, so a header click cannot reorder the rows.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns(0).Width = 40   'ลำดับ
            .Columns(1).Width = 45   'Action

            .Columns(0).ReadOnly = True   'ลำดับ
            .Columns(1).ReadOnly = True  'Action
            ' Among columns 0 to 6, only column 2 is left editable. Column 7 is not touched here,
            ' so it keeps the ReadOnly value the designer gave it.
            .Columns(2).ReadOnly = False
            .Columns(3).ReadOnly = True   'รหัสสินค้า
            .Columns(4).ReadOnly = True   'ชื่อสินค้า
            .Columns(5).ReadOnly = True  'สถานที่
            .Columns(6).ReadOnly = True  'คงเหลือ
            .Columns(8).ReadOnly = True  'รหัสหนา
            .Columns(9).ReadOnly = True 'รหัสกว้าง
            .Columns(10).ReadOnly = True 'รหัสยืดหยุ่น
            ' Columns 8 to 10 are both read-only and hidden, so the user never sees or edits these
            ' codes.
            .Columns(8).Visible = False   'รหัสหนา
            .Columns(9).Visible = False   'รหัสกว้าง
            .Columns(10).Visible = False   'รหัสยืดหยุ่น


            ' The editable-column color runs before column 3's colors, so the source-link colors
            ' set next win for column 3 in any case.
            ApplyEditableColumnDefaultColor(DataGridView1_pipe_production_input, InputEditableColumns)
            .Columns(3).DefaultCellStyle.BackColor = SourceLinkColumnColor
            .Columns(3).DefaultCellStyle.ForeColor = SourceLinkColumnForeColor

            ' TryCast yields Nothing when column 2 is not a combo column, and then these settings
            ' are skipped. No shared list is bound here. Input rows get their own per-row lists
            ' from LoadInputStockLocationItems, and ValueType Integer matches the location_id
            ' values used there.
            Dim colLocation As DataGridViewComboBoxColumn = TryCast(.Columns(2), DataGridViewComboBoxColumn)
            If colLocation IsNot Nothing Then
                colLocation.ValueType = GetType(Integer)
                colLocation.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                colLocation.FlatStyle = FlatStyle.Flat
            End If
        End With
    End Sub

    'DataGridView - pipe OUTPUT
    Private Sub SetupOutputGrid()
        With DataGridView2_pipe_production_output
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' หัว Grid Header อยู่ Center
            .SelectionMode = DataGridViewSelectionMode.CellSelect    'คลิกในกริด เลือก ทีละ Cell
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill  'ขยายความกว้าง Column อัตโนมัติ

            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .Columns(0).Width = 40   'ลำดับ
            .Columns(1).Width = 45   'Action

            .Columns(0).ReadOnly = True   'ลำดับ
            .Columns(1).ReadOnly = True  'Action
            ' Columns 0 to 2 and 4 to 7 are read-only. Columns 3 and 8 keep their designer
            ' setting, and column 3 is the location combo loaded below.
            .Columns(2).ReadOnly = True  'รหัสต้นทาง
            .Columns(4).ReadOnly = True
            .Columns(4).DefaultCellStyle.ForeColor = SourceLinkColumnForeColor
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(9).Visible = False   'รหัสหนา
            .Columns(10).Visible = False   'รหัสกว้าง

            ApplyEditableColumnDefaultColor(DataGridView2_pipe_production_output, OutputEditableColumns)

            Dim sourceCodeColumn As DataGridViewColumn = .Columns(2)
            If sourceCodeColumn IsNot Nothing Then
                ' The header caption is set in code, so it replaces whatever text the designer
                ' gave column 2.
                sourceCodeColumn.HeaderText = "รหัสต้นทาง"
                sourceCodeColumn.DefaultCellStyle.BackColor = SourceLinkColumnColor
                sourceCodeColumn.DefaultCellStyle.ForeColor = SourceLinkColumnForeColor
            End If
            ' Unlike the input grid, the output grid's location column gets one list shared by all
            ' rows. LoadLocationItems also rebuilds LocationWarehouseMap.
            Dim colLocation As DataGridViewComboBoxColumn = TryCast(.Columns(3), DataGridViewComboBoxColumn)
            If colLocation IsNot Nothing Then
                LoadLocationItems(colLocation)
            End If
        End With
    End Sub

    'DataGridView - roll DETAIL
    Private Sub SetupRollDetailGrid(grid As DataGridView)
        ' The grid is passed in so the same layout can be applied to more than one grid. Any grid
        ' passed in needs at least four columns, since columns 0 to 3 are addressed by index.
        With grid
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect   'คลิกในกริด เลือก ทีละ Cell
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill   'ขยายความกว้าง Column อัตโนมัติ

            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns(0).Width = 35   'ลำดับ
            .Columns(1).Width = 35   'Action
            .Columns(2).Width = 45   'ประเภท

            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            ' Color.Empty leaves column 3's back color unset, so its cells fall back to the row or
            ' grid default style.
            .Columns(3).DefaultCellStyle.BackColor = Color.Empty
        End With
    End Sub

    ''' <summary>
    ''' Lists only machines whose machine_type equals ProductionWorkTypeRoll. A NULL is_active
    ''' counts as active, and a NULL type matches only an empty ProductionWorkTypeRoll.
    ''' </summary>
    Private Sub LoadMachineCombo()
        Combo_machine_id.Items.Clear()
        ' Single quotes in ProductionWorkTypeRoll are doubled so the value stays inside the N'...'
        ' literal.
        M_cd.Sql = "
            SELECT machine_name
            FROM tbl_pipe_machine
            WHERE ISNULL(is_active, 1) = 1
              AND ISNULL(machine_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
            ORDER BY machine_name
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each row As DataRow In dt.Rows
            Combo_machine_id.Items.Add(row("machine_name").ToString())
        Next
        ' Index 0 makes the first machine by name the default. With no rows the text is blanked,
        ' so no earlier name stays visible.
        If Combo_machine_id.Items.Count > 0 Then
            Combo_machine_id.SelectedIndex = 0
        Else
            Combo_machine_id.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as LoadMachineCombo, against tbl_pipe_mold filtered by mold_type.
    ''' </summary>
    Private Sub LoadMoldCombo()
        Combo_mold_id.Items.Clear()
        M_cd.Sql = "
            SELECT mold_name
            FROM tbl_pipe_mold
            WHERE ISNULL(is_active, 1) = 1
              AND ISNULL(mold_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
            ORDER BY mold_name
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each row As DataRow In dt.Rows
            Combo_mold_id.Items.Add(row("mold_name").ToString())
        Next
        If Combo_mold_id.Items.Count > 0 Then
            Combo_mold_id.SelectedIndex = 0
        Else
            Combo_mold_id.Text = ""
        End If
    End Sub

    Private Sub LoadLocationItems(locationColumn As DataGridViewComboBoxColumn)
        ' The map is cleared first, so after this call it holds exactly the active locations
        ' returned here. Later calls to LoadInputStockLocationItems can add to it or overwrite
        ' entries.
        LocationWarehouseMap.Clear()
        ' The display text is "warehouse / location", or just the location name when the warehouse
        ' name is empty or the LEFT JOIN finds no warehouse. For example, warehouse A with
        ' location 01 shows as A / 01.
        M_cd.Sql = "
            SELECT lct.location_id,
                   lct.warehouse_id,
                   CASE
                       WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                       ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                   END AS location_display
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            WHERE ISNULL(lct.is_active, 1) = 1
            ORDER BY wh.warehouse_name, lct.location_name
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' ValueType Integer lets cell values compare equal to the integer location_id values of
        ' the bound table.
        locationColumn.ValueType = GetType(Integer)
        locationColumn.DataSource = dt
        locationColumn.ValueMember = "location_id"
        locationColumn.DisplayMember = "location_display"
        locationColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton


        ' Rows with a NULL location_id are skipped because they cannot be a map key. A NULL
        ' warehouse_id is stored as DBNull.Value rather than skipped, so every keyed location gets
        ' an entry.
        For Each row As DataRow In dt.Rows
            If Not IsDBNull(row("location_id")) Then
                Dim locationID As Integer = CInt(row("location_id"))
                LocationWarehouseMap(locationID) = If(IsDBNull(row("warehouse_id")), DBNull.Value, row("warehouse_id"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces one input row's location list with the locations that hold a positive balance of
    ''' that row's pipe. The row's current location is also included even at zero balance. It only
    ''' acts on an input row whose PipeID is greater than 0, and returns otherwise.
    ''' </summary>
    Private Sub LoadInputStockLocationItems(row As DataGridViewRow)
        If row Is Nothing OrElse Not IsInputRow(row) Then
            Return
        End If

        Dim rowInfo As InputRowInfo = GetInputRowInfo(row)
        If rowInfo.PipeID <= 0 Then
            Return
        End If

        ' Only a positive current location counts. At 0 or below, no extra OR clause is added and
        ' no location is preferred.
        Dim selectedLocationID As Integer = SafeToInteger(rowInfo.LocationID)
        ' For current location 7, the filter becomes (ISNULL(bal.quantity_balance, 0) > 0 OR
        ' lct.location_id = 7).
        Dim condition As String = If(selectedLocationID > 0, " OR lct.location_id = " & selectedLocationID.ToString(), "")

        ' The warehouse comes from the balance row and falls back to the location's own warehouse.
        ' Each display ends with the balance formatted by N0, which adds thousands separators and
        ' no decimals. Rows are sorted with the current location first, then by largest balance,
        ' then by warehouse and location name.
        M_cd.Sql = "
            SELECT
                lct.location_id,
                lct.warehouse_id,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END
                + N' (คงเหลือ ' + FORMAT(ISNULL(bal.quantity_balance, 0), 'N0') + N')' AS location_display,
                ISNULL(bal.quantity_balance, 0) AS quantity_balance
            FROM tbl_pipe_stock_balance bal
            INNER JOIN tbl_pipe_location lct ON bal.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, lct.warehouse_id) = wh.warehouse_id
            WHERE bal.pipe_id = " & rowInfo.PipeID.ToString() & "
              AND ISNULL(lct.is_active, 1) = 1
              AND (ISNULL(bal.quantity_balance, 0) > 0" & condition & ")
            ORDER BY
                CASE WHEN lct.location_id = " & selectedLocationID.ToString() & " THEN 0 ELSE 1 END,
                ISNULL(bal.quantity_balance, 0) DESC,
                wh.warehouse_name,
                lct.location_name
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The query has already run, so when cell 2 is not a combo cell the result is dropped and
        ' neither the cell nor the map changes.
        Dim combo As DataGridViewComboBoxCell = TryCast(row.Cells(2), DataGridViewComboBoxCell)
        If combo Is Nothing Then
            Return
        End If

        combo.ValueType = GetType(Integer)
        combo.DataSource = dt
        combo.ValueMember = "location_id"
        combo.DisplayMember = "location_display"
        combo.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton

        ' Entries are added to the shared map without clearing it, so locations loaded earlier by
        ' LoadLocationItems remain. The value stored is lct.warehouse_id, not the balance row's
        ' warehouse.
        For Each stockRow As DataRow In dt.Rows
            If IsDBNull(stockRow("location_id")) Then
                Continue For
            End If
            Dim locationID As Integer = CInt(stockRow("location_id"))
            LocationWarehouseMap(locationID) = If(IsDBNull(stockRow("warehouse_id")), DBNull.Value, stockRow("warehouse_id"))
        Next

        ' The current location is kept only if it came back in the list. Otherwise the first row,
        ' which then has the largest balance, becomes the value. With an empty list, the cell
        ' value and Tag are left as they were.
        If selectedLocationID > 0 AndAlso dt.Select("location_id = " & selectedLocationID.ToString()).Length > 0 Then
            row.Cells(2).Value = selectedLocationID
        ElseIf dt.Rows.Count > 0 Then
            Dim firstLocationID As Integer = CInt(dt.Rows(0)("location_id"))
            row.Cells(2).Value = firstLocationID
            ' Tag is reassigned so the row carries the new location and its warehouse, or DBNull
            ' when the location has no warehouse.
            rowInfo.LocationID = firstLocationID
            rowInfo.WarehouseID = If(IsDBNull(dt.Rows(0)("warehouse_id")), DBNull.Value, dt.Rows(0)("warehouse_id"))
            row.Tag = rowInfo
        End If
    End Sub


    ''' <summary>
    ''' Resets the form to a new bill. The mode becomes AddNew with EditID 0, and every order-source
    ''' id is zeroed along with the required date.
    ''' </summary>
    Friend Sub Clear_TextBox()
        EditID = 0
        FormMode = "AddNew"
        SelectedSourceDocumentID = 0
        CustomerOrderID = 0
        StockCustomerID = 0
        CustomerRequiredDate = DBNull.Value

        txt_production_number.Text = M_pipe_global.PreviewPipeDocNo("tbl_pipe_production_header", "production_number", RollDocPrefix, "MONTH")
        DateTime_production_date.Value = Today

        ' The source text is set only when the combo has items. ApplyOrderSourceState(False) then
        ' recolors and relabels without clearing rows, since the grids are cleared further down
        ' anyway.
        If combo_order_source.Items.Count > 0 Then
            combo_order_source.Text = OrderSourceCustomerOrder
        End If
        txt_customer_order_number.Text = ""
        txt_customer_name.Text = ""
        lbl_customer_name.Text = "-"
        ApplyOrderSourceState(False)

        ' The color is applied right after the text, so it matches the new status whether or not
        ' SelectedIndexChanged fires.
        Combo_production_status.Text = "รอรีด"
        ApplyProductionStatusColor()
        Combo_process_type.Text = RollProcessType

        ' Same default as LoadMachineCombo and LoadMoldCombo: the first item, or blank text when
        ' the list is empty.
        If Combo_machine_id.Items.Count > 0 Then
            Combo_machine_id.SelectedIndex = 0
        Else
            Combo_machine_id.Text = ""
        End If

        If Combo_mold_id.Items.Count > 0 Then
            Combo_mold_id.SelectedIndex = 0
        Else
            Combo_mold_id.Text = ""
        End If

        txt_operator_name.Text = ""
        txt_remark.Text = ""
        ApplyDefaultProductionTimeRange()

        ' All four grids are emptied and each gets one starting row. The item grids get picker
        ' rows, and the roll-detail grids get AddRollDetailRow with empty text and -1.
        ' RefreshOutputSourceInputItems and CalculateTotal run only after these rows exist.
        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        DataGridView3_roll_spec.Rows.Clear()
        DataGridView4_roll_step.Rows.Clear()
        AddInputPickerRow()
        AddOutputPickerRow()

        AddRollDetailRow(DataGridView3_roll_spec, "", -1)
        AddRollDetailRow(DataGridView4_roll_step, "", -1)
        ClearOutputProductImage()

        RefreshOutputSourceInputItems()
        CalculateTotal()

        btn_confirm.Text = "บันทึกข้อมูล"
        btn_confirm.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Compares the trimmed text, so any other text, including empty, counts as not being a
    ''' customer order.
    ''' </summary>
    Private Function IsCustomerOrderSource() As Boolean
        Return combo_order_source.Text.Trim() = OrderSourceCustomerOrder
    End Function

    ''' <summary>
    ''' Returns at once while IsApplyingOrderSource is set. Within this file, that flag is raised
    ''' only while this handler restores the previous text.
    ''' </summary>
    Private Sub combo_order_source_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_order_source.SelectedIndexChanged
        If IsApplyingOrderSource Then
            Return
        End If

        ' Confirmation is asked only when the combo has focus and either item grid has rows.
        ' Changes that happen while the combo has no focus, or while the grids are empty, re-apply
        ' the state without clearing rows.
        If combo_order_source.Focused AndAlso (CountInputRows() > 0 OrElse CountOutputRows() > 0) Then
            If M_cd.confirm("การเปลี่ยนแหล่งที่มาของใบรีดลดขนาดจะล้างรายการสินค้าเดิม ต้องการดำเนินการต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                ' On No, the text goes back to LastOrderSource with the guard raised, so the
                ' restore does not repeat this check. The rows are kept.
                IsApplyingOrderSource = True
                combo_order_source.Text = LastOrderSource
                IsApplyingOrderSource = False
                ApplyOrderSourceState(False)
                Return
            End If
            ' On Yes, the rows and the reference are cleared through ApplyOrderSourceState(True).
            ApplyOrderSourceState(True)
        Else
            ApplyOrderSourceState(False)
        End If
    End Sub

    ''' <summary>
    ''' Zeroes all order-source ids and blanks the reference fields. It leaves combo_order_source
    ''' and the grids untouched.
    ''' </summary>
    Private Sub ClearOrderSourceReference()
        CustomerOrderID = 0
        StockCustomerID = 0
        SelectedSourceDocumentID = 0
        CustomerRequiredDate = DBNull.Value
        txt_customer_order_number.Text = ""
        txt_customer_name.Text = ""
        lbl_customer_name.Text = "-"
    End Sub

    ''' <summary>
    ''' Acts only on a new bill, meaning FormMode is not Edit and EditID is 0, that has no input or
    ''' output rows. An edited bill, or one with items, keeps its reference.
    ''' </summary>
    Private Sub ClearOrderSourceReferenceIfNewBillHasNoItems()
        If FormMode = "Edit" OrElse EditID > 0 Then
            Return
        End If

        If CountInputRows() > 0 OrElse CountOutputRows() > 0 Then
            Return
        End If

        ClearOrderSourceReference()
        ApplyOrderSourceReferenceLabel()
    End Sub

    Private Sub ApplyOrderSourceState(clearRows As Boolean)
        ' Falls back to customer order when the text is empty and items exist. The color and label
        ' are then set from that final text.
        If combo_order_source.Text.Trim() = "" AndAlso combo_order_source.Items.Count > 0 Then
            combo_order_source.Text = OrderSourceCustomerOrder
        End If

        ApplyOrderSourceColor()
        ApplyOrderSourceReferenceLabel()

        Dim isCustomerOrder As Boolean = IsCustomerOrderSource()
        txt_customer_order_number.Enabled = True

        ' Each branch zeroes the id of the other source. The reference texts are blanked only if
        ' that other id was set. For example, switching to stock with CustomerOrderID 15 blanks
        ' the order number and name, but with CustomerOrderID 0 the texts stay.
        If Not isCustomerOrder Then
            If CustomerOrderID > 0 Then
                txt_customer_order_number.Text = ""
                txt_customer_name.Text = ""
                lbl_customer_name.Text = "-"
            End If
            CustomerOrderID = 0
            CustomerRequiredDate = DBNull.Value
        Else
            If StockCustomerID > 0 Then
                txt_customer_order_number.Text = ""
                txt_customer_name.Text = ""
                lbl_customer_name.Text = "-"
            End If
            StockCustomerID = 0
        End If

        ' With clearRows, the whole reference is cleared as well, and the grids are rebuilt in the
        ' same order as in Clear_TextBox.
        If clearRows Then
            ClearOrderSourceReference()
            DataGridView1_pipe_production_input.Rows.Clear()
            DataGridView2_pipe_production_output.Rows.Clear()
            DataGridView3_roll_spec.Rows.Clear()
            DataGridView4_roll_step.Rows.Clear()
            AddInputPickerRow()
            AddOutputPickerRow()
            AddRollDetailRow(DataGridView3_roll_spec, "", -1)
            AddRollDetailRow(DataGridView4_roll_step, "", -1)
            ClearOutputProductImage()
            RefreshOutputSourceInputItems()
            CalculateTotal()
        End If

        ' Recorded last, so it holds the value the change handler restores when the user declines
        ' the next switch.
        LastOrderSource = combo_order_source.Text.Trim()
    End Sub

    Private Sub ApplyOrderSourceReferenceLabel()
        If IsCustomerOrderSource() Then
            lbl_customer_order_number.Text = "อ้างอิง Order :"
            txt_customer_order_number.ToolTip = "เลือกใบออเดอร์ลูกค้าจริงที่นำมาเข้ากระบวนการรีด"
        Else
            lbl_customer_order_number.Text = "ลูกค้าเป้าหมาย :"
            txt_customer_order_number.ToolTip = "เลือกลูกค้าเป้าหมายสำหรับผลิตเข้าเก็บสต็อก ยังไม่ใช่ใบออเดอร์จริง"
        End If
    End Sub

    Private Sub ApplyOrderSourceColor()
        Dim colors As Tuple(Of Color, Color) = GetOrderSourceColors(combo_order_source.Text.Trim())
        combo_order_source.BackColor = colors.Item1
        combo_order_source.ForeColor = colors.Item2
        combo_order_source.Invalidate()
    End Sub

    ''' <summary>
    ''' Customer order is yellow and stock is light pink, both with black text. Any other text uses
    ''' the system window colors. The same mapping drives both the combo box and its drawn list
    ''' items.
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

    Private Sub combo_order_source_DrawItem(sender As Object, e As DrawItemEventArgs) Handles combo_order_source.DrawItem
        ' Index -1 is the edit portion, which is drawn from the combo text and skipped only when
        ' that text is empty. Each entry is filled with its back color, and its text is drawn with
        ' an end ellipsis.
        If e.Index < 0 AndAlso combo_order_source.Text.Trim() = "" Then
            Return
        End If

        Dim orderSource As String = If(e.Index >= 0, combo_order_source.Items(e.Index).ToString(), combo_order_source.Text.Trim())
        Dim colors As Tuple(Of Color, Color) = GetOrderSourceColors(orderSource)

        Using brush As New SolidBrush(colors.Item1)
            e.Graphics.FillRectangle(brush, e.Bounds)
        End Using
        TextRenderer.DrawText(e.Graphics, orderSource, e.Font, e.Bounds, colors.Item2, TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' Both group functions return fixed values, which are passed to the customer order search form
    ''' as the target process group.
    ''' </summary>
    Private Function GetSelectedProductionProcessGroupCode() As String
        Return "ROLL"
    End Function

    Private Function GetSelectedProductionProcessGroupName() As String
        Return "งานรีดลดขนาด (ROLL)"
    End Function

    Private Sub ApplyDefaultProductionTimeRange()
        ' Both times come from one Now value, so the gap is exactly one hour. For example, 09:15
        ' gives a range of 09:15 to 10:15.
        Dim nowValue As DateTime = Now
        DateTime_start_time.Value = nowValue
        DateTime_end_time.Value = nowValue.AddHours(1)
    End Sub


    Private Sub Combo_production_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_production_status.SelectedIndexChanged
        ApplyProductionStatusColor()
    End Sub

    Private Sub ApplyProductionStatusColor()
        Dim colors As Tuple(Of Color, Color) = GetProductionStatusColors(Combo_production_status.Text.Trim())

        Combo_production_status.BackColor = colors.Item1
        Combo_production_status.ForeColor = colors.Item2
        Combo_production_status.Invalidate()
    End Sub

    ''' <summary>
    ''' 'รีดเสร็จ' gets dark green on light green, 'รอรีด' gets red on misty rose, and 'ยกเลิก' gets
    ''' dim grey on gainsboro. Any other text falls back to the system window colors.
    ''' </summary>
    Private Function GetProductionStatusColors(statusText As String) As Tuple(Of Color, Color)
        Select Case statusText
            Case "รีดเสร็จ"
                Return Tuple.Create(Color.LightGreen, Color.DarkGreen)

            Case "รอรีด"
                Return Tuple.Create(Color.MistyRose, Color.Red)

            Case "ยกเลิก"
                Return Tuple.Create(Color.Gainsboro, Color.DimGray)

            Case Else
                Return Tuple.Create(SystemColors.Window, SystemColors.WindowText)

        End Select
    End Function

    Private Sub Combo_production_status_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Combo_production_status.DrawItem

        ' Uses the same drawing pattern as the order-source combo, with status colors instead.
        If e.Index < 0 AndAlso Combo_production_status.Text.Trim() = "" Then
            Return
        End If

        Dim statusText As String = If(e.Index >= 0, Combo_production_status.Items(e.Index).ToString(), Combo_production_status.Text.Trim())
        Dim colors As Tuple(Of Color, Color) = GetProductionStatusColors(statusText)

        Using brush As New SolidBrush(colors.Item1)
            e.Graphics.FillRectangle(brush, e.Bounds)
        End Using

        TextRenderer.DrawText(e.Graphics,
                              statusText,
                              e.Font,
                              e.Bounds,
                              colors.Item2,
                              TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
        e.DrawFocusRectangle()

    End Sub

    Private Sub txt_customer_order_number_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_customer_order_number.ButtonClick
        ' The dialog depends on the source. Stock opens the customer picker with FormMode
        ' "frmPipeRollStock". Customer order opens the order picker with the ROLL group code and
        ' name. Both are shown modally with this form as owner.
        If Not IsCustomerOrderSource() Then
            My.Forms.frmPipeCustomer_search_select.FormMode = "frmPipeRollStock"
            My.Forms.frmPipeCustomer_search_select.ShowDialog(Me)
        Else
            My.Forms.frmPipeCustomerOrder_search_select.TargetProductionProcessGroupCode = GetSelectedProductionProcessGroupCode()
            My.Forms.frmPipeCustomerOrder_search_select.TargetProductionProcessGroupName = GetSelectedProductionProcessGroupName()
            My.Forms.frmPipeCustomerOrder_search_select.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Takes the id as text. A non-number, or an id of 0 or below, returns silently, while an id
    ''' with no active customer shows a message. On success the customer becomes the stock target,
    ''' the order id and required date are cleared, and the grids are not touched.
    ''' </summary>
    Friend Sub SelectStockCustomer(customerIDValue As String)
        Dim selectedCustomerID As Integer = 0
        If Not Integer.TryParse(customerIDValue, selectedCustomerID) OrElse selectedCustomerID <= 0 Then
            Return
        End If

        M_cd.Sql = "
            SELECT TOP(1)
                customer_id,
                ISNULL(customer_code, N'') AS customer_code,
                ISNULL(customer_name, N'') AS customer_name
            FROM tbl_pipe_customer
            WHERE customer_id = '" & selectedCustomerID.ToString() & "'
              AND ISNULL(is_active, 1) = 1
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลลูกค้าที่เลือก หรือสถานะลูกค้าถูกปิดใช้งาน", "แจ้งเตือน")
            Return
        End If

        StockCustomerID = CInt(dt.Rows(0)("customer_id"))
        CustomerOrderID = 0
        CustomerRequiredDate = DBNull.Value
        ' The customer code goes into the reference box, which in stock mode is labelled as the
        ' target customer by ApplyOrderSourceReferenceLabel.
        txt_customer_order_number.Text = dt.Rows(0)("customer_code").ToString()
        txt_customer_name.Text = dt.Rows(0)("customer_name").ToString()
        lbl_customer_name.Text = dt.Rows(0)("customer_name").ToString()
    End Sub

    ''' <summary>
    ''' Passes both ids straight on to LoadCustomerOrder.
    ''' </summary>
    Friend Sub LoadCustomerOrderItem(customerOrderIDValue As Integer, customerOrderItemIDValue As Integer)
        LoadCustomerOrder(customerOrderIDValue, customerOrderItemIDValue)
    End Sub


    ''' <summary>
    ''' Looks up the order header and its customer's name, and shows a message and returns when no
    ''' header matches. On a match it stores the order id, required date and source document id.
    ''' </summary>
    Friend Sub LoadCustomerOrder(customerOrderIDValue As Integer, Optional customerOrderItemIDValue As Integer = 0)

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
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบออเดอร์ลูกค้าที่เลือก !", "แจ้งเตือน")
            Return
        End If

        CustomerOrderID = customerOrderIDValue
        CustomerRequiredDate = If(IsDBNull(dt.Rows(0)("required_date")), DBNull.Value, dt.Rows(0)("required_date"))
        SelectedSourceDocumentID = customerOrderIDValue
        ' The ids are stored before this text is set. If the change handler then re-applies the
        ' state, the customer-order branch zeroes only StockCustomerID, and the reference texts
        ' are written after this line.
        combo_order_source.Text = OrderSourceCustomerOrder
        txt_customer_order_number.Text = dt.Rows(0)("customer_order_number").ToString()
        txt_customer_name.Text = dt.Rows(0)("customer_name").ToString()
        lbl_customer_name.Text = dt.Rows(0)("customer_name").ToString()

        ' Only the input and output grids are rebuilt, and the roll-detail grids keep their rows.
        ' A picker row is added to the output grid only when the order yields no output rows. The
        ' refresh, level, machine/mold and total steps all run after the rows are in place.
        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        AddInputPickerRow()
        LoadCustomerOrderOutputRows(customerOrderIDValue, customerOrderItemIDValue)
        If CountOutputRows() = 0 Then
            AddOutputPickerRow()
        End If
        RefreshOutputSourceInputItems()
        Rows_level()
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()

    End Sub

End Class
