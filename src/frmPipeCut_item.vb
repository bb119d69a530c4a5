' Shows cutting production records for a chosen date range in a read-only grid, with one grid row
' per input/output pair, a subtotal row after each production date and a grand-total row at the
' end. Load sets the default range to the current month, builds the columns, hides the optional
' columns and runs the first search; the search button, Enter in the search box and a user change
' of status all run the same search. Search_data_to_dataGridView1 builds one SQL query, turns the
' returned table into grid rows, and adds input and output amounts to ProductionSummary
' accumulators as it goes. The grouping loop only works because the query returns rows sorted by
' date, production and input. Every cell is reached by a GridColumnIndex position, so those
' constants must match the order in which SetupDataGridView adds its columns.
Imports DevExpress.XtraEditors

Public Class frmPipeCut_item
    ''' <summary>
    ''' Fixed cell positions, 0 to 25, one for each of the 26 columns. They must follow the order of
    ''' the AddTextColumn calls: OrderSource (3) is added before SourceRef (4). Users can drag
    ''' columns into a new order, but that changes DisplayIndex, not Index, so these positions still
    ''' hold.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const ProductionDate As Integer = 1
        Public Const ProductionNumber As Integer = 2
        Public Const OrderSource As Integer = 3
        Public Const SourceRef As Integer = 4
        Public Const CustomerName As Integer = 5
        Public Const ProductionStatus As Integer = 6
        Public Const InputPipeType As Integer = 7
        Public Const InputCode As Integer = 8
        Public Const InputName As Integer = 9
        Public Const InputQty As Integer = 10
        Public Const InputWeight As Integer = 11
        Public Const OutputType As Integer = 12
        Public Const OutputCode As Integer = 13
        Public Const OutputName As Integer = 14
        Public Const GoodQty As Integer = 15
        Public Const DefectiveQty As Integer = 16
        Public Const OutputWeight As Integer = 17
        Public Const OutputPipeType As Integer = 18
        Public Const OutputQty As Integer = 19
        Public Const JointQty As Integer = 20
        Public Const BrokenQty As Integer = 21
        Public Const MachineName As Integer = 22
        Public Const MoldName As Integer = 23
        Public Const OperatorName As Integer = 24
        Public Const Remark As Integer = 25
    End Class

    ''' <summary>
    ''' Accumulator for one date group or for the grand total. ProductionNumber holds that group's
    ''' label: the formatted date, or the grand-total label.
    ''' </summary>
    Private Class ProductionSummary
        Public Property ProductionID As String = ""
        Public Property ProductionNumber As String = ""
        ''' <summary>
        ''' Holds "production_id|input_id" keys, so an input that repeats on several output rows
        ''' adds its quantity and weight only once.
        ''' </summary>
        Public Property InputKeys As New HashSet(Of String)
        Public Property InputQty As Decimal = 0D
        Public Property InputWeight As Decimal = 0D
        Public Property GoodQty As Decimal = 0D
        ''' <summary>
        ''' Only output of the good type adds weight. Joint, broken and defective outputs add
        ''' quantity only.
        ''' </summary>
        Public Property GoodWeight As Decimal = 0D
        Public Property JointQty As Decimal = 0D
        Public Property BrokenQty As Decimal = 0D
        Public Property DefectiveQty As Decimal = 0D
    End Class

    ''' <summary>
    ''' The order matters. Columns must exist before ApplyExtraColumnVisibility, which exits when
    ''' the grid has no columns, and before the search fills cells by index.
    ''' </summary>
    Private Sub frmPipeCut_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        SetupFilterControls()
        SetupDataGridView()
        ApplyExtraColumnVisibility()
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' The first item is the all-status entry. The search treats it as "no status filter", so its
    ''' text must match the literal checked in Search_data_to_dataGridView1. With DropDownList,
    ''' setting Text selects that item.
    ''' </summary>
    Private Sub SetupFilterControls()
        Combo_production_status.Items.Clear()
        Combo_production_status.Items.Add("ทั้งหมด")
        Combo_production_status.Items.AddRange(GetPipeCutProductionStatuses())
        Combo_production_status.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_production_status.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Clears and rebuilds every column, so it can run again safely. Search calls it when the
    ''' column count is zero.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()

            .Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True
            .AllowUserToResizeRows = False
            .ReadOnly = True

            AddTextColumn("ColumnNo", "ลำดับ", 50, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ตัด", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnProductionNo", "เลขที่ใบตัด", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOrderSource", "ที่มาใบสั่งตัด", 150, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSourceRef", "อ้างอิงออเดอร์/เป้าหมาย", 140, DataGridViewContentAlignment.MiddleCenter)
            ' SourceRef gets a fixed width so long reference lists don't stretch the column.
            ' ApplySourceRefCell also cuts long lists to two items and a count.
            .Columns(GridColumnIndex.SourceRef).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(GridColumnIndex.SourceRef).Width = 140
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnStatus", "สถานะ", 100, DataGridViewContentAlignment.MiddleCenter)

            AddTextColumn("ColumnInputPipeType", "ต้นทาง", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnInputCode", "รหัสต้นทาง", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnInputName", "สินค้าต้นทาง", 240, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnInputQty", "จำนวนสินค้าต้นทาง", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnInputWeight", "นน.ใช้จริง", 100, DataGridViewContentAlignment.MiddleRight)

            AddTextColumn("ColumnOutputType", "ผลผลิต =>", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOutputCode", "รหัสปลายทาง", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOutputName", "สินค้าปลายทาง", 240, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnGoodQty", "สินค้าดี", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnDefectiveQty", "ท่อตำหนิ", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnOutputWeight", "นน.ปลายทาง", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnOutputPipeType", "ประเภทปลายทาง", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnOutputQty", "จำนวนสินค้าปลายทาง", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnJointQty", "ท่อข้อต่อ", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnBrokenQty", "ท่อแตก", 90, DataGridViewContentAlignment.MiddleRight)

            AddTextColumn("ColumnMachine", "เครื่องจักร", 150, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnMold", "แม่พิมพ์/เครื่องมือ", 160, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnOperator", "ผู้ปฎิบัติงาน", 130, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = True
            Next

            EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' Appends to the end of the column list, so the order of calls decides each column's index.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment)
        Dim col As New DataGridViewTextBoxColumn()
        col.Name = name
        col.HeaderText = headerText
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Enter runs the search. Setting Handled stops the text box from processing the key any
    ''' further.
    ''' </summary>
    Private Sub txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' The Focused check lets only a user's choice start a search. The selection set in code while
    ''' the form loads does not start a second query, because Load already runs one.
    ''' </summary>
    Private Sub Combo_production_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_production_status.SelectedIndexChanged
        If Combo_production_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid from the database using the date range, the search text and the
    ''' status. Rows come back ordered by date (newest first), production id, input id, then output
    ''' type rank. The loop compares each row with the one before it to find new dates and new
    ''' inputs, so changing the ORDER BY would break the subtotals and the row numbering.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Cell writes below use fixed indexes, so the columns are rebuilt if something has
            ' cleared them.
            If DataGridView1.Columns.Count = 0 Then
                SetupDataGridView()
            End If

            ' Single quotes are doubled because the text goes inside N'...' literals. Empty text
            ' turns each pattern into '%%', which every ISNULL-wrapped field matches, so no search
            ' filter applies.
            Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")
            Dim selectedStatus As String = Combo_production_status.Text.Trim()
            Dim statusCondition As String = ""

            If selectedStatus <> "" AndAlso selectedStatus <> "ทั้งหมด" Then
                ' Added only for a real status. An empty choice or the all-status entry leaves the
                ' status unfiltered.
                statusCondition = " AND ISNULL(hdr.production_status, N'') = N'" & selectedStatus.Replace("'", "''") & "'"
            End If

            ' INNER JOIN to inputs drops headers that have no inputs. LEFT JOIN to outputs gives
            ' one row per output, or a single row with null output columns for an input that has
            ' none. The customer name comes from the order's customer first, then the stock
            ' customer, then the free-text stock name, using the short name when it is not empty.
            ' Only cutting records are included. Output types sort good, joint, broken, defective,
            ' then anything else (rank 9).
            Sql = "
                SELECT
                    hdr.production_id,
                    FORMAT(hdr.production_date, 'dd MMM yy', 'TH') AS production_date_th,
                    hdr.production_number,
                    ISNULL(hdr.source_ref, N'') AS source_ref,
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
                    ISNULL(hdr.operator_name, N'') AS operator_name,
                    ISNULL(hdr.production_status, N'') AS production_status,
                    ISNULL(mch.machine_name, N'') AS machine_name,
                    ISNULL(mld.mold_name, N'') AS mold_name,
                    inp.input_id,
                    ISNULL(inpprd.pipe_code, N'') AS input_pipe_code,
                    ISNULL(inpprd.pipe_name, N'') AS input_pipe_name,
                    ISNULL(NULLIF(inpty.type_short_name, N''), ISNULL(inp.pipe_stage, N'')) AS input_pipe_type,
                    ISNULL(inp.quantity, 0) AS input_qty,
                    ISNULL(inp.weight_actual_kg, 0) AS input_weight,
                    outp.output_id,
                    ISNULL(outp.output_type, N'') AS output_type,
                    ISNULL(outprd.pipe_code, N'') AS output_pipe_code,
                    ISNULL(outprd.pipe_name, N'') AS output_pipe_name,
                    ISNULL(NULLIF(outty.type_short_name, N''), ISNULL(outp.pipe_stage, N'')) AS output_pipe_type,
                    ISNULL(outp.quantity, 0) AS output_qty,
                    ISNULL(outp.weight_actual_kg, 0) AS output_weight,
                    CASE
                        WHEN ISNULL(outp.output_remark, N'') <> N'' THEN outp.output_remark
                        ELSE ISNULL(inp.input_remark, N'')
                    END AS detail_remark
                FROM tbl_pipe_production_header hdr
                INNER JOIN tbl_pipe_production_input inp ON hdr.production_id = inp.production_id
                LEFT JOIN tbl_pipe_production_output outp ON inp.input_id = outp.source_input_id
                LEFT JOIN tbl_pipe_product inpprd ON inp.pipe_id = inpprd.pipe_id
                LEFT JOIN tbl_pipe_product outprd ON outp.pipe_id = outprd.pipe_id
                LEFT JOIN tbl_pipe_type inpty ON inpprd.type_id = inpty.type_id
                LEFT JOIN tbl_pipe_type outty ON outprd.type_id = outty.type_id
                LEFT JOIN tbl_pipe_customer_order_header ord ON hdr.customer_order_id = ord.customer_order_id
                LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                LEFT JOIN tbl_pipe_customer stock_cus ON hdr.stock_customer_id = stock_cus.customer_id
                LEFT JOIN tbl_pipe_machine mch ON hdr.machine_id = mch.machine_id
                LEFT JOIN tbl_pipe_mold mld ON hdr.mold_id = mld.mold_id
                WHERE hdr.production_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'
                    AND ISNULL(hdr.process_type, N'') = N'ตัด'
                    AND (
                        hdr.production_number LIKE N'%" & searchText & "%'
                        OR ISNULL(hdr.source_ref, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(hdr.order_source, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(stock_cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) LIKE N'%" & searchText & "%'
                        OR ISNULL(inpprd.pipe_code, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(inpprd.pipe_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(outprd.pipe_code, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(outprd.pipe_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(outp.output_type, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(mch.machine_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(mld.mold_name, N'') LIKE N'%" & searchText & "%'
                        OR ISNULL(hdr.operator_name, N'') LIKE N'%" & searchText & "%'
                    )
                    " & statusCondition & "
                ORDER BY hdr.production_date DESC,
                         hdr.production_id DESC,
                         inp.input_id,
                         CASE ISNULL(outp.output_type, N'')
                            WHEN N'" & "สินค้าดี".Replace("'", "''") & "' THEN 1
                            WHEN N'" & "ท่อข้อต่อ".Replace("'", "''") & "' THEN 2
                            WHEN N'" & "ท่อแตก".Replace("'", "''") & "' THEN 3
                            WHEN N'" & "ท่อตำหนิ".Replace("'", "''") & "' THEN 4
                            ELSE 9
                         END,
                         outp.output_id
            "

            ' This table is the only source for the rebuild. Every grid row, including summary
            ' rows, is created again below.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            DataGridView1.Rows.Clear()

            ' rowNo counts distinct inputs, not grid rows. previousKey marks the input being
            ' shown, previousDateText marks the open date group, currentSummary collects that
            ' date's totals and grandSummary collects totals for everything returned.
            Dim rowNo As Integer = 0
            Dim previousKey As String = ""
            Dim previousDateText As String = ""
            Dim currentSummary As ProductionSummary = Nothing
            Dim grandSummary As New ProductionSummary With {.ProductionNumber = "ยอดรวมสุทธิ"}

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim currentDateText As String = dt.Rows(i)("production_date_th").ToString()

                ' A new date closes the previous group first. For rows dated A, A, B, the subtotal
                ' for A is inserted just before the first B row.
                If previousDateText <> "" AndAlso currentDateText <> previousDateText Then
                    AddSummaryRow("รวมวันที่ " & previousDateText, currentSummary, False)
                End If

                If currentDateText <> previousDateText Then
                    previousDateText = currentDateText
                    ' A new accumulator starts for each date, labelled with the date text so the
                    ' subtotal row can show it.
                    currentSummary = New ProductionSummary With {.ProductionNumber = previousDateText}
                End If

                ' For production 15, input 40 the key is "15|40". An input with three outputs
                ' gives three rows with the same key, and only the first of them counts as a new
                ' input.
                Dim currentKey As String = dt.Rows(i)("production_id").ToString() & "|" & dt.Rows(i)("input_id").ToString()
                Dim isFirstInputRow As Boolean = (currentKey <> previousKey)

                If isFirstInputRow Then
                    rowNo += 1
                    previousKey = currentKey
                    ' Input amounts are added once per input, both to the date group and to the
                    ' grand total. The key set in the summary also protects against a repeated
                    ' key.
                    AddInputToSummary(currentSummary, currentKey, SafeToDecimal(dt.Rows(i)("input_qty")), SafeToDecimal(dt.Rows(i)("input_weight")))
                    AddInputToSummary(grandSummary, currentKey, SafeToDecimal(dt.Rows(i)("input_qty")), SafeToDecimal(dt.Rows(i)("input_weight")))
                End If

                ' Output amounts are added on every row. When output_id is null (an input without
                ' output), hasOutput is False and nothing is added.
                AddOutputToSummary(currentSummary, dt.Rows(i)("output_type").ToString(), SafeToDecimal(dt.Rows(i)("output_qty")), SafeToDecimal(dt.Rows(i)("output_weight")), Not IsDBNull(dt.Rows(i)("output_id")))
                AddOutputToSummary(grandSummary, dt.Rows(i)("output_type").ToString(), SafeToDecimal(dt.Rows(i)("output_qty")), SafeToDecimal(dt.Rows(i)("output_weight")), Not IsDBNull(dt.Rows(i)("output_id")))

                Dim rowIndex As Integer = DataGridView1.Rows.Add()
                Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
                row.Height = 28
                ' Detail rows carry production_id in Tag. Summary rows carry the strings
                ' GRAND_TOTAL or BILL_TOTAL instead, so code that reads Tag must tell the two
                ' apart.
                row.Tag = dt.Rows(i)("production_id")

                ' Header and input cells are filled only on an input's first row. Its later output
                ' rows leave them blank, so the grid reads as a group.
                If isFirstInputRow Then
                    row.Cells(GridColumnIndex.RowNo).Value = rowNo
                    row.Cells(GridColumnIndex.ProductionDate).Value = dt.Rows(i)("production_date_th").ToString()
                    row.Cells(GridColumnIndex.ProductionNumber).Value = dt.Rows(i)("production_number").ToString()
                    ApplySourceRefCell(row.Cells(GridColumnIndex.SourceRef), dt.Rows(i)("source_ref").ToString())
                    row.Cells(GridColumnIndex.OrderSource).Value = dt.Rows(i)("order_source").ToString()
                    row.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_display_name").ToString()
                    row.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_full_name").ToString()
                    row.Cells(GridColumnIndex.ProductionStatus).Value = dt.Rows(i)("production_status").ToString()
                    row.Cells(GridColumnIndex.InputCode).Value = dt.Rows(i)("input_pipe_code").ToString()
                    row.Cells(GridColumnIndex.InputName).Value = dt.Rows(i)("input_pipe_name").ToString()
                    row.Cells(GridColumnIndex.InputPipeType).Value = dt.Rows(i)("input_pipe_type").ToString()
                    row.Cells(GridColumnIndex.InputQty).Value = SafeToDecimal(dt.Rows(i)("input_qty")).ToString("#,##0.##")
                    row.Cells(GridColumnIndex.InputQty).Style.ForeColor = Color.Blue
                    row.Cells(GridColumnIndex.InputWeight).Value = SafeToDecimal(dt.Rows(i)("input_weight")).ToString("#,##0.00")
                End If

                ' An input with no output shows placeholder text and blank quantity and weight,
                ' not zeros.
                row.Cells(GridColumnIndex.OutputType).Value = If(IsDBNull(dt.Rows(i)("output_id")), "ยังไม่มีปลายทาง", dt.Rows(i)("output_type").ToString())
                row.Cells(GridColumnIndex.OutputCode).Value = dt.Rows(i)("output_pipe_code").ToString()
                row.Cells(GridColumnIndex.OutputName).Value = dt.Rows(i)("output_pipe_name").ToString()
                row.Cells(GridColumnIndex.OutputPipeType).Value = dt.Rows(i)("output_pipe_type").ToString()
                row.Cells(GridColumnIndex.OutputQty).Value = If(IsDBNull(dt.Rows(i)("output_id")), "", SafeToDecimal(dt.Rows(i)("output_qty")).ToString("#,##0.##"))
                row.Cells(GridColumnIndex.GoodQty).Style.ForeColor = Color.Blue
                row.Cells(GridColumnIndex.OutputWeight).Value = If(IsDBNull(dt.Rows(i)("output_id")), "", SafeToDecimal(dt.Rows(i)("output_weight")).ToString("#,##0.00"))
                ' An output that exists but has zero weight is shown in gray. A missing output is
                ' not.
                If Not IsDBNull(dt.Rows(i)("output_id")) AndAlso SafeToDecimal(dt.Rows(i)("output_weight")) = 0D Then
                    row.Cells(GridColumnIndex.OutputWeight).Style.ForeColor = Color.Gray
                End If
                ' The output quantity goes into one of four type columns. Any other type leaves
                ' all four blank.
                SetOutputTypeQtyCells(DataGridView1.Rows(rowIndex), dt.Rows(i)("output_type").ToString(), SafeToDecimal(dt.Rows(i)("output_qty")), Not IsDBNull(dt.Rows(i)("output_id")))
                ' Machine, mold and operator appear only on the first row of an input, like the
                ' other header cells.
                row.Cells(GridColumnIndex.MachineName).Value = If(isFirstInputRow, dt.Rows(i)("machine_name").ToString(), "")
                row.Cells(GridColumnIndex.MoldName).Value = If(isFirstInputRow, dt.Rows(i)("mold_name").ToString(), "")
                row.Cells(GridColumnIndex.OperatorName).Value = If(isFirstInputRow, dt.Rows(i)("operator_name").ToString(), "")
                row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("detail_remark").ToString()

                ' ApplyRowStyle sets the colours of cells 0–11, including InputQty, so the blue
                ' set earlier is applied again afterwards.
                ApplyRowStyle(DataGridView1.Rows(rowIndex), isFirstInputRow, dt.Rows(i)("output_type").ToString(), dt.Rows(i)("production_status").ToString())
                row.Cells(GridColumnIndex.InputQty).Style.ForeColor = Color.Blue
                row.Cells(GridColumnIndex.GoodQty).Style.ForeColor = Color.Blue
                ' Runs after ApplyRowStyle, which also colours the OrderSource cell (index 3), so
                ' the colour for the order source wins.
                If isFirstInputRow Then ApplyOrderSourceCellStyle(row.Cells(GridColumnIndex.OrderSource), dt.Rows(i)("order_source").ToString())
            Next

            ' Closes the last date group, which the loop never closes. currentSummary stays
            ' Nothing when the query returns no rows.
            If currentSummary IsNot Nothing Then
                AddSummaryRow("รวมวันที่ " & previousDateText, currentSummary, False)
            End If

            ' The grand total appears only when at least one row was returned.
            If dt.Rows.Count > 0 Then
                AddSummaryRow("ยอดรวมสุทธิ", grandSummary, True)
            End If

            ' The count in the header is the number of distinct inputs (rowNo), not the number of
            ' grid rows.
            GroupControl1.Text = " รายละเอียดใบตัดสินค้า (" & rowNo.ToString("#,##0") & " รายการต้นทาง)"

        Catch ex As Exception
            ' Any failure, from the query or from filling the grid, is shown in a message. Finally
            ' then restores the cursor.
            msg_confirm("แสดงรายละเอียดใบตัดสินค้าผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Adds an input's quantity and weight only the first time its key is seen. An empty key or a
    ''' null summary is ignored. Calling it twice with "15|40", quantity 3, adds 3 once.
    ''' </summary>
    Private Sub AddInputToSummary(summary As ProductionSummary, inputKey As String, inputQty As Decimal, inputWeight As Decimal)
        If summary Is Nothing OrElse inputKey = "" Then Exit Sub
        If summary.InputKeys.Contains(inputKey) Then Exit Sub

        summary.InputKeys.Add(inputKey)
        summary.InputQty += inputQty
        summary.InputWeight += inputWeight
    End Sub

    ''' <summary>
    ''' Sorts output quantity into one of four totals by exact type text. Weight is summed only for
    ''' the good type. Unknown types and rows without output add nothing. The type list must stay
    ''' the same as in SetOutputTypeQtyCells.
    ''' </summary>
    Private Sub AddOutputToSummary(summary As ProductionSummary, outputType As String, outputQty As Decimal, outputWeight As Decimal, hasOutput As Boolean)
        If summary Is Nothing OrElse Not hasOutput Then Exit Sub

        If outputType = "สินค้าดี" Then
            summary.GoodQty += outputQty
            summary.GoodWeight += outputWeight
        ElseIf outputType = "ท่อข้อต่อ" Then
            summary.JointQty += outputQty
        ElseIf outputType = "ท่อแตก" Then
            summary.BrokenQty += outputQty
        ElseIf outputType = "ท่อตำหนิ" Then
            summary.DefectiveQty += outputQty
        End If
    End Sub

    ''' <summary>
    ''' Writes the quantity into the column for its output type, using the same four type texts as
    ''' AddOutputToSummary. Only one of the four cells gets a value on a given row.
    ''' </summary>
    Private Sub SetOutputTypeQtyCells(row As DataGridViewRow, outputType As String, outputQty As Decimal, hasOutput As Boolean)
        If row Is Nothing OrElse Not hasOutput Then Exit Sub

        If outputType = "สินค้าดี" Then
            row.Cells(GridColumnIndex.GoodQty).Value = outputQty.ToString("#,##0.##")
        ElseIf outputType = "ท่อข้อต่อ" Then
            row.Cells(GridColumnIndex.JointQty).Value = outputQty.ToString("#,##0.##")
        ElseIf outputType = "ท่อแตก" Then
            row.Cells(GridColumnIndex.BrokenQty).Value = outputQty.ToString("#,##0.##")
        ElseIf outputType = "ท่อตำหนิ" Then
            row.Cells(GridColumnIndex.DefectiveQty).Value = outputQty.ToString("#,##0.##")
        End If
    End Sub

    ''' <summary>
    ''' Adds a bold total row. OutputQty and OutputWeight show only the good-type totals, which the
    ''' remark text on the row states. A date subtotal shows its date in ProductionNumber; the grand
    ''' total leaves that cell blank.
    ''' </summary>
    Private Sub AddSummaryRow(labelText As String, summary As ProductionSummary, isGrandTotal As Boolean)
        If summary Is Nothing Then Exit Sub

        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
        row.Height = 30
        ' Tag strings that mark summary rows. Detail rows hold a production id instead.
        row.Tag = If(isGrandTotal, "GRAND_TOTAL", "BILL_TOTAL")

        row.Cells(GridColumnIndex.ProductionNumber).Value = If(isGrandTotal, "", summary.ProductionNumber)
        row.Cells(GridColumnIndex.InputName).Value = labelText
        row.Cells(GridColumnIndex.InputQty).Value = summary.InputQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.InputQty).Style.ForeColor = If(isGrandTotal, Color.White, Color.Blue)
        row.Cells(GridColumnIndex.InputWeight).Value = summary.InputWeight.ToString("#,##0.00")
        row.Cells(GridColumnIndex.OutputType).Value = "สรุป"
        row.Cells(GridColumnIndex.OutputQty).Value = summary.GoodQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.GoodQty).Style.ForeColor = If(isGrandTotal, Color.White, Color.Blue)
        row.Cells(GridColumnIndex.OutputWeight).Value = summary.GoodWeight.ToString("#,##0.00")
        row.Cells(GridColumnIndex.GoodQty).Value = summary.GoodQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.JointQty).Value = summary.JointQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.BrokenQty).Value = summary.BrokenQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.DefectiveQty).Value = summary.DefectiveQty.ToString("#,##0.##")
        row.Cells(GridColumnIndex.Remark).Value = If(isGrandTotal, "รวมสุทธิทุกใบตัดในเงื่อนไขค้นหา", "จำนวนได้/นน.ปลายทาง รวมเฉพาะสินค้าดี")

        ApplySummaryRowStyle(row, isGrandTotal)
    End Sub

    ''' <summary>
    ''' Grand-total rows are white on steel blue and date subtotals are black on light steel blue.
    ''' The two label cells get their own colour, navy on subtotals.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, isGrandTotal As Boolean)
        If row Is Nothing Then Exit Sub

        row.DefaultCellStyle.Font = New System.Drawing.Font(DataGridView1.Font, FontStyle.Bold)
        row.DefaultCellStyle.BackColor = If(isGrandTotal, Color.SteelBlue, Color.LightSteelBlue)
        row.DefaultCellStyle.ForeColor = If(isGrandTotal, Color.White, Color.Black)
        row.Cells(GridColumnIndex.InputName).Style.ForeColor = If(isGrandTotal, Color.White, Color.Navy)
        row.Cells(GridColumnIndex.OutputType).Style.ForeColor = If(isGrandTotal, Color.White, Color.Navy)
    End Sub

    ''' <summary>
    ''' Cells 0–11 cover the row number through input weight, the header and input block. That block
    ''' is yellow with navy text on an input's first row and light gray on its later output rows.
    ''' The status cell on first rows is bold and coloured by status, with any status not listed
    ''' shown in black.
    ''' </summary>
    Private Sub ApplyRowStyle(row As DataGridViewRow, isFirstInputRow As Boolean, outputType As String, productionStatus As String)
        If isFirstInputRow Then
            For i As Integer = 0 To 11
                row.Cells(i).Style.BackColor = Color.LightGoldenrodYellow
                row.Cells(i).Style.ForeColor = Color.Navy
            Next

            row.Cells(GridColumnIndex.ProductionNumber).Style.ForeColor = Color.Blue

            If productionStatus = "รอตัด" Then
                row.Cells(GridColumnIndex.ProductionStatus).Style.ForeColor = Color.Red
            ElseIf productionStatus = "ตัดเสร็จ" Then
                row.Cells(GridColumnIndex.ProductionStatus).Style.ForeColor = Color.Green
            ElseIf productionStatus = "ยกเลิก" Then
                row.Cells(GridColumnIndex.ProductionStatus).Style.ForeColor = Color.Gray
            Else
                row.Cells(GridColumnIndex.ProductionStatus).Style.ForeColor = Color.Black
            End If

            row.Cells(GridColumnIndex.ProductionStatus).Style.Font = New System.Drawing.Font(DataGridView1.Font, FontStyle.Bold)
        Else
            For i As Integer = 0 To 11
                row.Cells(i).Style.BackColor = Color.WhiteSmoke
            Next
        End If

        ' Colours the output type cell. Rows without output show placeholder text, but their
        ' output_type value is empty, so they fall to gray.
        If outputType = "สินค้าดี" Then
            row.Cells(GridColumnIndex.OutputType).Style.ForeColor = Color.Green
        ElseIf outputType = "ท่อข้อต่อ" Then
            row.Cells(GridColumnIndex.OutputType).Style.ForeColor = Color.Blue
        ElseIf outputType = "ท่อแตก" OrElse outputType = "ท่อตำหนิ" Then
            row.Cells(GridColumnIndex.OutputType).Style.ForeColor = Color.Red
        Else
            row.Cells(GridColumnIndex.OutputType).Style.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Matches the order source by substring, so any text containing the order word or the stock
    ''' word gets that colour. Everything else, including empty text, is gray.
    ''' </summary>
    Private Sub ApplyOrderSourceCellStyle(cell As DataGridViewCell, orderSource As String)
        If cell Is Nothing Then Exit Sub

        Dim source As String = If(orderSource, "").Trim()

        If source.Contains("ออเดอร์") Then
            cell.Style.BackColor = Color.Honeydew
            cell.Style.ForeColor = Color.DarkGreen
        ElseIf source.Contains("สต็อก") Then
            cell.Style.BackColor = Color.LemonChiffon
            cell.Style.ForeColor = Color.SaddleBrown
        Else
            cell.Style.BackColor = Color.WhiteSmoke
            cell.Style.ForeColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Shows at most two references. "A, B, C, D" displays "A, B +2" with the full text as the
    ''' tooltip. Empty items are dropped only for counting, so "A,,B" (two real items) is shown
    ''' unchanged with no tooltip.
    ''' </summary>
    Private Sub ApplySourceRefCell(cell As DataGridViewCell, sourceRef As String)
        If cell Is Nothing Then Exit Sub

        Dim refText As String = If(sourceRef, "").Trim()
        Dim refItems As String() = refText.Split(","c)
        Dim cleanRefItems As List(Of String) = refItems.Select(Function(item) item.Trim()).Where(Function(item) item <> "").ToList()

        If cleanRefItems.Count > 2 Then
            cell.Value = String.Join(", ", cleanRefItems.Take(2).ToArray()) & " +" & (cleanRefItems.Count - 2).ToString()
            cell.ToolTipText = refText
        Else
            cell.Value = refText
            cell.ToolTipText = ""
        End If
    End Sub

    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged
        ApplyExtraColumnVisibility()
    End Sub

    ''' <summary>
    ''' Switches seven optional columns on or off together based on the checkbox. It exits before
    ''' the grid has columns, so it is safe to call during Load.
    ''' </summary>
    Private Sub ApplyExtraColumnVisibility()
        If DataGridView1 Is Nothing OrElse DataGridView1.Columns.Count = 0 Then Exit Sub

        Dim showExtraColumns As Boolean = (CheckEdit_Ex_colum IsNot Nothing AndAlso CheckEdit_Ex_colum.Checked)

        SetColumnVisible("ColumnOrderSource", showExtraColumns)
        SetColumnVisible("ColumnOutputType", showExtraColumns)
        SetColumnVisible("ColumnMachine", showExtraColumns)
        SetColumnVisible("ColumnMold", showExtraColumns)
        SetColumnVisible("ColumnOutputPipeType", showExtraColumns)
        SetColumnVisible("ColumnJointQty", showExtraColumns)
        SetColumnVisible("ColumnBrokenQty", showExtraColumns)
    End Sub

    ''' <summary>
    ''' Checking the name first means a column that doesn't exist is skipped instead of throwing.
    ''' </summary>
    Private Sub SetColumnVisible(columnName As String, isVisible As Boolean)
        If DataGridView1.Columns.Contains(columnName) Then
            DataGridView1.Columns(columnName).Visible = isVisible
        End If
    End Sub

    ''' <summary>
    ''' Null or DBNull gives 0. Other values are parsed from their text with the current culture,
    ''' and text that fails to parse (for example "abc") also gives 0, because TryParse sets the
    ''' result to zero when it fails.
    ''' </summary>
    Private Function SafeToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function

    ''' <summary>
    ''' Printing is handed to Fuc_Print_ReportPipeCut_item. This form passes it no grid data or
    ''' filter values.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        Fuc_Print_ReportPipeCut_item()
    End Sub

End Class
