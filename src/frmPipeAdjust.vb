''' <summary>
''' Edits a pipe stock adjustment document: a header (number, date, increase or decrease type,
''' reason, status) and a grid with at most one row per pipe. Each grid row keeps an AdjustRowInfo
''' in its Tag. Rows are filled from a product lookup (get_pipe_product) or a balance lookup
''' (get_pipe_product_balance), and each row's before quantity is queried from
''' tbl_pipe_stock_balance. RecalculateRow derives the after quantity from the adjust type's sign.
''' Saving runs one transaction: header, then items, then SyncAdjustStockMovement, which builds
''' movements only for the completed status. A document loaded for edit with the completed status is
''' locked, and a signature of its items taken at load must still match when it is saved.
''' </summary>
Public Class frmPipeAdjust

    ''' <summary>
    ''' Holds "AddNew" or "Edit". Load, the number button and btn_confirm treat the form as editing
    ''' only when this is "Edit" and EditID is above 0. Clear_TextBox resets both fields.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' adjust_id of the header being edited, or 0 for a new document. UpdateHeader, DeleteItems and
    ''' SaveItems use it as the key when updating.
    ''' </summary>
    Friend EditID As Integer = 0

    ''' <summary>
    ''' Fixed column positions in DataGridView1. Every cell access goes through these numbers, so
    ''' they must follow the designer's column order. A user dragging columns
    ''' (AllowUserToOrderColumns) changes only DisplayIndex, so these indexes stay valid.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const Button As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const PipeCode As Integer = 2
        Public Const PipeName As Integer = 3
        Public Const PipeType As Integer = 4
        Public Const Warehouse As Integer = 5
        Public Const Location As Integer = 6
        Public Const QtyBefore As Integer = 7
        Public Const QtyAdjust As Integer = 8
        Public Const QtyAfter As Integer = 9
        Public Const Remark As Integer = 10
    End Class

    ''' <summary>
    ''' Per-row data kept in DataGridViewRow.Tag. IsAdjustItemRow counts a row as an item only when
    ''' its Tag is one of these with PipeID above 0. Warehouse and location hold DBNull.Value when
    ''' unknown, and the SQL builders read that as "no filter" or "IS NULL".
    ''' </summary>
    Private Class AdjustRowInfo
        Public Property PipeID As Integer
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
        Public Property PipeStage As String = ""
        ''' <summary>
        ''' Weights per unit. SaveItems and SyncAdjustStockMovement multiply them by the row
        ''' quantities to get the stored weights.
        ''' </summary>
        Public Property WeightStdUnit As Decimal = 0
        Public Property WeightActualUnit As Decimal = 0
    End Class

    ''' <summary>
    ''' AutoSizeRowsMode is None, so every path that adds or fills a row sets this height again.
    ''' </summary>
    Private Const DefaultGridRowHeight As Integer = 28
    ''' <summary>
    ''' True only while LoadAdjustItems fills the grid. CellValueChanged then skips RecalculateRow,
    ''' so the stored before/after quantities are shown instead of being recomputed from live
    ''' balances.
    ''' </summary>
    Private _isLoadingAdjustItems As Boolean = False
    ''' <summary>
    ''' Set by LoadAdjustForEdit when the loaded status is the completed status. It takes effect
    ''' only together with FormMode = "Edit" (see IsAppliedAdjustEditLocked).
    ''' </summary>
    Private _isAppliedAdjustEditLocked As Boolean = False
    ''' <summary>
    ''' Snapshot of BuildAdjustItemSignature taken right after a locked document's items load.
    ''' ValidateBeforeSave compares against it. It is empty when not locked.
    ''' </summary>
    Private _lockedAdjustItemSignature As String = ""
    ''' <summary>
    ''' Type and status values are compared with combo Text by exact match after Trim. The combos
    ''' must list these same constants, or sign choice, colouring and locking stop matching.
    ''' </summary>
    Private Const AdjustTypeIncrease As String = "ปรับเพิ่ม"
    Private Const AdjustTypeDecrease As String = "ปรับลด"
    Private Const AdjustStatusDraft As String = "รอปรับ"
    Private Const AdjustStatusCompleted As String = "ปรับสต็อกแล้ว"
    Private Const AdjustStatusCancelled As String = "ยกเลิก"

    ''' <summary>
    ''' Combos and grid columns are filled before the data paths run, because LoadAdjustForEdit and
    ''' Clear_TextBox assign combo Text and combo-column cell values that need those items to exist.
    ''' </summary>
    Private Sub frmPipeAdjust_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon
        txt_adjust_number.ReadOnly = True
        SetupComboBoxes()
        SetupGrid()

        ' Both conditions are needed. A caller that sets FormMode to "Edit" but leaves EditID at 0
        ' gets a fresh new document.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadAdjustForEdit(EditID)
        Else
            Clear_TextBox()
        End If

    End Sub

#Region "ตั้งค่าหน้าจอและคอมโบ"

    ''' <summary>
    ''' Fills the three header combos. ApplyAdjustStatusColor runs while the status combo has no
    ''' selection yet, so it starts with the default white/black colours.
    ''' </summary>
    Private Sub SetupComboBoxes()

        SetupComboBox(Combo_adjust_type, New Object() {
            AdjustTypeIncrease,
            AdjustTypeDecrease
        })

        SetupComboBox(Combo_adjust_status, New Object() {
            AdjustStatusDraft,
            AdjustStatusCompleted,
            AdjustStatusCancelled
        })

        SetupComboBox(Combo_adjust_reason, New Object() {
            "นับสต็อกจริง",
            "แก้ไขยอดผิดพลาด",
            "ของเสีย",
            "อื่นๆ"
        })

        ApplyAdjustStatusColor()

    End Sub

    ''' <summary>
    ''' DropDownList stops free typing, so combo Text can only be one of the listed items or empty.
    ''' The blank checks in ValidateBeforeSave rely on that.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items() As Object)

        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    ''' <summary>
    ''' Sets fonts, sizing and edit flags. Only QtyAdjust and Remark start editable, and
    ''' ApplyStockAppliedEditLock may later make them read-only.
    ''' </summary>
    Private Sub SetupGrid()

        With DataGridView1

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToOrderColumns = True
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowTemplate.Height = DefaultGridRowHeight

            ' The combo columns' lists are filled before the per-column settings below. They must
            ' be ready before any row assigns a pipe type or location value.
            LoadPipeTypeItems()
            LoadLocationItems()

            ' Sorting is turned off because row order matters. RowNo is renumbered by position,
            ' GetTargetRowIndex takes the first free row, and the item signature depends on row
            ' order.
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns(GridColumnIndex.Button).ReadOnly = True
            .Columns(GridColumnIndex.RowNo).ReadOnly = True
            .Columns(GridColumnIndex.PipeCode).ReadOnly = True
            .Columns(GridColumnIndex.PipeName).ReadOnly = True
            .Columns(GridColumnIndex.PipeType).ReadOnly = True
            .Columns(GridColumnIndex.Warehouse).ReadOnly = True
            .Columns(GridColumnIndex.Location).ReadOnly = True
            .Columns(GridColumnIndex.QtyBefore).ReadOnly = True
            .Columns(GridColumnIndex.QtyAdjust).ReadOnly = False
            .Columns(GridColumnIndex.QtyAfter).ReadOnly = True
            .Columns(GridColumnIndex.Remark).ReadOnly = False

            .Columns(GridColumnIndex.Button).Width = 45
            .Columns(GridColumnIndex.RowNo).Width = 45
            .Columns(GridColumnIndex.PipeCode).Width = 90
            .Columns(GridColumnIndex.PipeName).Width = 220

            ' Green marks the two editable columns. ApplyStockAppliedEditLock swaps this to
            ' Gainsboro while the document is locked.
            .Columns(GridColumnIndex.QtyAdjust).DefaultCellStyle.BackColor = Color.PaleGreen
            .Columns(GridColumnIndex.Remark).DefaultCellStyle.BackColor = Color.PaleGreen

        End With

    End Sub

    ''' <summary>
    ''' Fills the PipeType combo column with one display name per type: the short name, or the full
    ''' name when the short name is NULL or empty. Active types (a NULL is_active counts as active)
    ''' come first, then sort_order, then name. If the column is not a combo column, the method does
    ''' nothing.
    ''' </summary>
    Private Sub LoadPipeTypeItems()

        Dim combo As DataGridViewComboBoxColumn = TryCast(DataGridView1.Columns(GridColumnIndex.PipeType), DataGridViewComboBoxColumn)
        If combo Is Nothing Then Return

        ' The query goes into the shared Sql variable, and cmd_excuteTeDataTable then returns its
        ' result. The same two steps are used for every read in this form.
        Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            ORDER BY ISNULL(is_active, 1) DESC, sort_order, type_name
        "

        ' Items are cleared before adding, so loading again does not double the list.
        ' EnsurePipeTypeComboValue may append more entries later.
        Dim tb As DataTable = cmd_excuteTeDataTable()
        combo.Items.Clear()

        For Each r As DataRow In tb.Rows
            combo.Items.Add(r("type_display").ToString)
        Next

        ' DisplayStyle Nothing hides the drop-down button, so the read-only column looks like
        ' plain text.
        combo.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing

    End Sub

    ''' <summary>
    ''' Binds the Location combo column to a table of locations: active first, then by warehouse
    ''' name and location name. ValueMember is the integer location_id, which is why ValueType is
    ''' set to Integer, and cells show location_name.
    ''' </summary>
    Private Sub LoadLocationItems()

        Dim combo As DataGridViewComboBoxColumn = TryCast(DataGridView1.Columns(GridColumnIndex.Location), DataGridViewComboBoxColumn)
        If combo Is Nothing Then Return

        Sql = "
            SELECT
                lct.location_id,
                lct.warehouse_id,
                ISNULL(lct.location_name, N'') AS location_display
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            ORDER BY ISNULL(lct.is_active, 1) DESC, wh.warehouse_name, lct.location_name
        "

        Dim tb As DataTable = cmd_excuteTeDataTable()
        combo.ValueType = GetType(Integer)
        combo.DataSource = tb
        combo.ValueMember = "location_id"
        combo.DisplayMember = "location_display"
        combo.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing

    End Sub

#End Region

#Region "เปิดฟอร์ม-ล้างข้อมูล"

    ''' <summary>
    ''' Resets the form to a new, unlocked document. It runs on Load in new mode and after a
    ''' successful save, just before Close.
    ''' </summary>
    Friend Sub Clear_TextBox()

        ' FormMode is reset first. After this, IsAppliedAdjustEditLocked returns False whatever
        ' the flag held.
        FormMode = "AddNew"
        EditID = 0
        _isAppliedAdjustEditLocked = False
        _lockedAdjustItemSignature = ""

        txt_adjust_number.Text = ""
        DateTime_adjust_date.Value = Today
        txt_reference_no.Text = ""
        txt_adjust_remark.Text = ""

        ' Defaults are the decrease type, completed status and the first reason. The Items.Count
        ' guards skip these when the combos have not been filled yet.
        If Combo_adjust_type.Items.Count > 0 Then Combo_adjust_type.Text = AdjustTypeDecrease
        If Combo_adjust_status.Items.Count > 0 Then Combo_adjust_status.Text = AdjustStatusCompleted
        If Combo_adjust_reason.Items.Count > 0 Then Combo_adjust_reason.Text = "นับสต็อกจริง"

        ApplyAdjustStatusColor()

        ' Text was blanked just above, so a preview number is fetched here. Insert_into fetches it
        ' again at save time.
        If txt_adjust_number.Text.Trim = "" Then
            RunBillNumber()
        End If

        ' The grid is cleared and one placeholder row without a Tag is added. Its "..." cell is
        ' where the first item gets picked, and GetTargetRowIndex reuses it.
        DataGridView1.Rows.Clear()
        AddNewRow()
        UpdateContextMessage()
        ' Runs after the mode reset, so QtyAdjust, Remark and the type combo become editable
        ' again.
        ApplyStockAppliedEditLock()

    End Sub

    ''' <summary>
    ''' Shows the next document number from PreviewPipeDocNo with prefix "ADJ" and per-month
    ''' numbering for the header table. It is only a preview, because Insert_into asks again right
    ''' before inserting.
    ''' </summary>
    Private Sub RunBillNumber()
        txt_adjust_number.Text = PreviewPipeDocNo("tbl_pipe_stock_adjust_header", "adjust_number", "ADJ", "MONTH")
    End Sub

    Private Sub txt_adjust_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_adjust_number.ButtonClick
        ' An existing document keeps its stored number. UpdateHeader never writes adjust_number
        ' anyway.
        If FormMode = "Edit" AndAlso EditID > 0 Then Return
        RunBillNumber()
    End Sub

    ''' <summary>
    ''' Writes the fixed help text into the message box. The extra sixth line is added only while
    ''' the loaded document is locked.
    ''' </summary>
    Private Sub UpdateContextMessage()
        txt_ContextMessage.Text =
            "1. ใช้สำหรับปรับจำนวนคงเหลือของสินค้าตามคลัง/ที่เก็บ" & vbCrLf &
            "2. ควรเลือกรายการจากหน้าสต็อกคงเหลือ เพื่อให้คลังและที่เก็บถูกต้อง" & vbCrLf &
            "3. จำนวนก่อนปรับจะแสดงจากยอดคงเหลือ ณ ตอนเลือกสินค้า" & vbCrLf &
            "4. สถานะรอปรับ/ยกเลิก จะไม่กระทบสต็อกจริง" & vbCrLf &
            "5. สถานะปรับสต็อกแล้ว จะทำให้ยอดสต็อกเคลื่อนไหวทันที"
        If IsAppliedAdjustEditLocked() Then
            txt_ContextMessage.Text &= vbCrLf & "6. เอกสารที่ปรับสต็อกแล้วจะถูกล็อกรายการและจำนวน เพื่อป้องกันยอดสต็อกย้อนหลังผิดพลาด"
        End If
    End Sub

    ''' <summary>
    ''' Adds a row with no Tag, so IsAdjustItemRow treats it as free. Its RowNo is its index plus 1,
    ''' for example index 0 shows 1.
    ''' </summary>
    Private Sub AddNewRow()

        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        With DataGridView1.Rows(rowIndex)
            .Height = DefaultGridRowHeight
            .Cells(GridColumnIndex.Button).Value = "..."
            .Cells(GridColumnIndex.RowNo).Value = rowIndex + 1
        End With

    End Sub

    ''' <summary>
    ''' Renumbers RowNo from 1 in grid order and resets row heights. It is called after rows are
    ''' removed or filled, so numbers stay consecutive.
    ''' </summary>
    Private Sub Rows_level()

        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Height = DefaultGridRowHeight
            DataGridView1.Rows(i).Cells(GridColumnIndex.RowNo).Value = i + 1
        Next

    End Sub

#End Region

#Region "คุมการแก้ไขหลังปรับสต็อกแล้ว"

    ''' <summary>
    ''' Locked means edit mode plus a completed status at load time. A new document is never locked,
    ''' even if its status combo is set to completed.
    ''' </summary>
    Private Function IsAppliedAdjustEditLocked() As Boolean
        Return FormMode = "Edit" AndAlso _isAppliedAdjustEditLocked
    End Function

    ''' <summary>
    ''' Applies or removes the lock on the two editable columns and the type combo. The type combo
    ''' is disabled because changing the type flips the sign in every row's after quantity, which
    ''' would change a completed document's effect.
    ''' </summary>
    Private Sub ApplyStockAppliedEditLock()

        Dim isLocked As Boolean = IsAppliedAdjustEditLocked()

        DataGridView1.Columns(GridColumnIndex.QtyAdjust).ReadOnly = isLocked
        DataGridView1.Columns(GridColumnIndex.Remark).ReadOnly = isLocked
        DataGridView1.Columns(GridColumnIndex.QtyAdjust).DefaultCellStyle.BackColor = If(isLocked, Color.Gainsboro, Color.PaleGreen)
        DataGridView1.Columns(GridColumnIndex.Remark).DefaultCellStyle.BackColor = If(isLocked, Color.Gainsboro, Color.PaleGreen)

        Combo_adjust_type.Enabled = Not isLocked

    End Sub

    ''' <summary>
    ''' The one warning shared by every blocked action: add, delete, edit a cell, or receive a
    ''' product from the selector.
    ''' </summary>
    Private Sub ShowAppliedAdjustLockedMessage()
        msg_confirm("เอกสารนี้ปรับสต็อกแล้ว จึงไม่สามารถแก้ไขรายการหรือจำนวนได้" & vbCrLf &
                "หากจำเป็นต้องแก้ไข กรุณายกเลิกเอกสารเดิม แล้วสร้างใบปรับสต็อกใหม่" & vbCrLf &
                "เพื่อป้องกันยอดสต็อกย้อนหลังคลาดเคลื่อน", "แจ้งเตือน")
    End Sub

#End Region

#Region "คลิก เพิ่ม ลบ รายการละเอียด"

    ''' <summary>
    ''' Only the Button column opens the menu. CurrentCell is moved to the clicked row first, so the
    ''' Opening handler and btn_delete_item act on that row and not on an older selection.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        If e.ColumnIndex <> GridColumnIndex.Button Then Return

        DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ShowRowContextMenu(e.RowIndex, e.ColumnIndex)

    End Sub

    ''' <summary>
    ''' Shows ContextMenuStrip1 just below the clicked cell, at the bottom-left of its display
    ''' rectangle. An out-of-range row index is ignored.
    ''' </summary>
    Private Sub ShowRowContextMenu(rowIndex As Integer, columnIndex As Integer)

        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Return

        Dim rect As Rectangle = DataGridView1.GetCellDisplayRectangle(columnIndex, rowIndex, True)
        ContextMenuStrip1.Show(DataGridView1, New Point(rect.Left, rect.Bottom))

    End Sub

    ''' <summary>
    ''' Blocked while locked. Otherwise it opens the product selector modally, with its FormMode set
    ''' to this form's name.
    ''' </summary>
    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click

        If IsAppliedAdjustEditLocked() Then
            ShowAppliedAdjustLockedMessage()
            Return
        End If

        With frmPipeAdjust_select_product
            .FormMode = "frmPipeAdjust"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Removes the row holding the current cell, whether it is an item or the placeholder. If the
    ''' grid becomes empty, a new placeholder is added so there is still a "..." cell. The rest are
    ''' then renumbered.
    ''' </summary>
    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click

        If IsAppliedAdjustEditLocked() Then
            ShowAppliedAdjustLockedMessage()
            Return
        End If

        If DataGridView1.CurrentCell Is Nothing Then Return

        Dim rowIndex As Integer = DataGridView1.CurrentCell.RowIndex
        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Return

        DataGridView1.Rows.RemoveAt(rowIndex)

        If DataGridView1.Rows.Count = 0 Then
            AddNewRow()
        End If

        Rows_level()

    End Sub

    ''' <summary>
    ''' Updates the two menu items each time the menu opens. While locked, both are disabled and
    ''' show a locked label. Otherwise add is always enabled, and delete is enabled only when the
    ''' current row holds an item.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        Dim selectedRow As DataGridViewRow = Nothing
        If DataGridView1.CurrentCell IsNot Nothing AndAlso DataGridView1.CurrentCell.RowIndex >= 0 Then
            selectedRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        End If

        If IsAppliedAdjustEditLocked() Then
            btn_ad_item.Enabled = False
            btn_delete_item.Enabled = False
            btn_ad_item.Text = "1.เพิ่มรายการ(เอกสารถูกล็อก)"
            btn_delete_item.Text = "2.ลบรายการ(เอกสารถูกล็อก)"
        Else
            btn_ad_item.Enabled = True
            btn_delete_item.Enabled = IsAdjustItemRow(selectedRow)
            btn_ad_item.Text = "1.เพิ่มรายการ"
            btn_delete_item.Text = "2.ลบรายการ"
            If Not btn_delete_item.Enabled Then
                btn_delete_item.Text = "2.ลบรายการ(ไม่มีรายการสินค้า)"
            End If
        End If

    End Sub

#End Region

#Region "ฟอร์มดึงสินค้า"

    ''' <summary>
    ''' Adds a product from the product table. Its location is the product's own location_id, and
    ''' its warehouse comes from that location. The standard weight becomes 0 when NULL or 0. The
    ''' actual weight falls back to the standard one, so actual 0 with standard 12.5 gives 12.5.
    ''' After rejecting a duplicate, it fills the first free row and recalculates.
    ''' </summary>
    Friend Sub get_pipe_product(pipeIDText As String)

        If IsAppliedAdjustEditLocked() Then
            ShowAppliedAdjustLockedMessage()
            Return
        End If

        ' A non-numeric or empty id parses to 0 and is ignored.
        Dim pipeID As Integer = ToIntValue(pipeIDText)
        If pipeID <= 0 Then Return

        Sql = "
            SELECT TOP 1
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS pipe_stage,
                prd.location_id,
                lct.warehouse_id,
                ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                ISNULL(NULLIF(prd.pipe_weight_std_kg, 0), 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), ISNULL(prd.pipe_weight_std_kg, 0)) AS pipe_weight_actual_kg
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            WHERE prd.pipe_id = " & pipeID.ToString
        Dim tb As DataTable = cmd_excuteTeDataTable()

        If tb.Rows.Count = 0 Then Return
        ' Duplicates are checked by PipeID alone, so the same pipe cannot appear twice even for a
        ' different warehouse, location or stage.
        If IsDuplicatePipeInGrid(pipeID) Then
            msg_confirm("พบรายการสินค้าซ้ำ: " & tb.Rows(0)("pipe_code").ToString & vbCrLf &
                    "สินค้า 1 รหัส สามารถปรับได้เพียง 1 แถวต่อใบปรับสต็อก", "แจ้งเตือน")
            Return
        End If

        ' FillProductRow may replace the product's location with the location of its preferred
        ' balance record.
        Dim targetRowIndex As Integer = GetTargetRowIndex()
        FillProductRow(DataGridView1.Rows(targetRowIndex), tb.Rows(0))
        RecalculateRow(DataGridView1.Rows(targetRowIndex))
        Rows_level()

    End Sub

    ''' <summary>
    ''' Adds a row from one specific balance record. It matches pipe, warehouse and location
    ''' exactly, where a blank ID matches only NULL, and it matches stage with NULL treated as
    ''' empty. Before the duplicate check it shows that record's quantity_balance as QtyBefore, but
    ''' RecalculateRow then replaces it with GetCurrentBalance's sum.
    ''' </summary>
    Friend Sub get_pipe_product_balance(pipeID As Integer, warehouseID As Object, locationID As Object, pipeStage As String)

        If IsAppliedAdjustEditLocked() Then
            ShowAppliedAdjustLockedMessage()
            Return
        End If

        If pipeID <= 0 Then Return

        ' Blank warehouse or location IDs become IS NULL checks through BuildNullableSqlCondition.
        ' Single quotes in the stage are doubled so the N'' literal stays closed.
        Dim baseCondition As String = "
            bal.pipe_id = " & pipeID.ToString & "
            AND " & BuildNullableSqlCondition("bal.warehouse_id", warehouseID) & "
            AND " & BuildNullableSqlCondition("bal.location_id", locationID) & "
            AND ISNULL(bal.pipe_stage, N'') = N'" & pipeStage.Replace("'", "''") & "'
        "

        Sql = "
            SELECT TOP 1
                bal.pipe_id,
                bal.warehouse_id,
                bal.location_id,
                ISNULL(bal.pipe_stage, N'') AS pipe_stage,
                ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(NULLIF(prd.pipe_weight_std_kg, 0), 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), ISNULL(prd.pipe_weight_std_kg, 0)) AS pipe_weight_actual_kg,
                ISNULL(wh.warehouse_name, N'') AS warehouse_name
            FROM tbl_pipe_stock_balance bal
            LEFT JOIN tbl_pipe_product prd ON bal.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location lct ON bal.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, lct.warehouse_id) = wh.warehouse_id
            WHERE " & baseCondition
        ' The warehouse name join uses the balance row's own warehouse_id, or the location's
        ' warehouse when that is NULL.
        Dim tb As DataTable = cmd_excuteTeDataTable()

        ' No matching balance record means nothing is added and no message is shown.
        If tb.Rows.Count = 0 Then Return

        Dim dr As DataRow = tb.Rows(0)
        If IsDuplicatePipeInGrid(pipeID) Then
            msg_confirm("พบรายการสินค้าซ้ำ: " & dr("pipe_code").ToString & vbCrLf &
                    "สินค้า 1 รหัส สามารถปรับได้เพียง 1 แถวต่อใบปรับสต็อก", "แจ้งเตือน")
            Return
        End If

        Dim targetRowIndex As Integer = GetTargetRowIndex()
        Dim row As DataGridViewRow = DataGridView1.Rows(targetRowIndex)
        ' The balance record's own IDs and stage go into the Tag. Unlike FillProductRow, no
        ' preferred-balance lookup overrides them.
        Dim info As New AdjustRowInfo With {
            .PipeID = ToIntValue(dr("pipe_id")),
            .WarehouseID = If(IsDBNull(dr("warehouse_id")), DBNull.Value, dr("warehouse_id")),
            .LocationID = If(IsDBNull(dr("location_id")), DBNull.Value, dr("location_id")),
            .PipeStage = dr("pipe_stage").ToString,
            .WeightStdUnit = ToDecimalValue(dr("pipe_weight_std_kg")),
            .WeightActualUnit = ToDecimalValue(dr("pipe_weight_actual_kg"))
        }

        row.Tag = info
        row.Height = DefaultGridRowHeight
        row.Cells(GridColumnIndex.Button).Value = "..."
        row.Cells(GridColumnIndex.PipeCode).Value = dr("pipe_code").ToString
        row.Cells(GridColumnIndex.PipeName).Value = dr("pipe_name").ToString
        ' The stage is added to the PipeType list before it is assigned, so a stage that is not in
        ' tbl_pipe_type does not become a combo value outside the list.
        EnsurePipeTypeComboValue(info.PipeStage)
        row.Cells(GridColumnIndex.PipeType).Value = info.PipeStage
        row.Cells(GridColumnIndex.Warehouse).Value = dr("warehouse_name").ToString
        ' Turns the Location cell into a read-only text cell that shows the location name.
        SetLocationDisplayCell(row, info, dr("warehouse_name").ToString)
        row.Cells(GridColumnIndex.QtyBefore).Value = FormatNumberValue(dr("quantity_balance"))

        ' A reused row keeps a quantity already typed in it. Only a blank cell gets "0.00".
        If row.Cells(GridColumnIndex.QtyAdjust).Value Is Nothing OrElse row.Cells(GridColumnIndex.QtyAdjust).Value.ToString.Trim = "" Then
            row.Cells(GridColumnIndex.QtyAdjust).Value = "0.00"
        End If

        ' Recalculates from the live balance, then renumbers rows in case GetTargetRowIndex
        ' appended one.
        RecalculateRow(row)
        Rows_level()

    End Sub

    ''' <summary>
    ''' Returns the first row that holds no item, which is usually the placeholder. If every row is
    ''' an item, it appends a new row with the "..." cell and returns its index. That new row gets
    ''' its RowNo later from Rows_level.
    ''' </summary>
    Private Function GetTargetRowIndex() As Integer

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsAdjustItemRow(row) Then
                Return row.Index
            End If
        Next

        Dim newRowIndex As Integer = DataGridView1.Rows.Add()
        DataGridView1.Rows(newRowIndex).Height = DefaultGridRowHeight
        DataGridView1.Rows(newRowIndex).Cells(GridColumnIndex.Button).Value = "..."

        Return newRowIndex

    End Function

    ''' <summary>
    ''' Builds the row Tag from the product row, then lets ApplyPreferredBalanceLocation move it to
    ''' the product's main balance record. The warehouse name is looked up again because that step
    ''' may change the warehouse. QtyBefore comes from GetCurrentBalance with the final values.
    ''' </summary>
    Private Sub FillProductRow(row As DataGridViewRow, dr As DataRow)

        Dim info As New AdjustRowInfo With {
            .PipeID = ToIntValue(dr("pipe_id")),
            .PipeStage = dr("pipe_stage").ToString,
            .WarehouseID = If(IsDBNull(dr("warehouse_id")), DBNull.Value, dr("warehouse_id")),
            .LocationID = If(IsDBNull(dr("location_id")), DBNull.Value, dr("location_id")),
            .WeightStdUnit = ToDecimalValue(dr("pipe_weight_std_kg")),
            .WeightActualUnit = ToDecimalValue(dr("pipe_weight_actual_kg"))
        }

        ApplyPreferredBalanceLocation(info)

        row.Tag = info
        row.Height = DefaultGridRowHeight
        row.Cells(GridColumnIndex.Button).Value = "..."
        row.Cells(GridColumnIndex.PipeCode).Value = dr("pipe_code").ToString
        row.Cells(GridColumnIndex.PipeName).Value = dr("pipe_name").ToString
        EnsurePipeTypeComboValue(info.PipeStage)
        row.Cells(GridColumnIndex.PipeType).Value = info.PipeStage
        ' The name from the product query is the fallback when WarehouseID is blank or the lookup
        ' finds nothing.
        row.Cells(GridColumnIndex.Warehouse).Value = GetWarehouseName(info.WarehouseID, dr("warehouse_name").ToString)
        SetLocationDisplayCell(row, info, row.Cells(GridColumnIndex.Warehouse).Value.ToString)
        row.Cells(GridColumnIndex.QtyBefore).Value = FormatNumberValue(GetCurrentBalance(info.PipeID, info.WarehouseID, info.LocationID, info.PipeStage))

        If row.Cells(GridColumnIndex.QtyAdjust).Value Is Nothing OrElse row.Cells(GridColumnIndex.QtyAdjust).Value.ToString.Trim = "" Then
            row.Cells(GridColumnIndex.QtyAdjust).Value = "0.00"
        End If

    End Sub

    ''' <summary>
    ''' Points the row at the pipe's "best" balance record. Non-zero balances come first, then the
    ''' larger absolute quantity, then the newest stock_id. Example: records (id 9, 0), (id 5, -3),
    ''' (id 4, 7) give id 4, since 0 is last and 7 beats 3. Warehouse and location are always
    ''' overwritten, even with NULL. Stage changes only when the record's stage is not blank. With
    ''' no records, the product's values stay.
    ''' </summary>
    Private Sub ApplyPreferredBalanceLocation(info As AdjustRowInfo)

        If info Is Nothing OrElse info.PipeID <= 0 Then Return

        Sql = "
            SELECT TOP 1
                bal.warehouse_id,
                bal.location_id,
                bal.pipe_stage
            FROM tbl_pipe_stock_balance bal
            WHERE bal.pipe_id = " & info.PipeID.ToString & "
            ORDER BY
                CASE WHEN ISNULL(bal.quantity_balance, 0) <> 0 THEN 0 ELSE 1 END,
                ABS(ISNULL(bal.quantity_balance, 0)) DESC,
                bal.stock_id DESC
        "
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return

        info.WarehouseID = If(IsDBNull(tb.Rows(0)("warehouse_id")), DBNull.Value, tb.Rows(0)("warehouse_id"))
        info.LocationID = If(IsDBNull(tb.Rows(0)("location_id")), DBNull.Value, tb.Rows(0)("location_id"))
        If Not IsDBNull(tb.Rows(0)("pipe_stage")) AndAlso tb.Rows(0)("pipe_stage").ToString.Trim <> "" Then
            info.PipeStage = tb.Rows(0)("pipe_stage").ToString
        End If

    End Sub

    ''' <summary>
    ''' Looks up a warehouse name by integer ID. A blank ID or a missing row returns fallbackName. A
    ''' non-numeric ID queries ID 0.
    ''' </summary>
    Private Function GetWarehouseName(warehouseID As Object, fallbackName As String) As String

        If warehouseID Is Nothing OrElse IsDBNull(warehouseID) OrElse warehouseID.ToString.Trim = "" Then
            Return fallbackName
        End If

        Sql = "
            SELECT TOP 1 ISNULL(warehouse_name, N'') AS warehouse_name
            FROM tbl_pipe_warehouse
            WHERE warehouse_id = " & ToIntValue(warehouseID).ToString
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return fallbackName
        Return tb.Rows(0)("warehouse_name").ToString

    End Function

    ''' <summary>
    ''' Returns the summed balance for a pipe. A blank warehouse or location adds no filter, so all
    ''' of them are summed, unlike BuildNullableSqlCondition's IS NULL. Stage filters only when some
    ''' record has that stage. Example: at one location, stage A holds 10 and stage B holds 5. Stage
    ''' "A" returns 10, while stage "C" finds no match and returns 15. No rows at all returns 0.
    ''' </summary>
    Private Function GetCurrentBalance(pipeID As Integer, warehouseID As Object, locationID As Object, pipeStage As String) As Decimal

        Dim baseCondition As String = "WHERE pipe_id = " & pipeID.ToString

        If warehouseID IsNot Nothing AndAlso Not IsDBNull(warehouseID) AndAlso warehouseID.ToString.Trim <> "" Then
            baseCondition &= " AND warehouse_id = " & ToIntValue(warehouseID).ToString
        End If

        If locationID IsNot Nothing AndAlso Not IsDBNull(locationID) AndAlso locationID.ToString.Trim <> "" Then
            baseCondition &= " AND location_id = " & ToIntValue(locationID).ToString
        End If

        ' HasBalanceForStage overwrites the shared Sql and runs its own query. The sum query below
        ' must therefore be assigned after this check, not before.
        If pipeStage.Trim <> "" AndAlso HasBalanceForStage(baseCondition, pipeStage) Then
            baseCondition &= " AND ISNULL(pipe_stage, N'') = N'" & pipeStage.Replace("'", "''") & "'"
        End If

        Sql = "
            SELECT ISNULL(SUM(quantity_balance), 0) AS quantity_balance
            FROM tbl_pipe_stock_balance
            " & baseCondition
        Dim tb As DataTable = cmd_excuteTeDataTable()

        If tb.Rows.Count = 0 Then Return 0
        Return ToDecimalValue(tb.Rows(0)("quantity_balance"))

    End Function

    ''' <summary>
    ''' Reports whether any balance record matches baseCondition plus the given stage, with NULL
    ''' stage read as empty. baseCondition must already begin with WHERE, because this query only
    ''' appends an AND clause.
    ''' </summary>
    Private Function HasBalanceForStage(baseCondition As String, pipeStage As String) As Boolean

        Sql = "
            SELECT TOP 1 1
            FROM tbl_pipe_stock_balance
            " & baseCondition & "
              AND ISNULL(pipe_stage, N'') = N'" & pipeStage.Replace("'", "''") & "'
        "
        Dim tb As DataTable = cmd_excuteTeDataTable()
        Return tb.Rows.Count > 0

    End Function

    ''' <summary>
    ''' Builds a SQL equality for an integer ID column. A blank, Nothing or DBNull value gives
    ''' "column IS NULL", and a non-numeric value gives "= 0". Example: ("bal.location_id", 7) gives
    ''' "bal.location_id = 7".
    ''' </summary>
    Private Function BuildNullableSqlCondition(columnName As String, value As Object) As String

        If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString.Trim = "" Then
            Return columnName & " IS NULL"
        End If

        Return columnName & " = " & ToIntValue(value).ToString

    End Function

    ''' <summary>
    ''' Adds a stage to the PipeType combo column's list if it is missing, so assigning it to a cell
    ''' does not hold a value outside the list. Blank stages are skipped, and cells keep them as
    ''' they are.
    ''' </summary>
    Private Sub EnsurePipeTypeComboValue(pipeStage As String)

        If pipeStage Is Nothing OrElse pipeStage.Trim = "" Then Return

        Dim combo As DataGridViewComboBoxColumn = TryCast(DataGridView1.Columns(GridColumnIndex.PipeType), DataGridViewComboBoxColumn)
        If combo Is Nothing Then Return
        If Not combo.Items.Contains(pipeStage) Then
            combo.Items.Add(pipeStage)
        End If

    End Sub

    Private Sub EnsureLocationComboValue(locationID As Object, warehouseID As Object, warehouseName As String)

        If locationID Is Nothing OrElse IsDBNull(locationID) OrElse locationID.ToString.Trim = "" Then Return

        Dim combo As DataGridViewComboBoxColumn = TryCast(DataGridView1.Columns(GridColumnIndex.Location), DataGridViewComboBoxColumn)
        If combo Is Nothing Then Return
        Dim tb As DataTable = TryCast(combo.DataSource, DataTable)
        If tb Is Nothing Then Return

        Dim locationValue As Integer = ToIntValue(locationID)
        If locationValue <= 0 Then Return
        If tb.Select("location_id = " & locationValue.ToString).Length > 0 Then Return

        Dim newRow As DataRow = tb.NewRow()
        newRow("location_id") = locationValue
        newRow("warehouse_id") = If(warehouseID Is Nothing OrElse IsDBNull(warehouseID), DBNull.Value, warehouseID)
        newRow("location_display") = "สถานที่เก็บ ID " & locationValue.ToString
        tb.Rows.Add(newRow)

    End Sub

    ''' <summary>
    ''' Swaps the row's Location combo cell for a read-only text cell holding the location name. If
    ''' the swap leaves the row with more cells than the grid has columns, the cell after Location
    ''' is removed so the counts match. Because the cell then holds a name and not an ID,
    ''' UpdateLocationInfo acts only when that text parses as a positive integer.
    ''' </summary>
    Private Sub SetLocationDisplayCell(row As DataGridViewRow, info As AdjustRowInfo, warehouseName As String)

        If row Is Nothing Then Return

        Dim locationDisplayName As String = GetLocationDisplayName(info.LocationID, warehouseName)
        row.Cells(GridColumnIndex.Location) = New DataGridViewTextBoxCell() : If row.Cells.Count > row.DataGridView.ColumnCount Then row.Cells.RemoveAt(GridColumnIndex.Location + 1)
        row.Cells(GridColumnIndex.Location).ReadOnly = True
        row.Cells(GridColumnIndex.Location).Value = locationDisplayName

    End Sub

    ''' <summary>
    ''' Returns the location's name. It returns "" for a blank ID, or a label built from the ID when
    ''' no row is found or the name is empty.
    ''' </summary>
    Private Function GetLocationDisplayName(locationID As Object, warehouseName As String) As String

        If locationID Is Nothing OrElse IsDBNull(locationID) OrElse locationID.ToString.Trim = "" Then
            Return ""
        End If

        Sql = "
            SELECT TOP 1
                ISNULL(lct.location_name, N'') AS location_display
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            WHERE lct.location_id = " & ToIntValue(locationID).ToString
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count > 0 AndAlso tb.Rows(0)("location_display").ToString.Trim <> "" Then
            Return tb.Rows(0)("location_display").ToString
        End If

        Return "ที่เก็บ ID " & ToIntValue(locationID).ToString

    End Function

#End Region

#Region "คำนวณ และ ยืนยัน"

    ''' <summary>
    ''' While locked, any cell edit is cancelled before it starts and the lock warning is shown.
    ''' Read-only columns already stop most edits, so this also covers cells such as the swapped
    ''' Location cell.
    ''' </summary>
    Private Sub DataGridView1_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit

        If Not IsAppliedAdjustEditLocked() Then Return

        e.Cancel = True
        ShowAppliedAdjustLockedMessage()

    End Sub

    ''' <summary>
    ''' Only QtyAdjust changes trigger a recalculation. Changes are ignored during LoadAdjustItems,
    ''' and events with a header row index are ignored too.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

        If _isLoadingAdjustItems Then Return
        If e.RowIndex < 0 Then Return
        If e.ColumnIndex = GridColumnIndex.QtyAdjust Then
            RecalculateRow(DataGridView1.Rows(e.RowIndex))
        End If

    End Sub

    ''' <summary>
    ''' Commits the current cell as soon as it turns dirty, so CellValueChanged, and with it
    ''' RecalculateRow, fires while the user is still in the cell instead of only when the cell is
    ''' left.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' Computes QtyBefore and QtyAfter for an item row. First the location is refreshed, then the
    ''' live balance is queried again. Rows without an item are skipped. The sign is -1 for the
    ''' decrease type and +1 for anything else. Example: before 100 with adjust 5 gives 95 for
    ''' decrease and 105 for increase. A blank or invalid adjust reads as 0, so after equals before.
    ''' </summary>
    Private Sub RecalculateRow(row As DataGridViewRow)

        If row Is Nothing OrElse Not IsAdjustItemRow(row) Then Return

        Dim info As AdjustRowInfo = DirectCast(row.Tag, AdjustRowInfo)
        UpdateLocationInfo(row, info)

        Dim qtyBefore As Decimal = GetCurrentBalance(info.PipeID, info.WarehouseID, info.LocationID, info.PipeStage)
        Dim qtyAdjust As Decimal = GetGridDecimal(row, GridColumnIndex.QtyAdjust)
        Dim signAmount As Decimal = If(Combo_adjust_type.Text.Trim = AdjustTypeDecrease, -1D, 1D)
        Dim qtyAfter As Decimal = qtyBefore + (qtyAdjust * signAmount)

        row.Cells(GridColumnIndex.QtyBefore).Value = FormatNumberValue(qtyBefore)
        row.Cells(GridColumnIndex.QtyAfter).Value = FormatNumberValue(qtyAfter)

    End Sub

    ''' <summary>
    ''' If the Location cell holds a positive integer location ID, it reloads that location's
    ''' warehouse ID and name into the row. It then picks the stage of the pipe's preferred balance
    ''' there and shows it. Anything else leaves the row unchanged.
    ''' </summary>
    Private Sub UpdateLocationInfo(row As DataGridViewRow, info As AdjustRowInfo)

        Dim locationValue As Object = GetGridValue(row, GridColumnIndex.Location)
        If locationValue Is Nothing OrElse IsDBNull(locationValue) OrElse locationValue.ToString.Trim = "" Then Return

        Dim locationID As Integer = 0
        If Not Integer.TryParse(locationValue.ToString, locationID) OrElse locationID <= 0 Then Return

        Sql = "
            SELECT TOP 1
                lct.location_id,
                lct.warehouse_id,
                ISNULL(wh.warehouse_name, N'') AS warehouse_name
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            WHERE lct.location_id = " & locationID.ToString
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return

        ' The location is stored as an Integer here, while other paths keep whatever type the
        ' database returned. SafeSignatureValue compares them as trimmed strings.
        info.LocationID = CInt(tb.Rows(0)("location_id"))
        info.WarehouseID = If(IsDBNull(tb.Rows(0)("warehouse_id")), DBNull.Value, tb.Rows(0)("warehouse_id"))
        row.Cells(GridColumnIndex.Warehouse).Value = tb.Rows(0)("warehouse_name").ToString
        ApplyBalanceStageForSelectedLocation(info)
        EnsurePipeTypeComboValue(info.PipeStage)
        row.Cells(GridColumnIndex.PipeType).Value = info.PipeStage

    End Sub

    ''' <summary>
    ''' Any grid data error, such as a cell value missing from its combo list, is kept from throwing
    ''' an exception or showing the default error dialog.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        e.ThrowException = False
    End Sub

    ''' <summary>
    ''' Sets info.PipeStage to the stage of the pipe's preferred balance record, filtered by the
    ''' warehouse and location when they are set. It uses the same non-zero-first,
    ''' larger-absolute-quantity, newest-stock_id order as ApplyPreferredBalanceLocation. If nothing
    ''' is found, or the stage is blank, the current stage stays.
    ''' </summary>
    Private Sub ApplyBalanceStageForSelectedLocation(info As AdjustRowInfo)

        If info Is Nothing OrElse info.PipeID <= 0 Then Return

        Dim condition As String = "WHERE pipe_id = " & info.PipeID.ToString
        If info.WarehouseID IsNot Nothing AndAlso Not IsDBNull(info.WarehouseID) AndAlso info.WarehouseID.ToString.Trim <> "" Then
            condition &= " AND warehouse_id = " & ToIntValue(info.WarehouseID).ToString
        End If
        If info.LocationID IsNot Nothing AndAlso Not IsDBNull(info.LocationID) AndAlso info.LocationID.ToString.Trim <> "" Then
            condition &= " AND location_id = " & ToIntValue(info.LocationID).ToString
        End If

        Sql = "
            SELECT TOP 1 ISNULL(pipe_stage, N'') AS pipe_stage
            FROM tbl_pipe_stock_balance
            " & condition & "
            ORDER BY
                CASE WHEN ISNULL(quantity_balance, 0) <> 0 THEN 0 ELSE 1 END,
                ABS(ISNULL(quantity_balance, 0)) DESC,
                stock_id DESC
        "
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return
        If tb.Rows(0)("pipe_stage").ToString.Trim <> "" Then
            info.PipeStage = tb.Rows(0)("pipe_stage").ToString
        End If

    End Sub

    ''' <summary>
    ''' A type change flips the sign of every row, so each row is recalculated. That also queries
    ''' each row's live balance again. Rows without an item are skipped inside RecalculateRow.
    ''' </summary>
    Private Sub Combo_adjust_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_adjust_type.SelectedIndexChanged

        For Each row As DataGridViewRow In DataGridView1.Rows
            RecalculateRow(row)
        Next

    End Sub

    Private Sub Combo_adjust_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_adjust_status.SelectedIndexChanged
        ApplyAdjustStatusColor()
    End Sub

    ''' <summary>
    ''' Colours the status combo by its text: light green for completed, pink and red for draft,
    ''' grey for cancelled. Any other value, including blank, gives white and black.
    ''' </summary>
    Private Sub ApplyAdjustStatusColor()

        Dim bg As Color = Color.White
        Dim fg As Color = Color.Black
        Select Case Combo_adjust_status.Text.Trim
            Case AdjustStatusCompleted
                bg = Color.Honeydew
                fg = Color.DarkGreen
            Case AdjustStatusDraft
                bg = Color.MistyRose
                fg = Color.Red
            Case AdjustStatusCancelled
                bg = Color.Gainsboro
                fg = Color.DimGray
        End Select

        Combo_adjust_status.BackColor = bg
        Combo_adjust_status.ForeColor = fg

    End Sub

    ''' <summary>
    ''' Pending cell edits are committed before validating, so a quantity still being typed is
    ''' counted. Then validation, the user's confirmation and the insert or update run, in that
    ''' order.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        CommitGridEdit()

        If Not ValidateBeforeSave() Then Return
        If confirm(GetSaveConfirmMessage(), "ยืนยัน") = MsgBoxResult.No Then Return

        If FormMode = "Edit" AndAlso EditID > 0 Then
            Update_Table()
        Else
            Insert_into()
        End If

    End Sub

    ''' <summary>
    ''' Commits a dirty cell first, then ends edit mode, so the grid values that SaveItems reads
    ''' match what the user sees.
    ''' </summary>
    Private Sub CommitGridEdit()

        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
        DataGridView1.EndEdit()

    End Sub

    ''' <summary>
    ''' Checks the header fields, at least one item row, the lock signature, one row per pipe, and a
    ''' positive quantity on every row. The first failure shows a message, and for row checks moves
    ''' the focus. It returns False on the first failure.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean

        If txt_adjust_number.Text.Trim = "" Then
            msg_confirm("กรุณาระบุเลขที่เอกสาร !", "แจ้งเตือน")
            Return False
        End If

        If Combo_adjust_type.Text.Trim = "" Then
            msg_confirm("กรุณาเลือกประเภทปรับสต็อก !", "แจ้งเตือน")
            Return False
        End If

        If Combo_adjust_status.Text.Trim = "" Then
            msg_confirm("กรุณาเลือกสถานะเอกสาร !", "แจ้งเตือน")
            Return False
        End If

        If CountItemRows() = 0 Then
            msg_confirm("กรุณาเพิ่มรายการสินค้าอย่างน้อย 1 รายการ !", "แจ้งเตือน")
            Return False
        End If

        ' The signature covers only item rows: pipe, warehouse, location, stage, quantity and
        ' remark, in row order. Header fields such as date, reason, remark and status can still
        ' change on a locked document. Moving it to cancelled, for example, saves with no
        ' movements.
        If IsAppliedAdjustEditLocked() AndAlso _lockedAdjustItemSignature <> BuildAdjustItemSignature() Then
            msg_confirm("เอกสารนี้ปรับสต็อกแล้ว ไม่สามารถเปลี่ยนแปลงรายการ จำนวน หรือหมายเหตุได้" & vbCrLf &
                    "หากจำเป็นต้องแก้ไข กรุณายกเลิกเอกสารเดิม แล้วสร้างใบปรับสต็อกใหม่", "แจ้งเตือน")
            Return False
        End If

        If Not ValidateNoDuplicatePipeRows() Then Return False

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsAdjustItemRow(row) Then Continue For
            ' Quantities must be positive because the direction comes from the type combo. For
            ' example, "-5" or "0" is rejected.
            If GetGridDecimal(row, GridColumnIndex.QtyAdjust) <= 0 Then
                msg_confirm("จำนวนปรับต้องมากกว่า 0", "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(GridColumnIndex.QtyAdjust)
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Builds the confirmation text from the header fields and the item count, formatted with
    ''' "#,##0", so 1234 items shows as "1,234".
    ''' </summary>
    Private Function GetSaveConfirmMessage() As String
        Return "ยืนยันบันทึกใบปรับสต็อก ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
               "- เลขที่: " & txt_adjust_number.Text.Trim & vbCrLf &
               "- ประเภท: " & Combo_adjust_type.Text.Trim & vbCrLf &
               "- สถานะ: " & Combo_adjust_status.Text.Trim & vbCrLf &
               "- รายการสินค้า: " & CountItemRows().ToString("#,##0") & " รายการ"
    End Function

#End Region

#Region "บันทึกข้อมูล"

    ''' <summary>
    ''' Saves a new document. It fetches a fresh number, opens a transaction, inserts the header to
    ''' get its id, then inserts the items and syncs movements, and commits. Any exception rolls
    ''' back and shows the message. The form is cleared and closed only after a successful commit.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        Dim tx As SqlClient.SqlTransaction = Nothing
        Try
            ' The number is fetched again here, outside the transaction, so the saved number may
            ' differ from the preview shown earlier.
            txt_adjust_number.Text = PreviewPipeDocNo("tbl_pipe_stock_adjust_header", "adjust_number", "ADJ", "MONTH")
            connect()
            ' The connection used depends on whether the connection-switch setting is empty.
            Dim conn As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
            tx = conn.BeginTransaction()

            Dim adjustID As Integer = InsertHeader(conn, tx)
            SaveItems(adjustID, conn, tx)
            SyncAdjustStockMovement(conn, tx)

            tx.Commit()
            msg_ok("บันทึกใบปรับสต็อก สำเร็จ", "สำเร็จ")

            If frmPipeAdjustList.Visible Then
                frmPipeAdjustList.Search_data_To_DataGridView1()
            End If

            ' Clearing before Close puts FormMode back to "AddNew" and unlocks the form for its
            ' next use.
            Clear_TextBox()
            Me.Close()

        Catch ex As Exception
            ' tx is still Nothing if connect or BeginTransaction failed, so there is nothing to
            ' roll back in that case.
            If tx IsNot Nothing Then tx.Rollback()
            msg_error("บันทึกใบปรับสต็อกผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Saves an existing document inside one transaction. It updates the header, deletes all item
    ''' rows, inserts the grid's rows again under EditID, and syncs movements. A failure at any step
    ''' rolls all of it back.
    ''' </summary>
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor
        Dim tx As SqlClient.SqlTransaction = Nothing
        Try
            connect()
            Dim conn As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
            tx = conn.BeginTransaction()

            UpdateHeader(conn, tx)
            DeleteItems(EditID, conn, tx)
            SaveItems(EditID, conn, tx)
            SyncAdjustStockMovement(conn, tx)

            tx.Commit()
            msg_ok("แก้ไขใบปรับสต็อก สำเร็จ", "สำเร็จ")

            If frmPipeAdjustList.Visible Then
                frmPipeAdjustList.Search_data_To_DataGridView1()
            End If

            Clear_TextBox()
            Me.Close()

        Catch ex As Exception
            If tx IsNot Nothing Then tx.Rollback()
            msg_error("แก้ไขใบปรับสต็อกผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Inserts the header and returns the new adjust_id through OUTPUT INSERTED. created_at uses
    ''' the database server's clock.
    ''' </summary>
    Private Function InsertHeader(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction) As Integer

        Using cmd As New SqlClient.SqlCommand("
            INSERT INTO tbl_pipe_stock_adjust_header
            (
                adjust_number,
                adjust_date,
                adjust_type,
                adjust_reason,
                reference_no,
                adjust_status,
                adjust_remark,
                created_by,
                created_at
            )
            OUTPUT INSERTED.adjust_id
            VALUES
            (
                @adjust_number,
                @adjust_date,
                @adjust_type,
                @adjust_reason,
                @reference_no,
                @adjust_status,
                @adjust_remark,
                @created_by,
                GETDATE()
            )
        ", activeConnection, transaction)
            AddHeaderParameters(cmd)
            Return CInt(cmd.ExecuteScalar())
        End Using

    End Function

    ''' <summary>
    ''' Updates the header by EditID. adjust_number is not in the SET list, so the stored number
    ''' stays. created_by is written only if it was NULL, and updated_at takes the server time.
    ''' </summary>
    Private Sub UpdateHeader(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)

        Using cmd As New SqlClient.SqlCommand("
            UPDATE tbl_pipe_stock_adjust_header SET
                adjust_date = @adjust_date,
                adjust_type = @adjust_type,
                adjust_reason = @adjust_reason,
                reference_no = @reference_no,
                adjust_status = @adjust_status,
                adjust_remark = @adjust_remark,
                created_by = ISNULL(created_by, @created_by),
                updated_at = GETDATE()
            WHERE adjust_id = @adjust_id
        ", activeConnection, transaction)
            AddHeaderParameters(cmd)
            cmd.Parameters.AddWithValue("@adjust_id", EditID)
            cmd.ExecuteNonQuery()
        End Using

    End Sub

    Private Sub AddHeaderParameters(command As SqlClient.SqlCommand)
        command.Parameters.AddWithValue("@adjust_number", txt_adjust_number.Text.Trim)
        command.Parameters.AddWithValue("@adjust_date", DateTime_adjust_date.Value.Date)
        command.Parameters.AddWithValue("@adjust_type", Combo_adjust_type.Text.Trim)
        command.Parameters.AddWithValue("@adjust_reason", Combo_adjust_reason.Text.Trim)
        command.Parameters.AddWithValue("@reference_no", txt_reference_no.Text.Trim)
        command.Parameters.AddWithValue("@adjust_status", Combo_adjust_status.Text.Trim)
        command.Parameters.AddWithValue("@adjust_remark", txt_adjust_remark.Text.Trim)
        command.Parameters.AddWithValue("@created_by", GetPipeCurrentAccountFullName())
    End Sub

    ''' <summary>
    ''' Removes every item row of the given adjust_id, so SaveItems can write the grid again from
    ''' scratch.
    ''' </summary>
    Private Sub DeleteItems(adjustID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)

        Using cmd As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_stock_adjust_item WHERE adjust_id = @adjust_id", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@adjust_id", adjustID)
            cmd.ExecuteNonQuery()
        End Using

    End Sub

    ''' <summary>
    ''' Inserts one row per item. Before, adjust and after quantities come from the grid cells as
    ''' last computed, not from a new balance query. Weights are unit weight times quantity, for
    ''' example standard weight 2.5 × adjust 10 = 25. The adjust weight is unsigned, like the
    ''' quantity.
    ''' </summary>
    Private Sub SaveItems(adjustID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)

        For Each row As DataGridViewRow In DataGridView1.Rows

            If Not IsAdjustItemRow(row) Then Continue For

            Dim info As AdjustRowInfo = DirectCast(row.Tag, AdjustRowInfo)
            Dim qtyBefore As Decimal = GetGridDecimal(row, GridColumnIndex.QtyBefore)
            Dim qtyAdjust As Decimal = GetGridDecimal(row, GridColumnIndex.QtyAdjust)
            Dim qtyAfter As Decimal = GetGridDecimal(row, GridColumnIndex.QtyAfter)
            Dim weightStdBefore As Decimal = info.WeightStdUnit * qtyBefore
            Dim weightStdAdjust As Decimal = info.WeightStdUnit * qtyAdjust
            Dim weightStdAfter As Decimal = info.WeightStdUnit * qtyAfter
            Dim weightActualBefore As Decimal = info.WeightActualUnit * qtyBefore
            Dim weightActualAdjust As Decimal = info.WeightActualUnit * qtyAdjust
            Dim weightActualAfter As Decimal = info.WeightActualUnit * qtyAfter

            Using cmd As New SqlClient.SqlCommand("
                INSERT INTO tbl_pipe_stock_adjust_item
                (
                    adjust_id,
                    pipe_id,
                    warehouse_id,
                    location_id,
                    pipe_stage,
                    quantity_before,
                    quantity_adjust,
                    quantity_after,
                    weight_std_before,
                    weight_std_adjust,
                    weight_std_after,
                    weight_actual_before,
                    weight_actual_adjust,
                    weight_actual_after,
                    item_remark
                )
                VALUES
                (
                    @adjust_id,
                    @pipe_id,
                    @warehouse_id,
                    @location_id,
                    @pipe_stage,
                    @quantity_before,
                    @quantity_adjust,
                    @quantity_after,
                    @weight_std_before,
                    @weight_std_adjust,
                    @weight_std_after,
                    @weight_actual_before,
                    @weight_actual_adjust,
                    @weight_actual_after,
                    @item_remark
                )
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@adjust_id", adjustID)
                cmd.Parameters.AddWithValue("@pipe_id", info.PipeID)
                ' Blank IDs are stored as NULL.
                cmd.Parameters.AddWithValue("@warehouse_id", NullIfBlankObject(info.WarehouseID))
                cmd.Parameters.AddWithValue("@location_id", NullIfBlankObject(info.LocationID))
                cmd.Parameters.AddWithValue("@pipe_stage", info.PipeStage)
                cmd.Parameters.AddWithValue("@quantity_before", qtyBefore)
                cmd.Parameters.AddWithValue("@quantity_adjust", qtyAdjust)
                cmd.Parameters.AddWithValue("@quantity_after", qtyAfter)
                cmd.Parameters.AddWithValue("@weight_std_before", weightStdBefore)
                cmd.Parameters.AddWithValue("@weight_std_adjust", weightStdAdjust)
                cmd.Parameters.AddWithValue("@weight_std_after", weightStdAfter)
                cmd.Parameters.AddWithValue("@weight_actual_before", weightActualBefore)
                cmd.Parameters.AddWithValue("@weight_actual_adjust", weightActualAdjust)
                cmd.Parameters.AddWithValue("@weight_actual_after", weightActualAfter)
                cmd.Parameters.AddWithValue("@item_remark", GetGridText(row, GridColumnIndex.Remark))
                cmd.ExecuteNonQuery()
            End Using
        Next

    End Sub

    ''' <summary>
    ''' Builds stock movements only when the status is completed. Each item becomes one movement:
    ''' "OUT" for the decrease type, otherwise "IN", with the positive quantity and weights.
    ''' SyncStockDocument is called for every status, with the document number, the date, the
    ''' include flag and the list, which may be empty.
    ''' </summary>
    Private Sub SyncAdjustStockMovement(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)

        Dim includeMovement As Boolean = Combo_adjust_status.Text.Trim = AdjustStatusCompleted
        Dim movements As New List(Of PipeStockMovement)

        If includeMovement Then
            For Each row As DataGridViewRow In DataGridView1.Rows
                If Not IsAdjustItemRow(row) Then Continue For

                Dim info As AdjustRowInfo = DirectCast(row.Tag, AdjustRowInfo)
                Dim qtyAdjust As Decimal = GetGridDecimal(row, GridColumnIndex.QtyAdjust)
                ' Rows with a quantity of 0 or less produce no movement.
                If qtyAdjust <= 0 Then Continue For

                movements.Add(New PipeStockMovement With {
                    .MoveDate = DateTime_adjust_date.Value.Date,
                    .PipeID = info.PipeID,
                    .WarehouseID = NullIfBlankObject(info.WarehouseID),
                    .LocationID = NullIfBlankObject(info.LocationID),
                    .PipeStage = info.PipeStage,
                    .MoveType = If(Combo_adjust_type.Text.Trim = AdjustTypeDecrease, "OUT", "IN"),
                    .Quantity = qtyAdjust,
                    .WeightStd = info.WeightStdUnit * qtyAdjust,
                    .WeightActual = info.WeightActualUnit * qtyAdjust,
                    .Remark = GetGridText(row, GridColumnIndex.Remark),
                    .CreatedBy = GetPipeCurrentAccountFullName()
                })
            Next
        End If

        SyncStockDocument("PIPE_STOCK_ADJUST", txt_adjust_number.Text.Trim, DateTime_adjust_date.Value.Date, includeMovement, movements,
                          activeConnection, transaction)

    End Sub

#End Region

#Region "โหลดข้อมูลสำหรับแก้ไข"

    ''' <summary>
    ''' Loads a header and its items for editing. If the id is not found, the form is left as it is.
    ''' The lock flag comes from the status as set in the combo. The item signature is taken after
    ''' the items load, and only for locked documents. Errors are shown rather than thrown.
    ''' </summary>
    Friend Sub LoadAdjustForEdit(adjustID As Integer)

        Try
            Sql = "
                SELECT TOP 1 *
                FROM tbl_pipe_stock_adjust_header
                WHERE adjust_id = " & adjustID.ToString
            Dim tb As DataTable = cmd_excuteTeDataTable()

            If tb.Rows.Count = 0 Then Return

            Dim dr As DataRow = tb.Rows(0)
            FormMode = "Edit"
            EditID = adjustID
            txt_adjust_number.Text = dr("adjust_number").ToString
            DateTime_adjust_date.Value = If(IsDBNull(dr("adjust_date")), Today, CDate(dr("adjust_date")))
            Combo_adjust_type.Text = dr("adjust_type").ToString
            Combo_adjust_status.Text = dr("adjust_status").ToString
            ' Read back from the combo after assignment, so the status has to match a listed item
            ' exactly to lock the document.
            _isAppliedAdjustEditLocked = Combo_adjust_status.Text.Trim = AdjustStatusCompleted
            Combo_adjust_reason.Text = dr("adjust_reason").ToString
            txt_reference_no.Text = dr("reference_no").ToString
            txt_adjust_remark.Text = dr("adjust_remark").ToString

            LoadAdjustItems(adjustID)
            ' Must run after LoadAdjustItems and after FormMode is set to "Edit". Otherwise the
            ' signature would describe an empty or unlocked grid.
            _lockedAdjustItemSignature = If(IsAppliedAdjustEditLocked(), BuildAdjustItemSignature(), "")
            ApplyStockAppliedEditLock()
            UpdateContextMessage()

        Catch ex As Exception
            msg_error("โหลดข้อมูลใบปรับสต็อกผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the grid from stored item rows and shows the stored before, adjust and after
    ''' quantities without recalculating. Unit weights come from the current product, with the same
    ''' fallbacks as the lookups. The loading flag is reset in Finally, so a failed load does not
    ''' block later recalculation.
    ''' </summary>
    Private Sub LoadAdjustItems(adjustID As Integer)

        _isLoadingAdjustItems = True

        Try
            Sql = "
                SELECT
                    itm.*,
                    prd.pipe_code,
                    prd.pipe_name,
                    ISNULL(NULLIF(prd.pipe_weight_std_kg, 0), 0) AS pipe_weight_std_kg,
                    ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), ISNULL(prd.pipe_weight_std_kg, 0)) AS pipe_weight_actual_kg,
                    ISNULL(wh.warehouse_name, N'') AS warehouse_name
                FROM tbl_pipe_stock_adjust_item itm
                LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                LEFT JOIN tbl_pipe_warehouse wh ON itm.warehouse_id = wh.warehouse_id
                WHERE itm.adjust_id = " & adjustID.ToString & "
                ORDER BY itm.adjust_item_id
            "
            Dim tb As DataTable = cmd_excuteTeDataTable()
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To tb.Rows.Count - 1
                Dim rowIndex As Integer = DataGridView1.Rows.Add()
                Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
                Dim dr As DataRow = tb.Rows(i)
                Dim info As New AdjustRowInfo With {
                    .PipeID = ToIntValue(dr("pipe_id")),
                    .WarehouseID = If(IsDBNull(dr("warehouse_id")), DBNull.Value, dr("warehouse_id")),
                    .LocationID = If(IsDBNull(dr("location_id")), DBNull.Value, dr("location_id")),
                    .PipeStage = dr("pipe_stage").ToString,
                    .WeightStdUnit = ToDecimalValue(dr("pipe_weight_std_kg")),
                    .WeightActualUnit = ToDecimalValue(dr("pipe_weight_actual_kg"))
                }
                ' The stage may be replaced by the stage of the current preferred balance, so it
                ' can differ from the stored pipe_stage. The signature then uses this replaced
                ' stage.
                ApplyBalanceStageForSelectedLocation(info)

                row.Height = DefaultGridRowHeight
                row.Tag = info
                row.Cells(GridColumnIndex.Button).Value = "..."
                row.Cells(GridColumnIndex.RowNo).Value = i + 1
                row.Cells(GridColumnIndex.PipeCode).Value = dr("pipe_code").ToString
                row.Cells(GridColumnIndex.PipeName).Value = dr("pipe_name").ToString
                EnsurePipeTypeComboValue(info.PipeStage)
                row.Cells(GridColumnIndex.PipeType).Value = info.PipeStage
                row.Cells(GridColumnIndex.Warehouse).Value = dr("warehouse_name").ToString
                SetLocationDisplayCell(row, info, dr("warehouse_name").ToString)
                row.Cells(GridColumnIndex.QtyBefore).Value = FormatNumberValue(dr("quantity_before"))
                row.Cells(GridColumnIndex.QtyAdjust).Value = FormatNumberValue(dr("quantity_adjust"))
                row.Cells(GridColumnIndex.QtyAfter).Value = FormatNumberValue(dr("quantity_after"))
                row.Cells(GridColumnIndex.Remark).Value = dr("item_remark").ToString
            Next

            ' A document with no items still gets a placeholder row with the "..." cell.
            If DataGridView1.Rows.Count = 0 Then AddNewRow()

        Finally
            _isLoadingAdjustItems = False
        End Try

    End Sub

#End Region

#Region "การตรวจสอบรายการสินค้า"

    ''' <summary>
    ''' Counts rows that hold an item. The placeholder and other rows without a Tag are not counted.
    ''' </summary>
    Private Function CountItemRows() As Integer

        Dim itemCount As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsAdjustItemRow(row) Then
                itemCount += 1
            End If
        Next
        Return itemCount

    End Function

    ''' <summary>
    ''' Joins each item row's pipe, warehouse, location, stage, quantity and remark with "|", and
    ''' joins the rows with ";". The quantity uses "0.########", so 5.00 becomes "5" and 2.50
    ''' becomes "2.5". Example row: "15|2|7|A|5|". Row order is part of the value.
    ''' </summary>
    Private Function BuildAdjustItemSignature() As String

        Dim items As New List(Of String)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsAdjustItemRow(row) Then Continue For

            Dim info As AdjustRowInfo = DirectCast(row.Tag, AdjustRowInfo)
            items.Add(String.Join("|", New String() {
                info.PipeID.ToString,
                SafeSignatureValue(info.WarehouseID),
                SafeSignatureValue(info.LocationID),
                SafeSignatureValue(info.PipeStage),
                GetGridDecimal(row, GridColumnIndex.QtyAdjust).ToString("0.########"),
                GetGridText(row, GridColumnIndex.Remark)
            }))
        Next

        Return String.Join(";", items)

    End Function

    ''' <summary>
    ''' Turns Nothing and DBNull into "", and trims other values, so a NULL ID and an empty one
    ''' produce the same signature part.
    ''' </summary>
    Private Function SafeSignatureValue(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString.Trim
    End Function

    ''' <summary>
    ''' The single test for "this row is an item": its Tag holds an AdjustRowInfo whose PipeID is
    ''' above 0.
    ''' </summary>
    Private Function IsAdjustItemRow(row As DataGridViewRow) As Boolean
        Return row IsNot Nothing AndAlso row.Tag IsNot Nothing AndAlso TypeOf row.Tag Is AdjustRowInfo AndAlso DirectCast(row.Tag, AdjustRowInfo).PipeID > 0
    End Function

    ''' <summary>
    ''' True if any item row, other than the one at ignoreRowIndex, already holds this pipe. With
    ''' the default of -1, no row is skipped. A pipe ID of 0 or below is never a duplicate.
    ''' </summary>
    Private Function IsDuplicatePipeInGrid(pipeID As Integer, Optional ignoreRowIndex As Integer = -1) As Boolean

        If pipeID <= 0 Then Return False

        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Index = ignoreRowIndex Then Continue For
            If Not IsAdjustItemRow(row) Then Continue For

            Dim rowInfo As AdjustRowInfo = DirectCast(row.Tag, AdjustRowInfo)
            If rowInfo.PipeID = pipeID Then Return True
        Next

        Return False

    End Function

    ''' <summary>
    ''' Stops at the second row holding a pipe already seen, shows its code (or "PipeID n" when the
    ''' code cell is blank), and moves focus to that row's code cell.
    ''' </summary>
    Private Function ValidateNoDuplicatePipeRows() As Boolean

        Dim seenPipeIDs As New Dictionary(Of Integer, String)

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsAdjustItemRow(row) Then Continue For

            Dim info As AdjustRowInfo = DirectCast(row.Tag, AdjustRowInfo)
            Dim pipeCode As String = GetGridText(row, GridColumnIndex.PipeCode)
            If pipeCode = "" Then pipeCode = "PipeID " & info.PipeID.ToString

            If seenPipeIDs.ContainsKey(info.PipeID) Then
                msg_confirm("พบรายการสินค้าซ้ำ: " & pipeCode & vbCrLf &
                        "กรุณาเลือกสินค้าแต่ละรหัสเพียง 1 แถวต่อใบปรับสต็อก", "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(GridColumnIndex.PipeCode)
                Return False
            End If

            seenPipeIDs.Add(info.PipeID, pipeCode)
        Next

        Return True

    End Function

#End Region

#Region "ฟังก์ชันช่วย"

    ''' <summary>
    ''' Turns a Nothing row or cell value into DBNull.Value, so the callers' blank checks treat both
    ''' the same way.
    ''' </summary>
    Private Function GetGridValue(row As DataGridViewRow, columnIndex As Integer) As Object
        If row Is Nothing OrElse row.Cells(columnIndex).Value Is Nothing Then Return DBNull.Value
        Return row.Cells(columnIndex).Value
    End Function

    Private Function GetGridText(row As DataGridViewRow, columnIndex As Integer) As String
        Dim value As Object = GetGridValue(row, columnIndex)
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString.Trim
    End Function

    ''' <summary>
    ''' Reads a cell as a number after removing commas, so "1,234.50" gives 1234.50. Blank or
    ''' invalid text gives 0.
    ''' </summary>
    Private Function GetGridDecimal(row As DataGridViewRow, columnIndex As Integer) As Decimal
        Return ToDecimalValue(GetGridText(row, columnIndex).Replace(",", ""))
    End Function

    ''' <summary>
    ''' Commas are removed and the rest is parsed with the current culture. A failed parse leaves 0,
    ''' so invalid input counts as zero.
    ''' </summary>
    Private Function ToDecimalValue(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Dim result As New Decimal
        Decimal.TryParse(value.ToString.Replace(",", ""), result)
        Return result
    End Function

    ''' <summary>
    ''' Integer parse with no decimals allowed, so "12.0" or "abc" gives 0. Nothing and DBNull also
    ''' give 0.
    ''' </summary>
    Private Function ToIntValue(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Dim result As Integer = 0
        Integer.TryParse(value.ToString, result)
        Return result
    End Function

    ''' <summary>
    ''' Formats as a number with two decimals and thousand separators, so 1234.5 becomes "1,234.50".
    ''' Invalid input shows "0.00".
    ''' </summary>
    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimalValue(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Nothing, DBNull and whitespace-only values become DBNull.Value for SQL parameters. Other
    ''' values pass through unchanged.
    ''' </summary>
    Private Function NullIfBlankObject(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        If value.ToString.Trim = "" Then Return DBNull.Value
        Return value
    End Function

    Private Function GetCurrentUserName() As String
        Return GetPipeCurrentAccountFullName()
    End Function

#End Region

End Class
