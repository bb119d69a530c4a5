' Lists received pipe items for a date range in a grid, with optional free-text, supplier and
' storage-location filters, and adds a subtotal row for each month plus one grand-total row. The
' filter controls, the search button, Enter in the search box, the reset button and each
' activation of the form all call Search_data_to_dataGridView1. That method builds a WHERE clause
' from the controls, hands one SQL statement to M_cd by setting its Sql property before calling
' cmd_excuteTeDataTable, and refills the grid row by row. SetupDataGridView creates the grid's
' columns in code, and the fill loop addresses them through the integer constants in
' GridColumnIndex, so both must keep the same order. Suppliers are chosen through a separate modal
' search form, and the Friend method get_data_supplier puts a supplier's name into the filter box
' and searches again.
Imports DevExpress.XtraEditors
Public Class frmPipeReceiveList_item
    ''' <summary>
    ''' Positions of the grid columns in the order SetupDataGridView adds them. The fill loop writes
    ''' cells by these indexes, so each constant must equal the position of its AddTextColumn call.
    ''' Inserting a column means renumbering every constant after it.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const ReceiveDate As Integer = 1
        Public Const ReceiveNumber As Integer = 2
        Public Const SupplierName As Integer = 3
        Public Const WarehouseName As Integer = 4
        Public Const LocationName As Integer = 5
        Public Const ProductCode As Integer = 6
        Public Const ProductName As Integer = 7
        ''' <summary>
        ''' Column 8 is hidden in SetupDataGridView, but detail rows still fill it and the text
        ''' search still matches its database field.
        ''' </summary>
        Public Const PipeSize As Integer = 8
        Public Const PipeGrade As Integer = 9
        Public Const Qty As Integer = 10
        Public Const WeightStd As Integer = 11
        Public Const WeightActual As Integer = 12
        Public Const PipeJoints As Integer = 13
        Public Const PipeBroken As Integer = 14
        Public Const PipeDefective As Integer = 15
        Public Const ReceiveStatus As Integer = 16
        Public Const Remark As Integer = 17
        Public Const ReceiveType As Integer = 18
        Public Const UnitCost As Integer = 19
        Public Const TotalCost As Integer = 20
    End Class

    ''' <summary>
    ''' The pickers are set before SetupDataGridView runs, so the searches raised by their
    ''' ValueChanged handlers return at once on the column-count guard. The first real search comes
    ''' from the Activated handler, which runs after Load.
    ''' </summary>
    Private Sub frmPipeReceiveList_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        Me.DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        ' The extra entry text given here is the same text that Search_data_to_dataGridView1 skips
        ' as "all", so choosing it removes the location filter.
        M_pipe_global.LoadComboBox(combo_name_location, "tbl_pipe_location", "location_name", "", "ทั้งหมด", True)
        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' Looks up a supplier by id and, only if a row exists, shows its name in the supplier box and
    ''' searches again. An unknown id returns and leaves both the box and the grid untouched.
    ''' Nothing is treated as an empty id, and single quotes are doubled, so A'1 becomes A''1 inside
    ''' the literal.
    ''' </summary>
    Friend Sub get_data_supplier(ByVal SPL_ID As String)
        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_supplier Where supplier_id='" + If(SPL_ID, "").Replace("'", "''") + "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Me.txt_suppiler_Name.Text = dt.Rows(0)("supplier_name").ToString()
        Me.Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Opens the supplier search form's default instance modally, setting its FormMode to this
    ''' form's name before ShowDialog blocks.
    ''' </summary>
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        With frmPipeSuppiler_search_select
            .FormMode = "frmPipeReceiveList_item"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Returns every filter except the date range to its unfiltered state, giving the supplier and
    ''' location boxes the "all" text that the search ignores. One explicit search follows, although
    ''' changing the location text may already have triggered one through SelectedIndexChanged.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        Me.txt_suppiler_Name.Text = "ทั้งหมด"
        Me.combo_name_location.Text = "ทั้งหมด"
        Me.txt_search.Text = ""
        Me.Search_data_to_dataGridView1()
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeReceiveList_item_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Me.Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    ''' <summary>
    ''' Enter runs the search, and marking the key handled stops the text box from processing it
    ''' further.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Me.Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Me.Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Every filter control searches as soon as it changes, so changing several controls in code
    ''' queries once per change.
    ''' </summary>
    Private Sub combo_name_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_name_location.SelectedIndexChanged
        Me.Search_data_to_dataGridView1()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Me.Search_data_to_dataGridView1()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        Me.Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Builds the grid columns from scratch; Clear runs first so a second call does not duplicate
    ''' them. Columns left at NotSet follow the grid-wide DisplayedCells mode, so their given widths
    ''' last only until autosizing runs. The two cost columns use None and keep their widths.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToOrderColumns = True

            'AddTextColumn เพิ่ม Column
            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่รับ", 80, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnReceiveNo", "บิลเลขที่", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSupplier", "ผู้จำหน่าย", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnWarehouse", "คลัง", 140, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnLocation", "สถานที่เก็บ", 160, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 200, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeSize", "ขนาด", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeGrade", "เกรด", 80, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnQty", "จำนวน", 80, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightStd", "น้ำหนัก std", 120, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightActual", "น้ำหนักจริง", 110, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnJoints", "ท่อข้อต่อ", 70, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnBroken", "ท่อแตก", 70, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnDefective", "ท่อตำหนิ", 70, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnStatus", "สถานะเอกสาร", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnRemark", "หมายเหตุรายการ", 200, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnReceiveType", "ประเภทรับเข้า", 130, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnUnitCost", "ราคา/หน่วย", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnTotalCost", "มูลค่ารวม", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            ' Every column is read-only, so the grid only displays data and edits cannot alter the
            ' loaded values.
            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = True
            Next
            M_pipe_global.EnablePipeGridSorting(DataGridView1)
            ' Hiding by the PipeSize constant depends on the add order above matching
            ' GridColumnIndex.
            .Columns(GridColumnIndex.PipeSize).Visible = False
        End With
    End Sub


    ''' <summary>
    ''' Adds one text column with a header, a starting width and a cell alignment. NotSet makes the
    ''' column follow the grid-wide sizing mode, while None keeps the given width fixed.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer,
                                 alignment As DataGridViewContentAlignment,
                                 Optional ByVal autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim col As New DataGridViewTextBoxColumn()
        col.Name = name
        col.HeaderText = headerText
        col.AutoSizeMode = autoSizeMode
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub

    'โหลดข้อมูล หลัก ************************************************************************************************************
    Friend Sub Search_data_to_dataGridView1()
        ' Returns while the columns do not exist yet, which is the case for searches raised during
        ' Load before SetupDataGridView runs. The fill loop writes cells by index and would fail
        ' on an empty column set.
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Date range condition. Each filter added below is joined with AND and lives
                ' inside DetailRows, so it narrows the items and also the monthly and grand totals
                ' built from them.
                Dim sqlWhere As String =
                    "rcv.receive_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

                ' Quotes are doubled, so O'Neil becomes O''Neil inside the literal, and the N
                ' prefix keeps Thai text as Unicode. An empty box adds no condition; otherwise the
                ' text may appear anywhere in any of the ten listed fields.
                Dim txtToSearch As String = txt_search.Text.Trim().Replace("'", "''")
                If txtToSearch <> "" Then
                    sqlWhere &= "
                        AND (
                            rcv.receive_number LIKE N'%" & txtToSearch & "%'
                            OR rcv.receive_type LIKE N'%" & txtToSearch & "%'
                            OR rcv.receive_status LIKE N'%" & txtToSearch & "%'
                            OR spl.supplier_name LIKE N'%" & txtToSearch & "%'
                            OR prd.pipe_code LIKE N'%" & txtToSearch & "%'
                            OR prd.pipe_name LIKE N'%" & txtToSearch & "%'
                            OR prd.pipe_size LIKE N'%" & txtToSearch & "%'
                            OR prd.pipe_grade LIKE N'%" & txtToSearch & "%'
                            OR wh.warehouse_name LIKE N'%" & txtToSearch & "%'
                            OR lct.location_name LIKE N'%" & txtToSearch & "%'
                        )"
                End If

                ' The supplier filter is an exact name match. It is skipped when the box is blank
                ' or holds the "all" text.
                If txt_suppiler_Name.Text.Trim() <> "" AndAlso txt_suppiler_Name.Text.Trim() <> "ทั้งหมด" Then
                    sqlWhere &= " AND spl.supplier_name = N'" & txt_suppiler_Name.Text.Trim().Replace("'", "''") & "'"
                End If

                If combo_name_location.Text.Trim() <> "" AndAlso combo_name_location.Text.Trim() <> "ทั้งหมด" Then
                    sqlWhere &= " AND lct.location_name = N'" & combo_name_location.Text.Trim().Replace("'", "''") & "'"
                End If

                ' String.Format puts sqlWhere at {0}, so any literal brace added to this SQL text
                ' would need doubling. The three CTEs list the same columns in the same order,
                ' because UNION ALL pairs columns by position. An item's warehouse comes from its
                ' own warehouse_id, or from its location's when that is NULL. TotalSummary
                ' aggregates without GROUP BY, so it returns exactly one row even when nothing
                ' matches, and ISNULL turns its sums into zeros.
                M_cd.Sql = String.Format("
                    WITH DetailRows AS (
                        SELECT
                            FORMAT(rcv.receive_date, 'dd MMM yy', 'TH') AS receive_date_th,
                            rcv.receive_id,
                            itm.receive_item_id,
                            rcv.receive_number,
                            rcv.receive_date,
                            rcv.receive_type,
                            ISNULL(spl.supplier_name, N'') AS supplier_name,
                            ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                            ISNULL(lct.location_name, N'') AS location_name,
                            ISNULL(prd.pipe_code, N'') AS pipe_code,
                            ISNULL(prd.pipe_name, N'') AS pipe_name,
                            ISNULL(prd.pipe_size, N'') AS pipe_size,
                            ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                            ISNULL(itm.quantity, 0) AS quantity,
                            ISNULL(itm.weight_std_kg, 0) AS weight_std_kg,
                            ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                            ISNULL(itm.pipe_joints, 0) AS pipe_joints,
                            ISNULL(itm.pipe_broken, 0) AS pipe_broken,
                            ISNULL(itm.pipe_defective, 0) AS pipe_defective,
                            ISNULL(itm.unit_cost, 0) AS unit_cost,
                            ISNULL(itm.total_cost, 0) AS total_cost,
                            rcv.receive_status,
                            ISNULL(itm.item_remark, N'') AS item_remark,
                            CAST(FORMAT(rcv.receive_date, 'yyyy-MM-01') AS DATE) AS group_month,
                            1 AS rows_order
                        FROM tbl_pipe_receive_item itm
                        INNER JOIN tbl_pipe_receive_header rcv ON itm.receive_id = rcv.receive_id
                        LEFT JOIN tbl_pipe_supplier spl ON rcv.supplier_id = spl.supplier_id
                        LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                        LEFT JOIN tbl_pipe_location lct ON itm.location_id = lct.location_id
                        LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(itm.warehouse_id, lct.warehouse_id) = wh.warehouse_id
                        WHERE {0}
                    ),
                    MonthlySummary AS (
                        SELECT
                            FORMAT(MIN(receive_date), 'MMM yy', 'TH') AS receive_date_th,
                            NULL AS receive_id,
                            NULL AS receive_item_id,
                            NULL AS receive_number,
                            MIN(receive_date) AS receive_date,
                            NULL AS receive_type,
                            NULL AS supplier_name,
                            NULL AS warehouse_name,
                            NULL AS location_name,
                            NULL AS pipe_code,
                            NULL AS pipe_name,
                            NULL AS pipe_size,
                            NULL AS pipe_grade,
                            SUM(quantity) AS quantity,
                            SUM(weight_std_kg) AS weight_std_kg,
                            SUM(weight_actual_kg) AS weight_actual_kg,
                            SUM(pipe_joints) AS pipe_joints,
                            SUM(pipe_broken) AS pipe_broken,
                            SUM(pipe_defective) AS pipe_defective,
                            NULL AS unit_cost,
                            SUM(total_cost) AS total_cost,
                            NULL AS receive_status,
                            NULL AS item_remark,
                            CAST(FORMAT(MIN(receive_date), 'yyyy-MM-01') AS DATE) AS group_month,
                            2 AS rows_order
                        FROM DetailRows
                        GROUP BY YEAR(receive_date), MONTH(receive_date)
                    ),
                    TotalSummary AS (
                        SELECT
                            NULL AS receive_date_th,
                            NULL AS receive_id,
                            NULL AS receive_item_id,
                            NULL AS receive_number,
                            NULL AS receive_date,
                            NULL AS receive_type,
                            NULL AS supplier_name,
                            NULL AS warehouse_name,
                            NULL AS location_name,
                            NULL AS pipe_code,
                            NULL AS pipe_name,
                            NULL AS pipe_size,
                            NULL AS pipe_grade,
                            ISNULL(SUM(quantity), 0) AS quantity,
                            ISNULL(SUM(weight_std_kg), 0) AS weight_std_kg,
                            ISNULL(SUM(weight_actual_kg), 0) AS weight_actual_kg,
                            ISNULL(SUM(pipe_joints), 0) AS pipe_joints,
                            ISNULL(SUM(pipe_broken), 0) AS pipe_broken,
                            ISNULL(SUM(pipe_defective), 0) AS pipe_defective,
                            NULL AS unit_cost,
                            ISNULL(SUM(total_cost), 0) AS total_cost,
                            NULL AS receive_status,
                            NULL AS item_remark,
                            NULL AS group_month,
                            3 AS rows_order
                        FROM DetailRows
                    )
                    SELECT * FROM (
                        SELECT * FROM DetailRows
                        UNION ALL
                        SELECT * FROM MonthlySummary
                        UNION ALL
                        SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY
                        CASE WHEN rows_order = 3 THEN 1 ELSE 0 END,
                        group_month DESC,
                        rows_order,
                        receive_date DESC,
                        receive_number DESC,
                        receive_item_id DESC
                ", sqlWhere)

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Rows are cleared only after the query call has returned a table, so if that call
                ' throws, the previous rows stay on screen.
                .Rows.Clear()

                ' Rows arrive already ordered, newest month first. Within a month come the detail
                ' rows (rows_order 1), sorted by date, bill number and item id descending, and
                ' then that month's subtotal (2). The grand total (3) always comes last because
                ' the CASE key sorts it after everything else. With receipts in January and
                ' February, the grid shows February items, the February subtotal, January items,
                ' the January subtotal, then the grand total.
                Dim rowCount As Integer = 0
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' The grid was just cleared and rows are added in order, so grid row i always
                    ' pairs with dt row i.
                    .Rows.Add()
                    .Rows(i).Height = 26

                    Dim rowsOrder As Integer = CInt(dt.Rows(i)("rows_order"))
                    If rowsOrder = 1 Then
                        rowCount += 1
                        ' Only detail rows carry a Tag, a pair of receive_id and receive_item_id
                        ' strings; summary rows keep Nothing, which any code reading the Tag must
                        ' allow for. rowCount numbers detail rows 1, 2, 3 across the whole result,
                        ' skipping summary rows and not restarting each month.
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("receive_id").ToString(), dt.Rows(i)("receive_item_id").ToString())
                        .Rows(i).Cells(GridColumnIndex.RowNo).Value = rowCount
                        .Rows(i).Cells(GridColumnIndex.ReceiveDate).Value = dt.Rows(i)("receive_date_th").ToString()
                        .Rows(i).Cells(GridColumnIndex.ReceiveNumber).Value = dt.Rows(i)("receive_number").ToString()
                        .Rows(i).Cells(GridColumnIndex.ReceiveNumber).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(GridColumnIndex.SupplierName).Value = dt.Rows(i)("supplier_name").ToString()
                        .Rows(i).Cells(GridColumnIndex.WarehouseName).Value = dt.Rows(i)("warehouse_name").ToString()
                        .Rows(i).Cells(GridColumnIndex.LocationName).Value = dt.Rows(i)("location_name").ToString()
                        .Rows(i).Cells(GridColumnIndex.ProductCode).Value = dt.Rows(i)("pipe_code").ToString()
                        .Rows(i).Cells(GridColumnIndex.ProductName).Value = dt.Rows(i)("pipe_name").ToString()
                        .Rows(i).Cells(GridColumnIndex.PipeSize).Value = dt.Rows(i)("pipe_size").ToString()
                        .Rows(i).Cells(GridColumnIndex.PipeGrade).Value = dt.Rows(i)("pipe_grade").ToString()
                        ' Unit cost is filled only on detail rows, since the summaries return NULL
                        ' for it and their cell stays empty.
                        .Rows(i).Cells(GridColumnIndex.UnitCost).Value = M_gn.SafeToDoubleString(dt.Rows(i)("unit_cost"), "#,##0.00")
                        .Rows(i).Cells(GridColumnIndex.ReceiveType).Value = dt.Rows(i)("receive_type").ToString()
                        .Rows(i).Cells(GridColumnIndex.ReceiveStatus).Value = dt.Rows(i)("receive_status").ToString()
                        ' The status cell gets its colour from the same status text it displays.
                        .Rows(i).Cells(GridColumnIndex.ReceiveStatus).Style.ForeColor = GetReceiveStatusColor(dt.Rows(i)("receive_status").ToString())
                        .Rows(i).Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("item_remark").ToString()
                    ElseIf rowsOrder = 2 Then
                        ' The monthly caption wraps the month text that the query formatted as
                        ' 'MMM yy' with the TH culture.
                        SetSummaryRowStyle(.Rows(i), "รวม (" & dt.Rows(i)("receive_date_th").ToString() & ")", False)
                    ElseIf rowsOrder = 3 Then
                        SetSummaryRowStyle(.Rows(i), "รวมทั้งหมด", True)
                    End If

                    ' The quantity, weight, pipe-count and total-cost cells are filled for all
                    ' three row kinds, so subtotals appear in the same columns as the items. Total
                    ' cost goes through M_gn.SafeToDoubleString, while the others use
                    ' FormatNumberValue.
                    .Rows(i).Cells(GridColumnIndex.Qty).Value = FormatNumberValue(dt.Rows(i)("quantity"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.Qty).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(GridColumnIndex.WeightStd).Value = FormatNumberValue(dt.Rows(i)("weight_std_kg"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.WeightActual).Value = FormatNumberValue(dt.Rows(i)("weight_actual_kg"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.PipeJoints).Value = FormatNumberValue(dt.Rows(i)("pipe_joints"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.PipeBroken).Value = FormatNumberValue(dt.Rows(i)("pipe_broken"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.PipeDefective).Value = FormatNumberValue(dt.Rows(i)("pipe_defective"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.TotalCost).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_cost"), "#,##0.00")
                    .Rows(i).Cells(GridColumnIndex.TotalCost).Style.ForeColor = Color.Blue
                Next

                ' A successful query always returns the grand-total row, so the grid is never
                ' empty here. The view scrolls to that last row and selects it alone.
                If .Rows.Count > 0 Then
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If
            End With

        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายละเอียดรับเข้าผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Styles a subtotal or total row. The caption goes in the product-name column, right-aligned
    ''' so it sits next to the numeric columns on its right. Every column gets a light gray
    ''' background, and the grand total alone is bold. Height 24 replaces the 26 set when the row
    ''' was added.
    ''' </summary>
    Private Sub SetSummaryRowStyle(row As DataGridViewRow, caption As String, isGrandTotal As Boolean)
        row.Height = 24
        row.Cells(GridColumnIndex.ProductName).Value = caption
        row.Cells(GridColumnIndex.ProductName).Style.Alignment = DataGridViewContentAlignment.MiddleRight

        For i As Integer = 0 To DataGridView1.Columns.Count - 1
            row.Cells(i).Style.BackColor = Color.LightGray
            If isGrandTotal Then
                row.Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps the trimmed status text to a colour: received is green, cancelled is gray, and anything
    ''' else, including an empty status, is red.
    ''' </summary>
    Private Function GetReceiveStatusColor(receiveStatus As String) As Color
        Select Case receiveStatus.Trim()
            Case "รับเข้าแล้ว"
                Return Color.Green
            Case "ยกเลิก"
                Return Color.Gray
            Case Else
                Return Color.Red
        End Select
    End Function

    ''' <summary>
    ''' Formats any cell value with the given pattern. Nothing, DBNull and text that does not parse
    ''' as a Decimal all come out as zero. Under a culture with comma grouping, 1234.5 with
    ''' "#,##0.00" gives "1,234.50", and "abc" gives "0.00". Parsing and formatting both use the
    ''' current culture.
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D.ToString(formatText)
        End If

        Dim numberValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), numberValue)
        Return numberValue.ToString(formatText)
    End Function

End Class
