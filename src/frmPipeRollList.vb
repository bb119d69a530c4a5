' Lists size-reduction pipe roll jobs in a grid, filtered by date range, free text and status,
' with a subtotal row after each month and a grand total row at the end. SetupDataGridView builds
' the columns in the order that GridColumnIndex relies on, and Search_data_to_dataGridView1 fills
' them from one SQL query that already carries the per-month and overall totals. Each data row's
' Tag holds its integer production_id, while summary rows carry a string Tag, so edit, print and
' menu actions act only on real jobs. Activation, the search button, Enter in the text box and a
' user change of status all reload the grid.
Imports System.ComponentModel
Public Class frmPipeRollList
    ''' <summary>
    ''' Cell positions used when filling rows. They match the order in which SetupDataGridView adds
    ''' columns: the button column at 0, then the text columns in sequence. Adding, removing or
    ''' reordering a column there means renumbering these.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductionDate As Integer = 2
        Public Const ProductionNumber As Integer = 3
        Public Const OrderSource As Integer = 4
        Public Const SourceRef As Integer = 5
        Public Const CustomerName As Integer = 6
        Public Const MachineName As Integer = 7
        Public Const MoldName As Integer = 8
        Public Const InputQty As Integer = 9
        Public Const InputWeight As Integer = 10
        Public Const DefectiveQty As Integer = 11
        Public Const OutputQty As Integer = 12
        Public Const OutputWeight As Integer = 13
        Public Const WeightDiff As Integer = 14
        Public Const Status As Integer = 15
        Public Const OperatorName As Integer = 16
        Public Const CreatedBy As Integer = 17
        Public Const Remark As Integer = 18
    End Class

    ''' <summary>
    ''' Holds one set of totals for a summary row. The query already computes the totals, so the
    ''' values are assigned from a result row rather than added up here.
    ''' </summary>
    Private Class SummaryValue
        Public Property InputQty As Decimal = 0D
        Public Property InputWeight As Decimal = 0D
        Public Property OutputQty As Decimal = 0D
        Public Property OutputWeight As Decimal = 0D
        Public Property DefectiveQty As Decimal = 0D
        ''' <summary>
        ''' Weight lost between input and good output. For example, input 120.5 and output 118.0
        ''' give 2.5.
        ''' </summary>
        Public ReadOnly Property WeightDiff As Decimal
            Get
                Return InputWeight - OutputWeight
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The first and last day of the current month are set before the first search so that it shows
    ''' the current month. Filters and columns must exist before Search_data_to_dataGridView1 writes
    ''' to them.
    ''' </summary>
    Private Sub frmPipeRollList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        SetupFilterControls()
        SetupDataGridView()
        Search_data_to_dataGridView1()
    End Sub

    Private Sub SetupFilterControls()
        Combo_production_status.Items.Clear()
        Combo_production_status.Items.Add("ทั้งหมด")
        Combo_production_status.Items.AddRange(M_pipe_production_process.GetPipeRollProductionStatuses())
        ' A DropDownList style limits the text to listed items, so the status filter is the all
        ' option or an exact status value.
        Combo_production_status.DropDownStyle = ComboBoxStyle.DropDownList
        ' Setting the text here does not start a search, because the SelectedIndexChanged handler
        ' reacts only while the combo has focus.
        Combo_production_status.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Rebuilds every column from scratch. Their order must stay in step with GridColumnIndex.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True
            .AllowUserToResizeRows = False
            .ContextMenuStrip = Me.ContextMenuStrip1

            ' This button column sits at index 0 (GridColumnIndex.ActionButton). CellClick uses it
            ' to open the row menu.
            Dim btnColumn As New DataGridViewButtonColumn()
            btnColumn.HeaderText = "..."
            btnColumn.Name = "ColumnAction"
            btnColumn.Text = "..."
            btnColumn.UseColumnTextForButtonValue = True
            btnColumn.Width = 40
            .Columns.Add(btnColumn)

            AddTextColumn("ColumnNo", "ลำดับ", 50, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่รีด", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnProductionNo", "เลขที่ใบรีด", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOrderSource", "ที่มาใบสั่งรีด", 150, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSourceRef", "อ้างอิงออเดอร์/เป้าหมาย", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerName", "ลูกค้าออเดอร์/เป้าหมาย", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnMachine", "เครื่องจักร", 150, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnMold", "แม่พิมพ์/เครื่องมือ", 150, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnInputQty", "จำนวนใช้ไป", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnInputWeight", "น้ำหนักต้นทาง", 110, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnDefectiveQty", "ท่อตำหนิ", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnOutputQty", "จำนวนที่ได้", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnOutputWeight", "น้ำหนักปลายทาง", 120, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightDiff", "น้ำหนักต่าง", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnStatus", "สถานะ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOperator", "ผู้ปฏิบัติงาน", 130, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' Makes every column read-only and hides the order-source column. That column still
            ' gets a value and a style for each row.
            For Each c As DataGridViewColumn In .Columns
                c.ReadOnly = True
                If .Columns.Contains("ColumnOrderSource") Then
                    .Columns("ColumnOrderSource").Visible = False
                End If
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' Appends a text column after those already added, so calls must be made in GridColumnIndex
    ''' order.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment)
        Dim col As New DataGridViewTextBoxColumn()
        col.Name = name
        col.HeaderText = headerText
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' The form reactivates when a modal frmPipeRoll dialog opened from here closes, so the list
    ''' reloads after a create or edit.
    ''' </summary>
    Private Sub frmPipeRollList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Combo_production_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_production_status.SelectedIndexChanged
        ' Checking Focused limits searches to changes the user makes, not programmatic ones such
        ' as the default set in SetupFilterControls.
        If Combo_production_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Runs one query, clears the grid and rebuilds it. Any error is shown in a message instead of
    ''' being raised to the caller.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Doubling single quotes keeps the typed text inside the N'...' literals it is spliced
            ' into.
            Dim search_txt As String = txt_search.Text.Trim().Replace("'", "''")
            Dim production_status As String = Combo_production_status.Text.Trim()
            ' Keeps rows whose production date falls between the two pickers and whose process
            ' type is the size-reduction type, then matches the text against any of the listed
            ' header, customer, machine, mold, operator and remark fields. An empty search gives
            ' LIKE '%%', which matches every row.
            Dim whereSql As String = "
                hdr.production_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'
                AND ISNULL(hdr.process_type, N'') = N'รีดลดขนาด'
                AND (
                    hdr.production_number LIKE N'%" & search_txt & "%'
                    OR ISNULL(hdr.source_ref, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(hdr.order_source, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(stock_cus.customer_short_name, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) LIKE N'%" & search_txt & "%'
                    OR ISNULL(mch.machine_name, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(mld.mold_name, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(hdr.operator_name, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(hdr.created_by, N'') LIKE N'%" & search_txt & "%'
                    OR ISNULL(hdr.production_remark, N'') LIKE N'%" & search_txt & "%'
                )
            "
            ' A status filter is added only for a specific status. An empty value or the all
            ' option leaves status unfiltered.
            If production_status <> "" AndAlso production_status <> "ทั้งหมด" Then
                whereSql = whereSql & " AND ISNULL(hdr.production_status, N'') = N'" & production_status.Replace("'", "''") & "'"
            End If

            ' InputTotal and OutputTotal add up lines per production_id before the join. This way
            ' each header joins to at most one row of each and is not repeated once for every
            ' input or output line. Only good-product outputs count toward output quantity and
            ' weight, so the weight of defective pipe stays in weight_diff. The window SUMs give
            ' month totals (partitioned by yyyyMM) and overall totals on every row. They are
            ' evaluated before TOP(500) trims the result, so totals can include rows beyond the
            ' 500 shown.
            M_cd.Sql =
                "
                WITH InputTotal AS (
                    SELECT production_id,
                           SUM(ISNULL(quantity, 0)) AS input_qty,
                           SUM(ISNULL(weight_actual_kg, 0)) AS input_weight
                    FROM tbl_pipe_production_input
                    GROUP BY production_id
                ),
                OutputTotal AS (
                    SELECT production_id,
                           SUM(CASE WHEN output_type = N'" & "สินค้าดี".Replace("'", "''") & "' THEN ISNULL(quantity, 0) ELSE 0 END) AS output_qty,
                           SUM(CASE WHEN output_type = N'" & "สินค้าดี".Replace("'", "''") & "' THEN ISNULL(weight_actual_kg, 0) ELSE 0 END) AS output_weight,
                           SUM(CASE WHEN output_type = N'" & "ท่อตำหนิ".Replace("'", "''") & "' THEN ISNULL(quantity, 0) ELSE 0 END) AS defective_qty
                    FROM tbl_pipe_production_output
                    GROUP BY production_id
                )
                SELECT TOP(500)
                    hdr.production_id,
                    FORMAT(hdr.production_date,'yyyyMM') AS production_month_key,
                    FORMAT(hdr.production_date,'MMMM yyyy','TH') AS production_month_th,
                    FORMAT(hdr.production_date,'dd MMM yy','TH') AS production_date_th,
                    hdr.production_number,
                    hdr.source_ref,
                    ISNULL(hdr.order_source, N'') AS order_source,
                    CASE
                        WHEN ISNULL(cus.customer_name, N'') <> N'' THEN ISNULL(NULLIF(cus.customer_short_name, N''), cus.customer_name)
                        WHEN ISNULL(stock_cus.customer_name, N'') <> N'' THEN ISNULL(NULLIF(stock_cus.customer_short_name, N''), stock_cus.customer_name)
                        ELSE ISNULL(hdr.stock_customer_name, N'')
                    END AS customer_display_name,
                    CASE
                        WHEN ISNULL(cus.customer_name, N'') <> N'' THEN cus.customer_name
                        WHEN ISNULL(stock_cus.customer_name, N'') <> N'' THEN stock_cus.customer_name
                        ELSE ISNULL(hdr.stock_customer_name, N'')
                    END AS customer_full_name,
                    ISNULL(mch.machine_name, N'') AS machine_name,
                    ISNULL(mld.mold_name, N'') AS mold_name,
                    ISNULL(inp.input_qty, 0) AS input_qty,
                    ISNULL(inp.input_weight, 0) AS input_weight,
                    ISNULL(outp.output_qty, 0) AS output_qty,
                    ISNULL(outp.output_weight, 0) AS output_weight,
                    ISNULL(outp.defective_qty, 0) AS defective_qty,
                    ISNULL(inp.input_weight, 0) - ISNULL(outp.output_weight, 0) AS weight_diff,
                    ISNULL(hdr.production_status, N'') AS production_status,
                    ISNULL(hdr.operator_name, N'') AS operator_name,
                    ISNULL(hdr.created_by, N'') AS created_by,
                    ISNULL(hdr.production_remark, N'') AS production_remark,
                    SUM(ISNULL(inp.input_qty, 0)) OVER (PARTITION BY FORMAT(hdr.production_date,'yyyyMM')) AS month_input_qty,
                    SUM(ISNULL(inp.input_weight, 0)) OVER (PARTITION BY FORMAT(hdr.production_date,'yyyyMM')) AS month_input_weight,
                    SUM(ISNULL(outp.output_qty, 0)) OVER (PARTITION BY FORMAT(hdr.production_date,'yyyyMM')) AS month_output_qty,
                    SUM(ISNULL(outp.output_weight, 0)) OVER (PARTITION BY FORMAT(hdr.production_date,'yyyyMM')) AS month_output_weight,
                    SUM(ISNULL(outp.defective_qty, 0)) OVER (PARTITION BY FORMAT(hdr.production_date,'yyyyMM')) AS month_defective_qty,
                    SUM(ISNULL(inp.input_qty, 0)) OVER () AS grand_input_qty,
                    SUM(ISNULL(inp.input_weight, 0)) OVER () AS grand_input_weight,
                    SUM(ISNULL(outp.output_qty, 0)) OVER () AS grand_output_qty,
                    SUM(ISNULL(outp.output_weight, 0)) OVER () AS grand_output_weight,
                    SUM(ISNULL(outp.defective_qty, 0)) OVER () AS grand_defective_qty
                FROM tbl_pipe_production_header hdr
                LEFT JOIN tbl_pipe_customer_order_header ord ON hdr.customer_order_id = ord.customer_order_id
                LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                LEFT JOIN tbl_pipe_customer stock_cus ON hdr.stock_customer_id = stock_cus.customer_id
                LEFT JOIN tbl_pipe_machine mch ON hdr.machine_id = mch.machine_id
                LEFT JOIN tbl_pipe_mold mld ON hdr.mold_id = mld.mold_id
                LEFT JOIN InputTotal inp ON hdr.production_id = inp.production_id
                LEFT JOIN OutputTotal outp ON hdr.production_id = outp.production_id
                WHERE " & whereSql & "
                ORDER BY hdr.production_date DESC, hdr.production_id DESC
            "

            ' The grid is cleared only after the query returns, so a failed query leaves the
            ' earlier rows in place.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            DataGridView1.Rows.Clear()

            ' Rows arrive sorted by date descending, so each month's rows are contiguous. The
            ' month key changes once per month boundary.
            Dim currentMonthKey As String = ""
            Dim currentMonthTh As String = ""
            Dim monthSummary As New SummaryValue()
            Dim grandSummary As New SummaryValue()
            Dim rowNo As Integer = 0

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim monthKey As String = dt.Rows(i)("production_month_key").ToString()
                Dim monthTh As String = dt.Rows(i)("production_month_th").ToString()

                ' When the month changes, the totals for the month just finished are written
                ' before the first row of the new month. For example, keys 202405, 202405, 202404
                ' give one May subtotal between the second and third rows. The empty-key guard
                ' stops a subtotal from appearing before the first row.
                If currentMonthKey <> "" AndAlso monthKey <> currentMonthKey Then
                    AddSummaryRow("รวมเดือน " & currentMonthTh, monthSummary, False)
                    monthSummary = New SummaryValue()
                End If

                If monthKey <> currentMonthKey Then
                    currentMonthKey = monthKey
                    currentMonthTh = monthTh
                End If

                ' Each row carries its whole month's totals, so the values are overwritten on each
                ' row rather than added to. The last row of a month leaves the correct values for
                ' its subtotal row.
                LoadSummaryFromRow(monthSummary, dt.Rows(i), "month_")
                LoadSummaryFromRow(grandSummary, dt.Rows(i), "grand_")
                rowNo += 1

                Dim r As Integer = DataGridView1.Rows.Add()
                Dim row As DataGridViewRow = DataGridView1.Rows(r)
                row.Height = 26
                ' The integer Tag marks this row as a real job and gives the id that Edit_bil and
                ' print preview read back.
                row.Tag = CInt(dt.Rows(i)("production_id"))

                row.Cells(GridColumnIndex.ActionButton).Value = "..."
                row.Cells(GridColumnIndex.RowNo).Value = rowNo
                row.Cells(GridColumnIndex.ProductionDate).Value = dt.Rows(i)("production_date_th").ToString()
                row.Cells(GridColumnIndex.ProductionNumber).Value = dt.Rows(i)("production_number").ToString()
                row.Cells(GridColumnIndex.SourceRef).Value = dt.Rows(i)("source_ref").ToString()
                row.Cells(GridColumnIndex.OrderSource).Value = dt.Rows(i)("order_source").ToString()
                row.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_display_name").ToString()
                row.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_full_name").ToString()
                row.Cells(GridColumnIndex.MachineName).Value = dt.Rows(i)("machine_name").ToString()
                row.Cells(GridColumnIndex.MoldName).Value = dt.Rows(i)("mold_name").ToString()
                ' Quantities and weights show two decimals (1234.5 becomes 1,234.50). Missing or
                ' unparseable values show 0.00 through SafeToDecimal.
                row.Cells(GridColumnIndex.InputQty).Value = SafeToDecimal(dt.Rows(i)("input_qty")).ToString("#,##0.00")
                row.Cells(GridColumnIndex.InputWeight).Value = SafeToDecimal(dt.Rows(i)("input_weight")).ToString("#,##0.00")
                ' The defective count drops trailing zero decimals, so 3 shows as 3 and 2.5 as
                ' 2.5.
                row.Cells(GridColumnIndex.DefectiveQty).Value = SafeToDecimal(dt.Rows(i)("defective_qty")).ToString("#,##0.##")
                row.Cells(GridColumnIndex.OutputQty).Value = SafeToDecimal(dt.Rows(i)("output_qty")).ToString("#,##0.00")
                row.Cells(GridColumnIndex.OutputWeight).Value = SafeToDecimal(dt.Rows(i)("output_weight")).ToString("#,##0.00")
                row.Cells(GridColumnIndex.WeightDiff).Value = SafeToDecimal(dt.Rows(i)("weight_diff")).ToString("#,##0.00")
                row.Cells(GridColumnIndex.Status).Value = dt.Rows(i)("production_status").ToString()
                row.Cells(GridColumnIndex.OperatorName).Value = dt.Rows(i)("operator_name").ToString()
                row.Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
                row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("production_remark").ToString()

                ' A cancelled job greys the whole row, a finished job colours only its status
                ' green, and any other status colours it red.
                If dt.Rows(i)("production_status").ToString() = "ยกเลิก" Then
                    row.DefaultCellStyle.ForeColor = Color.Gray
                ElseIf dt.Rows(i)("production_status").ToString() = "รีดเสร็จ" Then
                    row.Cells(GridColumnIndex.Status).Style.ForeColor = Color.Green
                Else
                    row.Cells(GridColumnIndex.Status).Style.ForeColor = Color.Red
                End If
                ApplyOrderSourceCellStyle(row.Cells(GridColumnIndex.OrderSource), dt.Rows(i)("order_source").ToString())
            Next

            ' The subtotal for the last month and the grand total are written only when rows
            ' exist, so an empty result leaves the grid empty.
            If dt.Rows.Count > 0 Then
                AddSummaryRow("รวมเดือน " & currentMonthTh, monthSummary, False)
                AddSummaryRow("ยอดรวมสุทธิ", grandSummary, True)
            End If

        Catch ex As Exception
            ' Errors are reported instead of raised, so the event handlers that call this never
            ' see an exception.
            M_cd.msg_confirm("แสดงรายการใบรีดลดขนาดผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            ' Restores the cursor whether or not the search succeeded.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears the shared frmPipeRoll instance before switching it to add mode, so values left from
    ''' an earlier edit do not carry over. ShowDialog blocks until it closes.
    ''' </summary>
    Private Sub Create_bil()
        With frmPipeRoll
            .Clear_TextBox()
            .FormMode = "AddNew"
            .ShowDialog()
        End With
    End Sub

    Private Sub Edit_bil()
        ' Summary rows carry a string Tag and fail the Integer check, so they cannot be opened for
        ' editing.
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing OrElse Not (TypeOf DataGridView1.CurrentRow.Tag Is Integer) Then
            M_cd.msg_confirm("กรุณาเลือกรายการใบรีดลดขนาดที่ต้องการแก้ไข !", "แจ้งเตือน")
            Return
        End If

        With frmPipeRoll
            .FormMode = "Edit"
            .EditID = CInt(DataGridView1.CurrentRow.Tag)
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_create_bil_Click(sender As Object, e As EventArgs) Handles btn_create_bil.Click
        Create_bil()
    End Sub

    Private Sub btn_create_bil2_Click(sender As Object, e As EventArgs) Handles btn_create_bil2.Click
        Create_bil()
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Edit_bil()
    End Sub

    ''' <summary>
    ''' The row check runs after the permission call, so whatever that call sets, edit stays
    ''' disabled when no row is selected or a summary row is selected.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        M_permiss.ApplyPipeFactoryEditPermission(btn_edit, "3. แก้ไขข้อมูล")

        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing OrElse Not (TypeOf DataGridView1.CurrentRow.Tag Is Integer) Then
            btn_edit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clicks on headers (RowIndex -1) and on summary rows are ignored, so the action menu opens
    ''' only for job rows.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Return
        If DataGridView1.Rows(e.RowIndex).Tag Is Nothing OrElse Not (TypeOf DataGridView1.Rows(e.RowIndex).Tag Is Integer) Then Return
        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            ' Moving the current cell to the clicked row makes the menu actions, which read
            ' CurrentRow, act on that row. The menu appears at the mouse position, converted to
            ' grid coordinates.
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(GridColumnIndex.ActionButton)
            ContextMenuStrip1.Show(DataGridView1, DataGridView1.PointToClient(Cursor.Position))
        End If
    End Sub

    ''' <summary>
    ''' The prefix picks a column set, "month_" or "grand_", so month_input_qty or grand_input_qty
    ''' is read into the same properties.
    ''' </summary>
    Private Sub LoadSummaryFromRow(summary As SummaryValue, row As DataRow, prefix As String)
        If summary Is Nothing OrElse row Is Nothing Then Return
        summary.InputQty = SafeToDecimal(row(prefix & "input_qty"))
        summary.InputWeight = SafeToDecimal(row(prefix & "input_weight"))
        summary.OutputQty = SafeToDecimal(row(prefix & "output_qty"))
        summary.OutputWeight = SafeToDecimal(row(prefix & "output_weight"))
        summary.DefectiveQty = SafeToDecimal(row(prefix & "defective_qty"))
    End Sub

    ''' <summary>
    ''' Appends a total row after the rows already added, so call order decides where it appears in
    ''' the grid.
    ''' </summary>
    Private Sub AddSummaryRow(labelText As String, summary As SummaryValue, isGrandTotal As Boolean)
        If summary Is Nothing Then Return

        Dim r As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(r)
        row.Height = 26
        ' A string Tag marks the row as a summary row, which the Integer checks in the edit, print
        ' and click handlers reject.
        row.Tag = If(isGrandTotal, "GRAND_TOTAL", "MONTH_TOTAL")

        ' The label goes in the production-number column. Date, customer and status cells stay
        ' empty.
        row.Cells(GridColumnIndex.ActionButton).Value = ""
        row.Cells(GridColumnIndex.ProductionNumber).Value = labelText
        row.Cells(GridColumnIndex.InputQty).Value = summary.InputQty.ToString("#,##0.00")
        row.Cells(GridColumnIndex.InputWeight).Value = summary.InputWeight.ToString("#,##0.00")
        row.Cells(GridColumnIndex.DefectiveQty).Value = summary.DefectiveQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.OutputQty).Value = summary.OutputQty.ToString("#,##0.00")
        row.Cells(GridColumnIndex.OutputWeight).Value = summary.OutputWeight.ToString("#,##0.00")
        row.Cells(GridColumnIndex.WeightDiff).Value = summary.WeightDiff.ToString("#,##0.00")
        row.Cells(GridColumnIndex.Remark).Value = If(isGrandTotal, "รวมทุกเดือนตามเงื่อนไขค้นหา", "จำนวนที่ได้/น้ำหนักปลายทาง รวมเฉพาะสินค้าดี")
        ApplySummaryRowStyle(row, isGrandTotal)
    End Sub

    ''' <summary>
    ''' The grand total is white on steel blue. A monthly subtotal is black on light steel blue with
    ''' a navy label. Both are bold.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, isGrandTotal As Boolean)
        If row Is Nothing Then Exit Sub

        row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        row.DefaultCellStyle.BackColor = If(isGrandTotal, Color.SteelBlue, Color.LightSteelBlue)
        row.DefaultCellStyle.ForeColor = If(isGrandTotal, Color.White, Color.Black)
        row.Cells(GridColumnIndex.ProductionNumber).Style.ForeColor = If(isGrandTotal, Color.White, Color.Navy)
    End Sub

    ''' <summary>
    ''' Colours the cell by whether the source text contains the order word or the stock word, with
    ''' a grey style for anything else. The order word is checked first, so text with both words
    ''' gets the order style.
    ''' </summary>
    Private Sub ApplyOrderSourceCellStyle(cell As DataGridViewCell, orderSource As String)
        If cell Is Nothing Then Exit Sub
        ' A Nothing source is treated as empty and falls through to the grey style.
        Dim sourceText As String = If(orderSource, "").Trim()

        If sourceText.Contains("ออเดอร์") Then
            cell.Style.BackColor = Color.Honeydew
            cell.Style.ForeColor = Color.DarkGreen
        ElseIf sourceText.Contains("สต็อก") Then
            cell.Style.BackColor = Color.LemonChiffon
            cell.Style.ForeColor = Color.SaddleBrown
        Else
            cell.Style.BackColor = Color.WhiteSmoke
            cell.Style.ForeColor = Color.DimGray
        End If

        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Returns 0 for Nothing or DBNull. TryParse also leaves 0 when the text does not parse, so
    ''' "abc" gives 0 instead of raising an error.
    ''' </summary>
    Private Function SafeToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim outDecimal As Decimal = 0D
        Decimal.TryParse(value.ToString(), outDecimal)
        Return outDecimal
    End Function

    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click
        ' Does nothing when no row is selected or a summary row is selected. Otherwise it passes
        ' the job's id from the Tag.
        If DataGridView1.CurrentRow Is Nothing OrElse Not (TypeOf DataGridView1.CurrentRow.Tag Is Integer) Then Exit Sub
        Call M_pipe_preview_bill.Fuc_Print_preview_Roll(CInt(DataGridView1.CurrentRow.Tag))
    End Sub

    ''' <summary>
    ''' Both report buttons call the same routine with no arguments, so the report receives no
    ''' filters or selection from this form.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        Call M_pipe_preview_report.Fuc_Print_ReportPipeRollList()
    End Sub

    Private Sub btn_print_report2_Click(sender As Object, e As EventArgs) Handles btn_print_report2.Click
        Call M_pipe_preview_report.Fuc_Print_ReportPipeRollList()
    End Sub

End Class
