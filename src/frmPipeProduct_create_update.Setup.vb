' Runs the create and edit dialog for a pipe product. The Load handler styles the routing grid and
' prepares the roll template grids, the image panel and the tab states, and Clear_TextBox resets
' the fields and IDs for a new entry. Three lookup combos are filled from the database by loaders
' that keep the currently held ID selectable and set IsLoadingComboData, so the change handlers
' ignore binding events. The type combo is owner-drawn and tinted by GetPipeTypeColor, and picking
' a type reapplies default routing and the roll tab state. btn_confirm_Click checks IDs, text,
' numbers and routing in a fixed order, then inserts or updates according to FormMode.
Imports DevExpress.XtraEditors

Partial Public Class frmPipeProduct_create_update
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPipeProduct_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The code cannot be typed; it is filled only from PreviewPipeCode, either by
        ' Clear_TextBox or by the editor's button.
        txt_code.ReadOnly = True

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' With AutoSizeRowsMode set to None, rows stay at the template height even though cell
            ' text is allowed to wrap.
            .RowTemplate.Height = RoutingGridRowHeight
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .Columns(0).Width = 50
        End With
        ' The routing columns are built only when the machine_id column is absent, so a grid that
        ' already has its columns is not rebuilt on load.
        If Not DataGridView1.Columns.Contains("machine_id") Then
            SetupRoutingGrid()
        End If
        ' One helper configures both roll template grids, so the spec grid and the step grid share
        ' the same layout rules.
        SetupRollTemplateGrid(DataGridView_roll_spec)
        SetupRollTemplateGrid(DataGridView_roll_step)
        XtraTabControl1.SelectedTabPage = XtraTabPage1
        SetupProductImagePanel()
        ' The image is loaded only after its panel is set up, and the roll tab state is applied
        ' after the roll data has loaded; the product type lock is applied last.
        LoadProductImage()
        LoadRollTemplateData()
        ApplyRollTemplateTabState()
        control_btn_image()
        ApplyProductTypeEditLock()
    End Sub

    Private Sub frmPipeProduct_create_update_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Dropping the image reference on close keeps the picture box from holding the last
        ' product image.
        PictureBox1.Image = Nothing
    End Sub

    ''' <summary>
    ''' The IDs are zeroed before the combos reload, so each loader fails its "selected ID &gt; 0"
    ''' test and falls back to the first row. After a clear, for example, CategoryID ends up as the
    ''' first listed category's ID rather than 0.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_code.Enabled = True
        EditID = 0
        CategoryID = 0
        TypeID = 0
        OriginalTypeID = 0
        LocationID = 0
        combo_type.Enabled = True
        ClearProductTypeAlert()
        LoadTypeCombo()
        LoadCategoryCombo()
        LoadLocationCombo()

        txt_code.Text = ""
        txt_name.Text = ""
        txt_size.Text = ""
        txt_grade.Text = ""
        ' Numeric fields are reset to "0" or "0.00" rather than left empty, so they hold numeric
        ' text when btn_confirm_Click runs its number checks.
        txt_thickness.Text = "0"
        txt_length.Text = "0"
        txt_weight_std.Text = "0"
        txt_weight_actual.Text = "0"
        txt_tolerance.Text = ""
        txt_unit.Text = "เส้น"
        txt_remark.Text = ""
        txt_joints.Text = "0"
        txt_broken.Text = "0"
        txt_defective.Text = "0"
        txt_price_cos.Text = "0.00"
        txt_price_sale.Text = "0.00"
        ToggleSwitch1.IsOn = True
        M_pipe_global.SetToggleStatus(ToggleSwitch1)
        ' The code is only previewed here; on save in AddNew mode, IsDuplicateValue checks it
        ' again against tbl_pipe_product.pipe_code.
        txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_product", "pipe_code", "PIPE")
        ' The routing columns are rebuilt first and the old rows are cleared afterwards, so the
        ' grid is empty but keeps its column layout.
        SetupRoutingGrid()
        DataGridView1.Rows.Clear()
        ClearRollTemplateRows()
        ApplyRollTemplateTabState()
        SelectedImageID = 0
        SelectedImagePath = ""
        ProductImageChanged = False
        PictureBox1.Image = Nothing
        ClearProductImageAlert()
        control_btn_image()
    End Sub

    Private Sub combo_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_type.SelectedIndexChanged
        ' The loaders set DataSource and the selection while this flag is True, which raises this
        ' event; the guard stops binding from overwriting TypeID or applying routing defaults
        ' during a reload.
        If IsLoadingComboData Then Exit Sub

        ' A missing or non-numeric SelectedValue leaves TypeID unchanged instead of throwing in
        ' CInt.
        If combo_type.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_type.SelectedValue.ToString()) Then
            TypeID = CInt(combo_type.SelectedValue)
        End If

        ' The colour is refreshed before the routing defaults and the roll tab state are
        ' recomputed for the new TypeID.
        ApplySelectedPipeTypeComboStyle()
        ApplyDefaultRoutingByProductType()
        ApplyRollTemplateTabState()
    End Sub

    Private Sub combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If IsLoadingComboData Then Exit Sub

        If combo_category.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_category.SelectedValue.ToString()) Then
            CategoryID = CInt(combo_category.SelectedValue)
        End If
    End Sub

    Private Sub combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_location.SelectedIndexChanged
        If IsLoadingComboData Then Exit Sub

        If combo_location.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_location.SelectedValue.ToString()) Then
            LocationID = CInt(combo_location.SelectedValue)
        End If
    End Sub

    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick
        txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_product", "pipe_code", "PIPE")
        Dim menuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)
        ContextMenuStrip1.Show(menuPosition)
    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        M_pipe_global.SetToggleStatus(Me.ToggleSwitch1)
    End Sub

    ''' <summary>
    ''' TypeID is saved before the query because this method overwrites it. Inactive types are
    ''' hidden unless they are the one held, so an existing product whose type was later deactivated
    ''' still shows its type. With TypeID = 0, only rows whose is_active is 1 or NULL are returned.
    ''' </summary>
    Friend Sub LoadTypeCombo()
        Dim selectedTypeID As Integer = TypeID

        M_cd.Sql = "
            SELECT
                type_id,
                type_code,
                type_name,
                ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
               OR type_id = " & selectedTypeID & "
            ORDER BY sort_order, type_name ASC
        "

        ' The guard flag is raised only after the query runs and stays up until the selection has
        ' been restored.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        IsLoadingComboData = True

        ' OwnerDrawFixed hands the painting of every list row to combo_type_DrawItem.
        combo_type.DrawMode = DrawMode.OwnerDrawFixed
        combo_type.DataSource = dt
        combo_type.DisplayMember = "type_display"
        combo_type.ValueMember = "type_id"

        ' If the saved ID is still in the list, it is reselected. Otherwise the first row is taken
        ' and TypeID is read from it. An empty list leaves TypeID at 0, which btn_confirm_Click
        ' rejects.
        If selectedTypeID > 0 AndAlso ComboHasValue(combo_type, selectedTypeID) Then
            combo_type.SelectedValue = selectedTypeID
            TypeID = selectedTypeID
        ElseIf combo_type.Items.Count > 0 Then
            combo_type.SelectedIndex = 0
            TypeID = CInt(combo_type.SelectedValue)
        Else
            TypeID = 0
        End If

        IsLoadingComboData = False
        ' The style is applied explicitly because the guarded SelectedIndexChanged handler skipped
        ' it while the flag was set.
        ApplySelectedPipeTypeComboStyle()
    End Sub

    ''' <summary>
    ''' DrawItem paints each list row in its type colour. An index of -1 is raised when there is no
    ''' item to draw, so nothing is painted then.
    ''' </summary>
    Private Sub combo_type_DrawItem(sender As Object, e As DrawItemEventArgs) Handles combo_type.DrawItem
        If e.Index < 0 Then Exit Sub

        Dim typeCode As String = ""
        Dim typeName As String = combo_type.GetItemText(combo_type.Items(e.Index))
        Dim typeDisplay As String = typeName

        ' For data-bound rows, the code, name and display text are read from their columns when
        ' those columns exist. Otherwise the item's own text is used for both the name and the
        ' display.
        If TypeOf combo_type.Items(e.Index) Is DataRowView Then
            Dim item As DataRowView = DirectCast(combo_type.Items(e.Index), DataRowView)
            If item.Row.Table.Columns.Contains("type_code") Then
                typeCode = item("type_code").ToString()
            End If
            If item.Row.Table.Columns.Contains("type_name") Then
                typeName = item("type_name").ToString()
            End If
            If item.Row.Table.Columns.Contains("type_display") Then
                typeDisplay = item("type_display").ToString()
            End If
        End If

        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black
        ' The white/black defaults are kept when neither the code nor the name matches a known
        ' type.
        GetPipeTypeColor(typeCode, typeName, bgColor, fgColor)

        Using b As New SolidBrush(bgColor)
            e.Graphics.FillRectangle(b, e.Bounds)
        End Using

        ' The display text (the short name when one exists) is drawn vertically centred in the
        ' row's foreground colour.
        TextRenderer.DrawText(e.Graphics, typeDisplay, e.Font, e.Bounds, fgColor, TextFormatFlags.VerticalCenter)

        If (e.State And DrawItemState.Focus) = DrawItemState.Focus Then
            e.DrawFocusRectangle()
        End If
    End Sub

    ''' <summary>
    ''' Colours the closed combo to match the selected type, using the box's current text as the
    ''' name for the fallback match.
    ''' </summary>
    Private Sub ApplySelectedPipeTypeComboStyle()
        Dim typeCode As String = GetSelectedPipeTypeCode()
        Dim typeName As String = combo_type.Text.Trim()
        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black

        GetPipeTypeColor(typeCode, typeName, bgColor, fgColor)

        combo_type.BackColor = bgColor
        combo_type.ForeColor = fgColor
        ' A bold Font is built only once, when the current font is not already bold.
        If Not combo_type.Font.Bold Then combo_type.Font = New Font(combo_type.Font, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' The colours are ByRef, so the caller's values survive when nothing matches. The code is
    ''' tried first: " roll " is trimmed and upper-cased to "ROLL", sets the third colour pair and
    ''' exits at once. The name is consulted only when the code matches none of the four cases.
    ''' </summary>
    Private Sub GetPipeTypeColor(typeCode As String, typeName As String, ByRef backColor As Color, ByRef foreColor As Color)
        Dim code As String = If(typeCode, "").Trim().ToUpper()
        Dim name As String = If(typeName, "").Trim()

        Select Case code
            Case "RAW"
                backColor = Color.FromArgb(255, 242, 204)
                foreColor = Color.FromArgb(126, 87, 0)
                Exit Sub
            Case "CUT"
                backColor = Color.FromArgb(221, 235, 247)
                foreColor = Color.FromArgb(31, 78, 121)
                Exit Sub
            Case "ROLL"
                backColor = Color.FromArgb(226, 239, 218)
                foreColor = Color.FromArgb(55, 86, 35)
                Exit Sub
            Case "FIN"
                backColor = Color.FromArgb(232, 222, 248)
                foreColor = Color.FromArgb(91, 44, 111)
                Exit Sub
        End Select

        ' The name fallback reuses the same four colour pairs. Thai names match on a contained
        ' keyword, English names on an exact, case-insensitive comparison. If a name contains
        ' keywords from more than one branch, the earliest branch wins.
        If name.Contains("วัตถุดิบ") OrElse name.Equals("Raw Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf name.Contains("ตัด") OrElse name.Equals("Cut Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf name.Contains("ลดขนาด") OrElse name.Contains("รีด") OrElse name.Equals("Roll Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        ElseIf name.Contains("พร้อมขาย") OrElse name.Equals("Finished Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(232, 222, 248)
            foreColor = Color.FromArgb(91, 44, 111)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as LoadTypeCombo. The held category stays listed even if it is
    ''' inactive, and when it is missing or zero, the first category (sorted by name) is selected
    ''' instead.
    ''' </summary>
    Friend Sub LoadCategoryCombo()
        Dim selectedCategoryID As Integer = CategoryID

        M_cd.Sql = "
            SELECT category_id, category_name
            FROM tbl_pipe_category
            WHERE ISNULL(is_active, 1) = 1
               OR category_id = " & selectedCategoryID & "
            ORDER BY category_name ASC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        IsLoadingComboData = True

        combo_category.DataSource = dt
        combo_category.DisplayMember = "category_name"
        combo_category.ValueMember = "category_id"

        If selectedCategoryID > 0 AndAlso ComboHasValue(combo_category, selectedCategoryID) Then
            combo_category.SelectedValue = selectedCategoryID
            CategoryID = selectedCategoryID
        ElseIf combo_category.Items.Count > 0 Then
            combo_category.SelectedIndex = 0
            CategoryID = CInt(combo_category.SelectedValue)
        Else
            CategoryID = 0
        End If

        IsLoadingComboData = False
    End Sub

    ''' <summary>
    ''' Rows without a warehouse survive the LEFT JOIN and show only the location name. Unlike the
    ''' type and category queries, is_active is not wrapped in ISNULL here, so a location whose flag
    ''' is NULL appears only when it is the held one.
    ''' </summary>
    Friend Sub LoadLocationCombo()
        Dim selectedLocationID As Integer = LocationID

        M_cd.Sql = "
            SELECT
                lct.location_id,
                CASE
                    WHEN wh.warehouse_name IS NULL OR wh.warehouse_name = '' THEN lct.location_name
                    ELSE wh.warehouse_name + ' / ' + lct.location_name
                END AS location_display
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            WHERE lct.is_active = 1
               OR lct.location_id = " & selectedLocationID & "
            ORDER BY wh.warehouse_name, lct.location_name ASC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        IsLoadingComboData = True

        combo_location.DataSource = dt
        combo_location.DisplayMember = "location_display"
        combo_location.ValueMember = "location_id"

        ' The saved ID is restored when it is present; otherwise the first row is used, and
        ' LocationID becomes 0 only when the list is empty.
        If selectedLocationID > 0 AndAlso ComboHasValue(combo_location, selectedLocationID) Then
            combo_location.SelectedValue = selectedLocationID
            LocationID = selectedLocationID
        ElseIf combo_location.Items.Count > 0 Then
            combo_location.SelectedIndex = 0
            LocationID = CInt(combo_location.SelectedValue)
        Else
            LocationID = 0
        End If

        IsLoadingComboData = False
    End Sub

    ''' <summary>
    ''' Scans the bound rows for a ValueMember value equal to targetID and returns on the first
    ''' match. Unbound combos, non-DataRowView items, DBNull values and non-numeric values never
    ''' count as a match. The loaders use it so that assigning SelectedValue is attempted only when
    ''' the ID is really listed.
    ''' </summary>
    Private Function ComboHasValue(combo As ComboBox, targetID As Integer) As Boolean
        If combo.DataSource Is Nothing Then Return False

        For Each item As Object In combo.Items
            If TypeOf item Is DataRowView Then
                Dim dataRowView As DataRowView = DirectCast(item, DataRowView)
                If dataRowView.Row.Table.Columns.Contains(combo.ValueMember) Then
                    If Not IsDBNull(dataRowView(combo.ValueMember)) Then
                        If IsNumeric(dataRowView(combo.ValueMember).ToString()) AndAlso CInt(dataRowView(combo.ValueMember)) = targetID Then
                            Return True
                        End If
                    End If
                End If
            End If
        Next

        Return False
    End Function

    Private Sub btn_pipe_add_Click(sender As Object, e As EventArgs) Handles btn_pipe_add.Click
        ' Shows the search dialog modally through its default instance; any result is handled
        ' inside that form.
        With frmPipeProduct_search_prd_AddTo_pipe
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The checks run top to bottom and stop at the first failure: the three combo IDs first, then
    ''' code and name, then each numeric field, then the routing rows. The first three move focus to
    ''' the offending combo.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        If TypeID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกประเภทสินค้า !", "แจ้งเตือน")
            combo_type.Focus() : Exit Sub
        ElseIf CategoryID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกหมวดหมู่สินค้า !", "แจ้งเตือน")
            combo_category.Focus() : Exit Sub
        ElseIf LocationID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกสถานที่เก็บสินค้า !", "แจ้งเตือน")
            combo_location.Focus() : Exit Sub
        ElseIf Not M_pipe_global.ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputText(txt_name, "กรุณาระบุชื่อสินค้า !", False) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_thickness, "กรุณาระบุ ความหนา เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_length, "กรุณาระบุ ความยาวเป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_weight_std, "กรุณาระบุ น้ำหนักมาตรฐาน เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_weight_actual, "กรุณาระบุน้ำหนักจริงเป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_joints, "กรุณาระบุ ท่อข้อต่อ เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_broken, "กรุณาระบุ ท่อแตก เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_defective, "กรุณาระบุ ท่อตำหนิ เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_price_cos, "กรุณาระบุ ต้นทุน เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not M_pipe_global.ValidateInputNumber(txt_price_sale, "กรุณาระบุ ราคาขาย เป็นตัวเลข !", True) Then
            Exit Sub
        ElseIf Not ValidateRoutingRows() Then
            Exit Sub
        ElseIf Not ValidateRequiredRoutingByProductType() Then
            Exit Sub
        Else
            Select Case FormMode
                Case "AddNew"
                    ' A duplicate code only shows a message; nothing is saved until a new code is
                    ' generated through the txt_code button.
                    If M_pipe_global.IsDuplicateValue("tbl_pipe_product", "pipe_code", txt_code.Text.Trim()) Then
                        M_cd.msg_confirm("ข้อมูลซ้ำ(" & txt_code.Text.Trim() & ") กรุณารันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")

                    Else
                        ' Only a No answer cancels; any other result goes on to the insert.
                        Dim q As Object = M_cd.confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
                        If q = MsgBoxResult.No Then Exit Sub
                        Insert_into()
                    End If

                ' Any FormMode other than "AddNew" or "Edit" passes validation but saves nothing.
                Case "Edit"
                    If EditID <= 0 Then
                        M_cd.msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                    Else
                        Dim q As Object = M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
                        If q = MsgBoxResult.No Then Exit Sub
                        ' The type change check runs after the user confirms and before the
                        ' update, so a rejected change leaves the table untouched.
                        If Not ValidateTypeChangeAllowed() Then Exit Sub
                        Update_Table()
                    End If

            End Select
        End If

    End Sub

End Class
