' Shows a paged list of stock movements for one pipe product, filtered by location and by a
' from/to date range. A product arrives through get_pipe_product or ApplyStockBalanceFilter, which
' set pipeID (and LocationID) and call Search_data_To_DataGridView1. That method runs a count
' query, clamps currentPage against the page count, then runs the page query built by
' M_pipe_preview_report and fills the grid. Each query is placed in Sql and then run by
' cmd_excuteTeDataTable. The IsLoadingComboData and IsInitializingDateRange flags stop event
' handlers from searching while the code itself is changing the combo or the date pickers.
Imports ElvoVio._0._0.M_cd

Public Class frmPipeStockMovement

    ''' <summary>
    ''' Grid cell positions, which must match the order of the AddTextColumn calls in
    ''' SetupDataGridView. Users may drag columns to reorder them, but that changes only
    ''' DisplayIndex, so these indexes stay valid.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const MoveDate As Integer = 1
        Public Const DocNumber As Integer = 2
        Public Const MovementDescription As Integer = 3
        Public Const ProductCode As Integer = 4
        Public Const ProductName As Integer = 5
        Public Const Warehouse As Integer = 6
        Public Const Location As Integer = 7
        Public Const PipeStage As Integer = 8
        Public Const MoveType As Integer = 9
        Public Const WeightInActual As Integer = 10
        Public Const WeightOutActual As Integer = 11
        Public Const QtyIn As Integer = 12
        Public Const QtyOut As Integer = 13
        Public Const BalanceAfter As Integer = 14
        Public Const Remark As Integer = 15
        Public Const CreatedBy As Integer = 16
    End Class

    ''' <summary>
    ''' An empty string means no product is selected; Search_data_To_DataGridView1 then clears the
    ''' grid instead of querying.
    ''' </summary>
    Friend pipeID As String = ""
    Private currentPage As Integer = 1
    Private totalRows As Integer = 0
    ''' <summary>
    ''' 0 means all locations, matching the default combo row that LoadLocationCombo inserts.
    ''' </summary>
    Friend LocationID As Integer = 0
    Private IsLoadingComboData As Boolean = False
    ''' <summary>
    ''' Starts True so searches fired by control events before the first ResetMovementDateRange in
    ''' Load exit early.
    ''' </summary>
    Private IsInitializingDateRange As Boolean = True

    Private Sub frmPipeStockMovement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ตั้งค่าฟอร์มและ Grid ด้วย code แบบไม่ใช้ designer
        ResetMovementDateRange()

        ' Setup DataGridView
        SetupDataGridView()
        SetupPagination()
        DataGridView1.Rows.Clear()
        LoadLocationCombo()
    End Sub

    Friend Sub get_pipe_product(_id As String)
        ' Quotes in the id are doubled so the value stays inside the quoted literal.
        Sql = String.Format("SELECT * FROM tbl_pipe_product Where pipe_id='" & Replace(_id, "'", "''") & "'")
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' When no product matches, the current selection and grid are left unchanged.
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        pipeID = dt.Rows(0)("pipe_id").ToString()
        Me.txt_pipe_product_Name.Text = dt.Rows(0)("pipe_code").ToString() & " " & dt.Rows(0)("pipe_name").ToString()
        ' Goes back to page 1, because the old page number may not exist for the new product's
        ' results.
        currentPage = 1
        Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Sets the product and location together and runs one search. A pipe id of zero or less is
    ''' ignored.
    ''' </summary>
    Friend Sub ApplyStockBalanceFilter(selectedPipeID As Integer, selectedLocationID As Integer)
        If selectedPipeID <= 0 Then
            Exit Sub
        End If

        pipeID = selectedPipeID.ToString()
        ' LocationID must be set before LoadLocationCombo, which reads it both to keep that
        ' location in the list and to restore the selection.
        LocationID = selectedLocationID
        currentPage = 1

        Sql = "SELECT pipe_id, pipe_code, pipe_name FROM tbl_pipe_product WHERE pipe_id = " & selectedPipeID.ToString()
        Dim productDt As DataTable = cmd_excuteTeDataTable()
        If productDt.Rows.Count > 0 Then
            Me.txt_pipe_product_Name.Text = productDt.Rows(0)("pipe_code").ToString() & " " & productDt.Rows(0)("pipe_name").ToString()
        Else
            Me.txt_pipe_product_Name.Text = ""
        End If

        LoadLocationCombo()
        ' A location that is not in the list falls back to 0, so the search covers all locations.
        If selectedLocationID > 0 AndAlso ComboHasValue(Me.combo_location, selectedLocationID) Then
            Me.combo_location.SelectedValue = selectedLocationID
        Else
            LocationID = 0
            Me.combo_location.SelectedValue = 0
        End If

        Search_data_To_DataGridView1()
    End Sub

    Friend Sub LoadLocationCombo()
        ' Taken before the rebuild, because rebinding the combo changes the selection.
        Dim selectedLocationID As Integer = LocationID

        ' The OR clause keeps the currently chosen location in the list even if it is inactive, so
        ' the selection can be restored. The display text is "warehouse / location", or just the
        ' location name when there is no warehouse name.
        Sql =
        "
        SELECT
            lct.location_id,
            CASE
                WHEN wh.warehouse_name IS NULL
                     OR wh.warehouse_name = ''
                    THEN lct.location_name
                ELSE wh.warehouse_name + ' / ' + lct.location_name
            END AS location_display
        FROM dbo.tbl_pipe_location AS lct
        LEFT JOIN dbo.tbl_pipe_warehouse AS wh
            ON lct.warehouse_id = wh.warehouse_id
        WHERE
            lct.is_active = 1
            OR lct.location_id = " & selectedLocationID & "
        ORDER BY
            wh.warehouse_name,
            lct.location_name ASC
    "
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' Adds an "all" row with id 0 at the top, which is the value that means no location
        ' filter.
        Dim defaultRow As DataRow = dt.NewRow()
        defaultRow("location_id") = 0
        defaultRow("location_display") = "ทั้งหมด"
        dt.Rows.InsertAt(defaultRow, 0)

        ' Rebinding fires SelectedIndexChanged. The flag makes the handler skip it, so a rebuild
        ' never triggers a search. Finally clears the flag even if binding throws.
        IsLoadingComboData = True
        Try
            ' Clearing DataSource first lets the new DisplayMember and ValueMember apply to a
            ' fresh binding.
            Me.combo_location.DataSource = Nothing
            Me.combo_location.DisplayMember = "location_display"
            Me.combo_location.ValueMember = "location_id"
            Me.combo_location.DataSource = dt

            If selectedLocationID > 0 AndAlso ComboHasValue(Me.combo_location, selectedLocationID) Then
                Me.combo_location.SelectedValue = selectedLocationID
                LocationID = selectedLocationID
            Else
                Me.combo_location.SelectedValue = 0
                LocationID = 0
            End If
        Finally
            IsLoadingComboData = False
        End Try
    End Sub

    ''' <summary>
    ''' Scans the bound rows for a ValueMember value equal to targetID. Items that are not
    ''' DataRowView, and values that are null or not numeric, are skipped. An unbound combo returns
    ''' False.
    ''' </summary>
    Private Function ComboHasValue(combo As ComboBox, targetID As Integer) As Boolean
        If combo.DataSource Is Nothing Then
            Return False
        End If

        For Each item As Object In combo.Items
            If TypeOf item Is DataRowView Then
                Dim row As DataRowView = CType(item, DataRowView)
                If row.Row.Table.Columns.Contains(combo.ValueMember) Then
                    If Not IsDBNull(row(combo.ValueMember)) AndAlso IsNumeric(row(combo.ValueMember).ToString()) AndAlso CInt(row(combo.ValueMember)) = targetID Then
                        Return True
                    End If
                End If
            End If
        Next

        Return False
    End Function

    Private Sub combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_location.SelectedIndexChanged
        If IsLoadingComboData Then
            Exit Sub
        End If

        ' The numeric check guards against a selection with no usable id before converting it.
        If combo_location.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_location.SelectedValue.ToString()) Then
            LocationID = CInt(combo_location.SelectedValue)
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_pipe_product_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_pipe_product_Name.ButtonClick
        ' Opens the product picker as a modal dialog and sets its FormMode to this form's name.
        With frmPipeProduct_search_select
            .FormMode = "frmPipeStockMovement"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Clears every filter and the grid. If setting the combo text fires SelectedIndexChanged, the
    ''' search finds pipeID empty and only clears the grid again.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        Me.txt_pipe_product_Name.Text = ""
        pipeID = ""
        currentPage = 1
        totalRows = 0
        LocationID = 0
        ResetMovementDateRange()
        Me.combo_location.Text = "ทั้งหมด"
        DataGridView1.Rows.Clear()
        UpdatePaginationStatus()
    End Sub

    Private Sub ResetMovementDateRange()
        IsInitializingDateRange = True
        ' The range runs from the first to the last day of the current month. Adding one month to
        ' the 1st gives the 1st of the next month, and taking one day off gives the 30th in a
        ' 30-day month.
        DateTimePicker1.Value = New Date(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = DateTimePicker1.Value.AddMonths(1).AddDays(-1)
        IsInitializingDateRange = False
    End Sub

    ''' <summary>
    ''' Compares dates only, so a start and end on the same day pass. On failure it warns and
    ''' focuses the start picker.
    ''' </summary>
    Private Function ValidateMovementDateRange() As Boolean
        If DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then
            M_cd.msg_confirm("วันที่เริ่มต้นต้องไม่มากกว่าวันที่สิ้นสุด", "แจ้งเตือน")
            DateTimePicker1.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub MovementDateRange_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        If IsInitializingDateRange Then
            Exit Sub
        End If

        currentPage = 1
        ' A reversed range silently empties the grid instead of calling the search, which would
        ' pop a warning on every picker change while the user is still editing.
        If DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then
            DataGridView1.Rows.Clear()
            totalRows = 0
            UpdatePaginationStatus()
            Exit Sub
        End If

        Search_data_To_DataGridView1()
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click
        ' A product must be chosen before an explicit search; the other search triggers just clear
        ' the grid when none is.
        If Not ValidateSelectedPipeForMovement("กรุณาเลือกสินค้าที่ต้องการดูความเคลื่อนไหวก่อน") Then Exit Sub
        currentPage = 1
        Search_data_To_DataGridView1()
    End Sub

    Private Sub SetupDataGridView()
        With Me.DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Columns auto-size to displayed cells, so the widths passed to AddTextColumn are only
            ' starting values.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToOrderColumns = True

            AddTextColumn("ColumnNo", "ลำดับ", 50, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnMoveDate", "วันที่", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDocNumber", "เลขเอกสาร", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnMovementDescription", "คำอธิบาย", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 100, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnWarehouse", "คลัง", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnLocation", "ที่เก็บ", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnStage", "สถานะสินค้า", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnMoveType", "เข้า/ออก", 70, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnWeightIn", "นน.เข้า", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightOut", "นน.ออก", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnQtyIn", "จำนวนเข้า", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnQtyOut", "จำนวนออก", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnBalance", "จำนวนคงเหลือที่เก็บ", 140, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)

            ' Sorting is turned off so rows keep the query's order, on which the running balance
            ' depends.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
                col.ReadOnly = True
            Next

            ' These columns are hidden but still filled for each row by
            ' Search_data_To_DataGridView1.
            .Columns(GridColumnIndex.ProductCode).Visible = False
            .Columns(GridColumnIndex.ProductName).Visible = False
            .Columns(GridColumnIndex.PipeStage).Visible = False
            .Columns(GridColumnIndex.MoveType).Visible = False
            .Columns(GridColumnIndex.CreatedBy).Visible = False
        End With
    End Sub

    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment)
        Dim col As New DataGridViewTextBoxColumn()
        col.Name = name
        col.HeaderText = headerText
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub

    Private Sub SetupPagination()
        ' Defaults to 100 rows only when the combo has items and nothing is selected yet.
        If ComboPageSize.Items.Count > 0 AndAlso ComboPageSize.SelectedIndex < 0 Then
            ComboPageSize.Text = "100"
        End If
        UpdatePaginationStatus()
    End Sub

    ''' <summary>
    ''' The "all" entry returns Integer.MaxValue, which other methods treat as "no paging". Text
    ''' that fails to parse makes TryParse set 0, and that falls back to 100. For example, "abc"
    ''' gives 0, so the result is 100.
    ''' </summary>
    Private Function GetPageSize() As Integer
        If ComboPageSize.Text.Trim() = "ทั้งหมด" Then
            Return Integer.MaxValue
        End If

        Dim pageSize As Integer = 100
        Integer.TryParse(ComboPageSize.Text.Trim(), pageSize)
        If pageSize <= 0 Then pageSize = 100
        Return pageSize
    End Function

    ''' <summary>
    ''' For example, 250 rows at 100 per page gives Ceiling(2.5) = 3. No rows, or the "all" size,
    ''' gives a single page.
    ''' </summary>
    Private Function GetTotalPages() As Integer
        If totalRows <= 0 Then
            Return 1
        End If

        Dim pageSize As Integer = GetPageSize()
        If pageSize = Integer.MaxValue Then
            Return 1
        End If

        Return CInt(Math.Ceiling(totalRows / pageSize))
    End Function

    ''' <summary>
    ''' Clamps currentPage into 1..totalPages before showing it, so the label and the Prev/Next
    ''' buttons always agree.
    ''' </summary>
    Private Sub UpdatePaginationStatus()
        Dim totalPages As Integer = GetTotalPages()
        If currentPage < 1 Then currentPage = 1
        If currentPage > totalPages Then currentPage = totalPages

        LblPageInfo.Text = "หน้า " & currentPage.ToString() & " / " & totalPages.ToString() & " | ทั้งหมด " & totalRows.ToString("#,##0") & " รายการ"
        BtnPagePrev.Enabled = currentPage > 1
        BtnPageNext.Enabled = currentPage < totalPages
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If currentPage <= 1 Then Exit Sub
        currentPage -= 1
        Search_data_To_DataGridView1()
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' Uses totalRows from the last search, so Next stops at the last page that search found.
        If currentPage >= GetTotalPages() Then Exit Sub
        currentPage += 1
        Search_data_To_DataGridView1()
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        ' Returns to page 1 because the current page may not exist under the new page size.
        currentPage = 1
        Search_data_To_DataGridView1()
    End Sub

    'แสดงผล สินค้าเยอะแค่ไหนก็ยกให้เขาเถอะ 555
    Friend Sub Search_data_To_DataGridView1()
        If IsInitializingDateRange Then
            Exit Sub
        End If

        ' A reversed range warns and stops here, before any query runs.
        If Not ValidateMovementDateRange() Then Exit Sub

        Try
            Cursor.Current = Cursors.WaitCursor

            ' The Exit Sub still runs the Finally block, so the wait cursor is always reset.
            If pipeID.Trim() = "" Then
                DataGridView1.Rows.Clear()
                currentPage = 1
                totalRows = 0
                UpdatePaginationStatus()
                Exit Sub
            End If

            ' The count query uses the same filters as the page query, so totalRows matches the
            ' rows being paged.
            Sql = M_pipe_preview_report.BuildPipeStockMovementCountSql(pipeID, LocationID, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
            Dim dtCount As DataTable = cmd_excuteTeDataTable()
            If dtCount.Rows.Count > 0 Then
                Integer.TryParse(dtCount.Rows(0)("total_rows").ToString(), totalRows)
            Else
                totalRows = 0
            End If

            Dim totalPages As Integer = GetTotalPages()
            ' A page beyond the new count, for example after a filter narrows the results, moves
            ' to the last page; zero rows gives page 1.
            If currentPage > totalPages Then currentPage = totalPages
            If currentPage < 1 Then currentPage = 1

            ' รับเลขหน้าปัจจุบัน คำนวณหาเลขหน้าเพื่อแสดง data
            Dim pageSize As Integer = GetPageSize()
            ' For example, page 3 at 100 per page skips 200 rows. The "all" size uses offset 0,
            ' avoiding an overflow from multiplying MaxValue.
            Dim offset As Integer = If(pageSize = Integer.MaxValue, 0, (currentPage - 1) * pageSize)

            Sql = M_pipe_preview_report.BuildPipeStockMovementSql(pipeID, LocationID, offset, pageSize, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
            Dim dt As DataTable = cmd_excuteTeDataTable()
            DataGridView1.Rows.Clear()

            For dr As Integer = 0 To dt.Rows.Count - 1
                ' The grid was cleared just above, so the new row's index equals dr.
                DataGridView1.Rows.Add()
                With DataGridView1.Rows(dr)
                    .Height = 28
                    .Cells(GridColumnIndex.RowNo).Value = If(IsDBNull(dt.Rows(dr)("row_no")), "", dt.Rows(dr)("row_no").ToString())
                    .Cells(GridColumnIndex.MoveDate).Value = dt.Rows(dr)("move_date_th").ToString()
                    .Cells(GridColumnIndex.DocNumber).Value = dt.Rows(dr)("doc_number").ToString()
                    .Cells(GridColumnIndex.MovementDescription).Value = dt.Rows(dr)("movement_description").ToString()
                    .Cells(GridColumnIndex.ProductCode).Value = dt.Rows(dr)("pipe_code").ToString()
                    .Cells(GridColumnIndex.ProductName).Value = dt.Rows(dr)("pipe_name").ToString()
                    .Cells(GridColumnIndex.Warehouse).Value = dt.Rows(dr)("warehouse_name").ToString()
                    .Cells(GridColumnIndex.Location).Value = dt.Rows(dr)("location_name").ToString()
                    .Cells(GridColumnIndex.PipeStage).Value = dt.Rows(dr)("pipe_stage").ToString()
                    .Cells(GridColumnIndex.MoveType).Value = dt.Rows(dr)("move_type").ToString()
                    .Cells(GridColumnIndex.WeightInActual).Value = FormatNumberValue(dt.Rows(dr)("weight_in_actual"))
                    .Cells(GridColumnIndex.WeightOutActual).Value = FormatNumberValue(dt.Rows(dr)("weight_out_actual"))
                    ' Quantities show up to two decimals without padding, so 1234.5 becomes
                    ' "1,234.5". A null quantity shows as blank.
                    .Cells(GridColumnIndex.QtyIn).Value = If(IsDBNull(dt.Rows(dr)("quantity_in")), "", CDec(dt.Rows(dr)("quantity_in")).ToString("#,##0.##"))
                    .Cells(GridColumnIndex.QtyOut).Value = If(IsDBNull(dt.Rows(dr)("quantity_out")), "", CDec(dt.Rows(dr)("quantity_out")).ToString("#,##0.##"))
                    .Cells(GridColumnIndex.BalanceAfter).Value = CDec(dt.Rows(dr)("balance_after")).ToString("#,##0.##")
                    .Cells(GridColumnIndex.Remark).Value = dt.Rows(dr)("remark").ToString()
                    .Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(dr)("created_by").ToString()

                    ApplyMoveTypeColor(.Cells(GridColumnIndex.MoveType), dt.Rows(dr)("move_type").ToString())
                    .Cells(GridColumnIndex.DocNumber).Style.ForeColor = System.Drawing.Color.Blue
                    .Cells(GridColumnIndex.QtyIn).Style.ForeColor = System.Drawing.Color.Green
                    .Cells(GridColumnIndex.QtyOut).Style.ForeColor = System.Drawing.Color.Red
                    .Cells(GridColumnIndex.BalanceAfter).Style.ForeColor = System.Drawing.Color.Blue

                    ' Opening-balance rows are tinted and their in/out cells blanked, so only
                    ' their balance is shown.
                    If CInt(dt.Rows(dr)("is_opening_balance")) = 1 Then
                        .DefaultCellStyle.BackColor = Color.LightYellow
                        .Cells(GridColumnIndex.WeightInActual).Value = ""
                        .Cells(GridColumnIndex.WeightOutActual).Value = ""
                        .Cells(GridColumnIndex.QtyIn).Value = ""
                        .Cells(GridColumnIndex.QtyOut).Value = ""
                    End If
                End With
            Next

            ' Runs only after a successful fill. If an exception occurs, the pagination label
            ' keeps its previous text.
            UpdatePaginationStatus()
        Catch ex As Exception
            M_cd.msg_confirm("แสดงสต็อกเคลื่อนไหวผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The comparison trims and ignores case, so "in " is also coloured green. Any other value is
    ''' black.
    ''' </summary>
    Private Sub ApplyMoveTypeColor(cell As DataGridViewCell, moveType As String)
        If moveType.Trim().ToUpper() = "IN" Then
            cell.Style.ForeColor = System.Drawing.Color.Green
        ElseIf moveType.Trim().ToUpper() = "OUT" Then
            cell.Style.ForeColor = System.Drawing.Color.Red
        Else
            cell.Style.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Weights always show two decimals, so 1234.5 becomes "1,234.50". Null, DBNull or unparsable
    ''' values show as "0.00".
    ''' </summary>
    Private Function FormatNumberValue(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return CDec(0).ToString("#,##0.00")
        End If

        Dim parsedValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), parsedValue)

        Return parsedValue.ToString("#,##0.00")
    End Function

    Private Function ValidateSelectedPipeForMovement(message As String) As Boolean
        If pipeID.Trim() = "" Then
            M_cd.msg_confirm(message, "แจ้งเตือน")
            Me.txt_pipe_product_Name.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        If Not ValidateSelectedPipeForMovement("กรุณาเลือกสินค้าที่ต้องการพิมพ์รายงานความเคลื่อนไหวก่อน") Then Exit Sub
        If Not ValidateMovementDateRange() Then Exit Sub

        ' Passes the combo's display text as the location label shown in the report, next to the
        ' numeric LocationID used for filtering.
        M_pipe_preview_report.Fuc_Print_ReportPipeStockMovement(pipeID, Me.txt_pipe_product_Name.Text.Trim(), LocationID, Me.combo_location.Text.Trim(), DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
    End Sub

End Class
