' Provides a pick-list dialog for choosing a source product for a roll document, and optionally
' one of its stored ROLL pairings. Get_Data_To_GridView1 fills the left grid from a filtered
' product and stock query and stores an InputProductInfo in each row's Tag. A single click records
' that row's pipe, warehouse and location in the Selected fields and lists the row's active ROLL
' transforms in the right grid. The pick reaches frmPipeRoll in one of two ways: through the right
' grid's button (the input plus one transform ID), or through a double-click whose route depends
' on SelectionTargetMode. Each hand-off closes the form, and each reload clears the recorded
' selection.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class frmPipeProduct_search_select_to_Roll

    ''' <summary>
    ''' Row Tag for the left grid, so the click handlers get the IDs without reading cells.
    ''' Warehouse and location default to DBNull, so a missing location is passed on as a database
    ''' null.
    ''' </summary>
    Private Class InputProductInfo
        Public Property PipeID As Integer
        Public Property PipeCode As String
        Public Property PipeName As String
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
    End Class

    ''' <summary>
    ''' Row Tag for the right grid. Of its values, only TransformID is sent when the button is
    ''' clicked.
    ''' </summary>
    Private Class OutputTransformInfo
        Public Property TransformID As Integer
        Public Property PipeID As Integer
        Public Property InputQtyRatio As Decimal
        Public Property OutputQtyRatio As Decimal
    End Class

    ''' <summary>
    ''' Cells are addressed by position, so these indexes must match the column order of
    ''' DataGridView1 after EnsureInputWarehouseLocationColumn has inserted its column at index 5.
    ''' </summary>
    Private Class InputGridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const PipeType As Integer = 1
        Public Const Category As Integer = 2
        Public Const ProductCode As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const WarehouseLocation As Integer = 5
        Public Const QuantityBalance As Integer = 6
        Public Const ProcessGroup As Integer = 7
    End Class

    ''' <summary>
    ''' Positions in DataGridView2. IsSelected is the button column whose click sends the pairing.
    ''' </summary>
    Private Class OutputGridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const ProductCode As Integer = 1
        Public Const ProductName As Integer = 2
        Public Const IsSelected As Integer = 3
    End Class

    ''' <summary>
    ''' Only the pipe-type colouring reads this constant. Both queries write 'ROLL' literally, so
    ''' changing it does not change which transforms are found.
    ''' </summary>
    Private Const ProcessGroupRollCode As String = "ROLL"
    ''' <summary>
    ''' This is the first item of the pipe-type combo. IsAllFilterText treats it, or a blank, as "no
    ''' filter".
    ''' </summary>
    Private Const AllFilterText As String = "ทั้งหมด"
    Friend Const SelectionTargetInput As String = "INPUT"
    Friend Const SelectionTargetOutput As String = "OUTPUT"

    ''' <summary>
    ''' Friend so the opening code can set it. It is compared trimmed and upper-cased to
    ''' SelectionTargetOutput; any other value behaves as input mode.
    ''' </summary>
    Friend SelectionTargetMode As String = SelectionTargetInput
    ''' <summary>
    ''' Set by a left-grid click and reset by every reload. A value of 0 means nothing is picked,
    ''' and DataGridView2_CellClick refuses to send in that case.
    ''' </summary>
    Private SelectedInputID As Integer = 0
    Private SelectedWarehouseID As Object = DBNull.Value
    Private SelectedLocationID As Object = DBNull.Value

    Private Sub frmPipeProduct_search_select_to_Roll_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        lbl_alert.Text = ""

        ' A blank mode falls back to input mode.
        If SelectionTargetMode.Trim = "" Then
            SelectionTargetMode = SelectionTargetInput
        End If

        ' Must run before any data load, because the rows are written by index and need the
        ' inserted warehouse column to exist.
        SetupGrid()

        ' If the search box already holds text at load time, the combos and the grid are left
        ' unfilled here.
        If txt_search.Text = "" Then
            ' The combos are filled before Get_Data_To_GridView1 runs, so the query reads their
            ' default filter text.
            LoadActivePipeTypeComboBox()
            M_pipe_global.LoadComboBox(Combo_category, "tbl_pipe_category", "category_name", "", AllFilterText, True)
            ApplyProductDetailColumnVisibility()
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged
        ApplyProductDetailColumnVisibility()
    End Sub

    Private Sub ApplyProductDetailColumnVisibility()
        ' Needs column index 7 (ProcessGroup) to exist before any column is hidden.
        If DataGridView1 Is Nothing OrElse DataGridView1.Columns.Count <= 7 Then
            Return
        End If

        ' Category and the pairing-status column are shown only while the checkbox is ticked.
        Dim isDetailVisible As Boolean = CheckEdit_Ex_colum IsNot Nothing AndAlso CheckEdit_Ex_colum.Checked
        Dim detailColumnIndexes() As Integer = {InputGridColumnIndex.Category, InputGridColumnIndex.ProcessGroup}
        For Each columnIndex In detailColumnIndexes
            DataGridView1.Columns(columnIndex).Visible = isDetailVisible
        Next
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .ReadOnly = True
            ' Runs before the header text is set, so index 7 already refers to the shifted
            ' pairing-status column.
            EnsureInputWarehouseLocationColumn()

            If .Columns.Count > InputGridColumnIndex.ProcessGroup Then
                .Columns(InputGridColumnIndex.ProcessGroup).HeaderText = "สูตรจับคู่"
            End If
        End With

        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .ReadOnly = False

            ' TryCast leaves index 3 untouched if it is not a button column.
            ' UseColumnTextForButtonValue shows the same caption on every row.
            Dim btn As DataGridViewButtonColumn = TryCast(.Columns(OutputGridColumnIndex.IsSelected), DataGridViewButtonColumn)
            If btn IsNot Nothing Then
                btn.Text = "เลือก"
                btn.UseColumnTextForButtonValue = True
            End If

            ' The grid itself is not read-only, but every column is. Button clicks still raise
            ' CellClick, which is what sends the pick.
            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = True
            Next
        End With
    End Sub

    ''' <summary>
    ''' Checks by Name so that running SetupGrid again never adds the column twice. Inserting it at
    ''' index 5 moves every later column one place to the right.
    ''' </summary>
    Private Sub EnsureInputWarehouseLocationColumn()
        If DataGridView1.Columns.Contains("ColumnWarehouseLocation") Then
            Return
        End If

        Dim warehouseColumn As New DataGridViewTextBoxColumn With {
            .Name = "ColumnWarehouseLocation",
            .HeaderText = "คลัง/ที่เก็บ",
            .FillWeight = 130,
            .ReadOnly = True
        }
        warehouseColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns.Insert(InputGridColumnIndex.WarehouseLocation, warehouseColumn)
    End Sub

    Private Sub LoadActivePipeTypeComboBox()
        ' Each type is shown by its short name, or by its full name when the short name is null or
        ' empty. Inactive types are skipped, and a null is_active counts as active.
        M_cd.Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        Combo_pipe_type.Items.Clear()
        Combo_pipe_type.Items.Add(AllFilterText)

        For Each row As DataRow In dt.Rows
            Combo_pipe_type.Items.Add(row("type_display").ToString)
        Next

        ' Preselects the CUT entry when the list contains one.
        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_pipe_type.Text = "CUT"
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter (character 13) runs the search. Setting Handled stops the key from going on to the
        ' text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_pipe_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_pipe_type.SelectedIndexChanged
        ' The Focused check means only a user's pick reloads the grid, not the item changes made
        ' in code while the form loads.
        If Combo_pipe_type.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        If Combo_category.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The old pick may not be in the new results, so the selection, the right grid and the
            ' alert are cleared first.
            SelectedInputID = 0
            SelectedWarehouseID = DBNull.Value
            SelectedLocationID = DBNull.Value
            DataGridView2.Rows.Clear()
            lbl_alert.Text = ""

            ' Single quotes are doubled so the text stays inside the N'...' literals below.
            Dim searchText As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''")
            ' The text is matched anywhere in the code, name, size, grade, type name or short
            ' name. An empty search matches every row, because the short-name term is wrapped in
            ' ISNULL and never becomes null.
            Dim whereSql As String = "(prd.pipe_code LIKE N'%" & searchText & "%' OR prd.pipe_name LIKE N'%" & searchText & "%' OR prd.pipe_size LIKE N'%" & searchText & "%' OR prd.pipe_grade LIKE N'%" & searchText & "%' OR ty.type_name LIKE N'%" & searchText & "%' OR ISNULL(ty.type_short_name, N'') LIKE N'%" & searchText & "%')"
            ' Products with no type row still pass, because a missing is_active becomes 1.
            whereSql &= " AND ISNULL(ty.is_active, 1) = 1"

            If Not IsAllFilterText(Combo_pipe_type.Text) Then
                ' Compares against the same short-name-or-name expression that filled the combo,
                ' so a chosen entry always lines up.
                whereSql &= " AND ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) = N'" & Combo_pipe_type.Text.Replace("'", "''") & "'"
            End If

            If Not IsAllFilterText(Combo_category.Text) Then
                whereSql &= " AND cat.category_name = N'" & Combo_category.Text.Replace("'", "''") & "'"
            End If

            ' The balance table is LEFT JOINed, so a product gets one row per balance row, each
            ' with its own warehouse and location. A product with no balance appears once, with
            ' quantity 0 and its own location_id. The warehouse comes from the balance row, or
            ' else from that location. The display joins the warehouse and location names with " /
            ' ", or shows whichever one is non-empty. The status shows the has-pairing text when
            ' any active ROLL transform uses the product as input.
            M_cd.Sql = "
                SELECT
                    prd.pipe_id,
                    ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS type_name,
                    ISNULL(cat.category_name, N'') AS category_name,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(bal.warehouse_id, lct.warehouse_id) AS warehouse_id,
                    ISNULL(bal.location_id, prd.location_id) AS location_id,
                    CASE
                        WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                        WHEN ISNULL(lct.location_name, N'') = N'' THEN ISNULL(wh.warehouse_name, N'')
                        ELSE wh.warehouse_name + N' / ' + lct.location_name
                    END AS warehouse_location_display,
                    ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                    CASE
                        WHEN EXISTS (
                            SELECT 1
                            FROM tbl_pipe_product_transform tr
                            WHERE tr.input_pipe_id = prd.pipe_id
                              AND tr.process_group_code = N'ROLL'
                              AND ISNULL(tr.is_active, 1) = 1
                        ) THEN N'มีสูตร'
                        ELSE N'ไม่มีสูตร'
                    END AS transform_status_display
                FROM tbl_pipe_product prd
                LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
                LEFT JOIN tbl_pipe_stock_balance bal ON prd.pipe_id = bal.pipe_id
                LEFT JOIN tbl_pipe_location lct ON ISNULL(bal.location_id, prd.location_id) = lct.location_id
                LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, lct.warehouse_id) = wh.warehouse_id
                WHERE " & whereSql & "
                ORDER BY ty.type_name, cat.category_name, prd.pipe_code, prd.pipe_name, wh.warehouse_name, lct.location_name
            "

            Dim mainData As DataTable = M_cd.cmd_excuteTeDataTable
            ' The old rows are cleared only after the query returns. If the query fails, the
            ' previous rows stay on screen even though the selection was already reset.
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To mainData.Rows.Count - 1
                Dim rowIndex As Integer = DataGridView1.Rows.Add()
                With DataGridView1.Rows(rowIndex)
                    .Height = 28
                    ' DBNull is copied through explicitly, so an unset warehouse or location
                    ' reaches frmPipeRoll as DBNull rather than Nothing.
                    .Tag = New InputProductInfo With {
                        .PipeID = CInt(mainData.Rows(i).Item("pipe_id")),
                        .PipeCode = mainData.Rows(i).Item("pipe_code").ToString,
                        .PipeName = mainData.Rows(i).Item("pipe_name").ToString,
                        .WarehouseID = If(IsDBNull(mainData.Rows(i).Item("warehouse_id")), DBNull.Value, mainData.Rows(i).Item("warehouse_id")),
                        .LocationID = If(IsDBNull(mainData.Rows(i).Item("location_id")), DBNull.Value, mainData.Rows(i).Item("location_id"))
                    }
                    ' Row numbers start at 1.
                    .Cells(InputGridColumnIndex.RowNo).Value = i + 1
                    .Cells(InputGridColumnIndex.PipeType).Value = mainData.Rows(i).Item("type_name").ToString
                    ApplyPipeTypeCellStyle(.Cells(InputGridColumnIndex.PipeType), mainData.Rows(i).Item("type_name").ToString)
                    .Cells(InputGridColumnIndex.Category).Value = mainData.Rows(i).Item("category_name").ToString
                    .Cells(InputGridColumnIndex.ProductCode).Value = mainData.Rows(i).Item("pipe_code").ToString
                    .Cells(InputGridColumnIndex.ProductName).Value = mainData.Rows(i).Item("pipe_name").ToString
                    .Cells(InputGridColumnIndex.WarehouseLocation).Value = mainData.Rows(i).Item("warehouse_location_display").ToString
                    ' Shows up to two decimals with thousands separators; for example, 1234.567
                    ' becomes "1,234.57" and 10 becomes "10".
                    .Cells(InputGridColumnIndex.QuantityBalance).Value = FormatNumberValue(mainData.Rows(i).Item("quantity_balance"))
                    .Cells(InputGridColumnIndex.ProcessGroup).Value = mainData.Rows(i).Item("transform_status_display").ToString
                    ApplyTransformStatusCellStyle(.Cells(InputGridColumnIndex.ProcessGroup), mainData.Rows(i).Item("transform_status_display").ToString)
                    .Cells(InputGridColumnIndex.ProductCode).Style.ForeColor = Color.Blue
                End With
            Next
        Catch ex As Exception
            ' Any failure while filling, such as CInt on a bad pipe_id, stops the loop, and the
            ' rows already added stay in the grid.
            M_cd.msg_confirm("แสดงรายการสินค้าต้นทางสำหรับใบรีดผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            ' Restores the cursor whether or not the load succeeded.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' A single click only records the pick and previews its pairings; nothing is sent. Header
    ''' clicks (row -1) and rows without a valid Tag are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then
            Return
        End If

        Dim selectedInfo As InputProductInfo = TryCast(DataGridView1.Rows(e.RowIndex).Tag, InputProductInfo)
        If selectedInfo Is Nothing OrElse selectedInfo.PipeID <= 0 Then
            Return
        End If

        SelectedInputID = selectedInfo.PipeID
        SelectedWarehouseID = selectedInfo.WarehouseID
        SelectedLocationID = selectedInfo.LocationID
        LoadTransformOutputs(selectedInfo.PipeID)
    End Sub

    ''' <summary>
    ''' CellClick has already run for the first click, so the Selected fields and right grid are
    ''' usually current. They are set again here so the hand-off uses this row.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then
            Return
        End If

        Dim selectedInfo As InputProductInfo = TryCast(DataGridView1.Rows(e.RowIndex).Tag, InputProductInfo)
        If selectedInfo Is Nothing OrElse selectedInfo.PipeID <= 0 Then
            Return
        End If

        SelectedInputID = selectedInfo.PipeID
        SelectedWarehouseID = selectedInfo.WarehouseID
        SelectedLocationID = selectedInfo.LocationID

        ' In output mode only the pipe ID is sent. In input mode the pairings are reloaded and the
        ' product is sent as the input with no transform.
        If IsSelectionTargetOutput() Then
            SendSelectedGrid1ProductToOutput(selectedInfo)
        Else
            LoadTransformOutputs(selectedInfo.PipeID)
            SendSelectedGrid1ProductToInput(selectedInfo)
        End If
    End Sub

    Private Function IsSelectionTargetOutput() As Boolean
        Return SelectionTargetMode.Trim.ToUpper = SelectionTargetOutput
    End Function

    Private Sub SendSelectedGrid1ProductToOutput(info As InputProductInfo)
        If info Is Nothing OrElse info.PipeID <= 0 Then
            Return
        End If

        ' Answering No leaves the form open with the selection kept.
        If M_cd.confirm("ต้องการนำรายการนี้ไปใส่ตารางสินค้าปลายทางแบบเลือกเองหรือไม่ ?" & vbCrLf & "รายการนี้จะไม่ถูกบันทึกเป็นสูตรจับคู่ถาวร", "ยืนยัน") = vbNo Then
            Return
        End If

        ' Warehouse and location are not passed in output mode.
        frmPipeRoll.get_pipe_product_output(info.PipeID.ToString)
        Me.Close()
    End Sub

    Private Sub SendSelectedGrid1ProductToInput(info As InputProductInfo)
        If info Is Nothing OrElse info.PipeID <= 0 Then
            Return
        End If

        If M_cd.confirm("ต้องการนำรายการนี้ไปใส่ตารางสินค้าต้นทางแบบเลือกเองหรือไม่ ?" & vbCrLf & "หลังจากนั้นสามารถเลือกสินค้าปลายทางเองในใบรีดได้", "ยืนยัน") = vbNo Then
            Return
        End If

        ' An empty transform list sends the input with no pairing chosen, together with the
        ' warehouse and location recorded by the click.
        frmPipeRoll.get_pipe_product_input(info.PipeID.ToString(), New List(Of Integer)(), SelectedWarehouseID, SelectedLocationID)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The ID is an Integer, so only digits go into the query text. Pairings are listed in
    ''' transform_id order. If an output product row is missing, its code and name show blank.
    ''' </summary>
    Private Sub LoadTransformOutputs(inputPipeID As Integer)
        Try
            M_cd.Sql = "
                SELECT
                    tr.transform_id,
                    tr.output_pipe_id AS pipe_id,
                    tr.input_qty_ratio,
                    tr.output_qty_ratio,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name
                FROM tbl_pipe_product_transform tr
                LEFT JOIN tbl_pipe_product prd ON tr.output_pipe_id = prd.pipe_id
                WHERE tr.input_pipe_id = " & inputPipeID & "
                  AND tr.process_group_code = N'ROLL'
                  AND ISNULL(tr.is_active, 1) = 1
                ORDER BY tr.transform_id
            "

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            DataGridView2.Rows.Clear()
            lbl_alert.Text = ""
            ' The alert panel is hidden on every load and shown only when no pairing is found.
            PanelControl_alert.Visible = False

            ' With no pairings the right grid stays empty, so only manual selection through a
            ' double-click is left.
            If dt.Rows.Count = 0 Then
                PanelControl_alert.Visible = True
                lbl_alert.Text = "สินค้าต้นทางที่เลือกยังไม่มีสูตรจับคู่ปลายทาง กรุณาเลือกสินค้าปลายทางเอง หรือตั้งค่าสูตรจับคู่ก่อนใช้งานครั้งถัดไป"
                Exit Sub
            End If

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim rowIndex As Integer = DataGridView2.Rows.Add()
                With DataGridView2.Rows(rowIndex)
                    .Height = 28
                    .Tag = New OutputTransformInfo With {
                        .TransformID = CInt(dt.Rows(i).Item("transform_id")),
                        .PipeID = CInt(dt.Rows(i).Item("pipe_id")),
                        .InputQtyRatio = SafeToDecimal(dt.Rows(i).Item("input_qty_ratio")),
                        .OutputQtyRatio = SafeToDecimal(dt.Rows(i).Item("output_qty_ratio"))
                    }
                    .Cells(OutputGridColumnIndex.RowNo).Value = i + 1
                    .Cells(OutputGridColumnIndex.ProductCode).Value = dt.Rows(i).Item("pipe_code").ToString
                    .Cells(OutputGridColumnIndex.ProductName).Value = dt.Rows(i).Item("pipe_name").ToString
                    .Cells(OutputGridColumnIndex.ProductCode).Style.ForeColor = Color.Blue
                End With
            Next
        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการสินค้าปลายทางที่จับคู่ไว้ผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Commits a pending edit as soon as the current cell becomes dirty, instead of waiting for the
    ''' cell to lose focus.
    ''' </summary>
    Private Sub DataGridView2_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView2.CurrentCellDirtyStateChanged
        If DataGridView2.IsCurrentCellDirty Then
            DataGridView2.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then
            Return
        End If

        ' Clicks outside the button column do nothing.
        If e.ColumnIndex <> OutputGridColumnIndex.IsSelected Then
            Return
        End If

        Dim selectedTransform As OutputTransformInfo = TryCast(DataGridView2.Rows(e.RowIndex).Tag, OutputTransformInfo)
        If selectedTransform Is Nothing OrElse selectedTransform.TransformID <= 0 Then
            Return
        End If

        ' The right grid is filled only after a left-grid click sets this ID. This check catches a
        ' row left over after the selection was cleared.
        If SelectedInputID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกสินค้าต้นทางทางด้านซ้ายก่อน !", "แจ้งเตือน")
            Return
        End If

        ' Sends the recorded input, warehouse and location together with exactly one transform ID.
        frmPipeRoll.get_pipe_product_input(SelectedInputID.ToString, New List(Of Integer) From {selectedTransform.TransformID}, SelectedWarehouseID, SelectedLocationID)
        Me.Close()
    End Sub

    Private Function FormatNumberValue(value As Object) As String
        Return SafeToDecimal(value).ToString("#,##0.##")
    End Function

    ''' <summary>
    ''' Nothing or DBNull gives 0. Text that TryParse, using the current culture, cannot read also
    ''' gives 0, because result stays at its default; for example, "abc" gives 0 and "12.5" gives
    ''' 12.5.
    ''' </summary>
    Private Function SafeToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D
        End If

        Dim result As New Decimal
        Decimal.TryParse(value.ToString, result)
        Return result
    End Function

    ''' <summary>
    ''' A Nothing value is treated as blank, so it also means "no filter".
    ''' </summary>
    Private Function IsAllFilterText(value As String) As Boolean
        Dim text As String = If(value, "").Trim

        Return text = "" OrElse text = AllFilterText
    End Function

    ''' <summary>
    ''' Starts with the no-pairing colours, and only an exact trimmed match of the has-pairing text
    ''' turns the cell green. The selection colours are set the same, so selecting a row does not
    ''' hide the status.
    ''' </summary>
    Private Sub ApplyTransformStatusCellStyle(cell As DataGridViewCell, statusText As String)
        Dim backColor As Color = Color.MistyRose
        Dim foreColor As Color = Color.Red

        If If(statusText, "").Trim = "มีสูตร" Then
            backColor = Color.Honeydew
            foreColor = Color.DarkGreen
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' The first matching branch wins. Each family is matched by its code, its English name or a
    ''' Thai fragment, and a name that fits two families gets the earlier one's colours. An
    ''' unmatched name stays white on black. All cells get a bold copy of the grid font.
    ''' </summary>
    Private Sub ApplyPipeTypeCellStyle(cell As DataGridViewCell, pipeTypeName As String)
        Dim backColor As Color = Color.White
        Dim foreColor As Color = Color.Black
        Dim source As String = If(pipeTypeName, "").Trim

        If source.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse source.Contains("วัตถุดิบ") OrElse source.Equals("Raw Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf source.Equals("CUT", StringComparison.OrdinalIgnoreCase) OrElse source.Contains("ตัด") OrElse source.Equals("Cut Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf source.Equals(ProcessGroupRollCode, StringComparison.OrdinalIgnoreCase) OrElse source.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse source.Contains("ลดขนาด") OrElse source.Contains("รีด") OrElse source.Equals("Roll Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        ElseIf source.Equals("FIN", StringComparison.OrdinalIgnoreCase) OrElse source.Contains("พร้อมขาย") OrElse source.Equals("Finished Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(232, 222, 248)
            foreColor = Color.FromArgb(91, 44, 111)
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
End Class
