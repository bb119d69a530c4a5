''' <summary>
''' Lists customer-order items in a grid so that the owning form can pick some of them. The owner's
''' type (sale, quotation, cut or roll form) decides the select column's type, which rows are
''' blocked, which SQL filters and quantity column apply, and how a pick is handed back. Load sets
''' defaults and the date range and builds the grid columns. It then runs
''' Search_data_To_DataGridView1, which queries the database and stores an OrderItemSelectInfo in
''' each row's Tag. Clicks toggle checkboxes for multi-select owners, or for a roll owner send one
''' item straight back and close; the confirm button gathers checked rows, requires a single
''' customer and passes their item IDs to the owner. Because the mode checks read Me.Owner, the
''' owner has to be assigned before Load runs.
''' </summary>
Public Class frmPipeCustomerOrder_search_select
    ''' <summary>
    ''' Process group code the caller may set before showing the form. An empty value becomes "CUT"
    ''' at load, "ROLL" in any case switches the search filter and labels to roll work, and every
    ''' other value is treated as cut.
    ''' </summary>
    Friend TargetProductionProcessGroupCode As String = ""
    ''' <summary>
    ''' Display name for the target group; when left empty, Load derives it from the group code.
    ''' </summary>
    Friend TargetProductionProcessGroupName As String = ""

    ''' <summary>
    ''' Column positions in the designer-built grid. Every cell access goes through these, so they
    ''' must match the column order; the select column is swapped in place at the same index to keep
    ''' them valid.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const OrderDate As Integer = 1
        Public Const OrderNumber As Integer = 2
        Public Const CustomerName As Integer = 3
        Public Const RequiredDate As Integer = 4
        Public Const ProductionProcess As Integer = 5
        Public Const ProductCode As Integer = 6
        Public Const ProductName As Integer = 7
        Public Const TotalQuantityOrdered As Integer = 8
        Public Const TotalProductionQty As Integer = 9
        Public Const ItemStatus As Integer = 10
        Public Const SelectCheck As Integer = 11
    End Class

    ''' <summary>
    ''' Per-row data kept in DataGridViewRow.Tag, so the click and confirm handlers can recover IDs
    ''' and the selectability verdict without re-reading cells. CustomerID is 0 when the order has
    ''' no customer, so such rows count as one customer during the same-customer check.
    ''' </summary>
    Private Class OrderItemSelectInfo
        Public Property CustomerOrderID As Integer
        Public Property CustomerOrderNumber As String = ""
        Public Property CustomerOrderItemID As Integer
        Public Property CustomerID As Integer
        Public Property CustomerName As String = ""
        Public Property CanSelect As Boolean
        Public Property BlockedReason As String = ""
    End Class

    Private Sub frmPipeCustomerOrder_search_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        ' The code is defaulted before the name so that a derived name reflects the final code.
        If TargetProductionProcessGroupCode.Trim() = "" Then
            TargetProductionProcessGroupCode = "CUT"
        End If

        If TargetProductionProcessGroupName.Trim() = "" Then
            TargetProductionProcessGroupName = GetTargetProcessGroupDisplayName()
        End If

        ' The default window runs from the first day of the month three months back to the last
        ' day of next month; for a date in month M, that is from day 1 of M-3 to the end of M+1.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddMonths(-3))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))

        SetupComboBox(Combo_order_status, {
            "รอผลิต",
            "กำลังผลิต",
            "ผลิตเสร็จ",
            "รอส่งมอบ",
            "ส่งมอบแล้ว",
            "รอออกIV",
            "ออกIVบางส่วน",
            "ออกIVครบ",
            "ยกเลิก",
            "ทั้งหมด"
        })
        ' Setting Text here can raise SelectedIndexChanged, but that handler ignores changes while
        ' the combo is unfocused, so only the explicit search at the end of Load runs.
        Combo_order_status.Text = "ทั้งหมด"

        ' Column setup must come before the search, because the value written to the select cell
        ' (Boolean or text) depends on whether it became a checkbox or a button column.
        SetupDataGridView()
        ApplyAlertMessage()

        Call Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' DropDownList limits the combo to the listed statuses, which the search compares literally
    ''' against item_status.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGridView()
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With

        SetupSelectColumnByContext()
    End Sub

    Private Sub SetupSelectColumnByContext()
        ' Leaves the grid unchanged when the designer grid has too few columns for the select
        ' index to exist.
        If DataGridView1.Columns.Count <= GridColumnIndex.SelectCheck Then Exit Sub

        ' Sale mode hides the process column because its query skips the process filter; the other
        ' modes show it.
        DataGridView1.Columns(GridColumnIndex.ProductionProcess).Visible = True

        If IsSaleSelectionMode() OrElse IsQuotationSelectionMode() Then
            EnsureSelectCheckBoxColumn()

            If IsSaleSelectionMode() Then
                ' In sale mode this column holds the quantity not yet on a live sale document, and
                ' in quotation mode the ordered quantity, matching the CASE in the search query,
                ' so the header is renamed to fit.
                DataGridView1.Columns(GridColumnIndex.TotalProductionQty).HeaderText = "คงเหลือเปิด IS"
                DataGridView1.Columns(GridColumnIndex.ProductionProcess).Visible = False
            Else
                DataGridView1.Columns(GridColumnIndex.TotalProductionQty).HeaderText = "จำนวนเสนอราคา"
            End If
        Else
            ' Cut mode also uses checkboxes; anything else, including a roll owner, gets a button
            ' column for picking one item.
            If IsCutSelectionMode() Then
                EnsureSelectCheckBoxColumn()
            Else
                EnsureSelectButtonColumn()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Turns the select column into a checkbox column unless it already is one, copying layout from
    ''' the existing column so the grid keeps its shape.
    ''' </summary>
    Private Sub EnsureSelectCheckBoxColumn()
        Dim selectColumn As DataGridViewColumn = DataGridView1.Columns(GridColumnIndex.SelectCheck)
        Dim checkColumn As DataGridViewCheckBoxColumn

        If TypeOf selectColumn Is DataGridViewCheckBoxColumn Then
            ConfigureSelectColumnBase(selectColumn)
            Exit Sub
        End If

        checkColumn = New DataGridViewCheckBoxColumn()
        CopySelectColumnLayout(selectColumn, checkColumn)
        ' Two-state Boolean values let ToggleCutSelection and the confirm handlers read the cell
        ' with Boolean.TryParse.
        checkColumn.FalseValue = False
        checkColumn.TrueValue = True
        checkColumn.IndeterminateValue = False
        checkColumn.ThreeState = False
        checkColumn.ValueType = GetType(Boolean)

        ReplaceSelectColumn(checkColumn)

    End Sub

    ''' <summary>
    ''' Turns the select column into a button column for single-pick mode, keeping the old column's
    ''' layout.
    ''' </summary>
    Private Sub EnsureSelectButtonColumn()
        Dim selectColumn As DataGridViewColumn = DataGridView1.Columns(GridColumnIndex.SelectCheck)
        Dim selectButtonColumn As DataGridViewButtonColumn

        If TypeOf selectColumn Is DataGridViewButtonColumn Then
            ConfigureSelectColumnBase(selectColumn)
            Exit Sub
        End If

        selectButtonColumn = New DataGridViewButtonColumn()
        CopySelectColumnLayout(selectColumn, selectButtonColumn)
        selectButtonColumn.Text = "เลือก"
        ' False makes each button show its own cell value, set per row by
        ' GetSelectCellDefaultValue and SelectOrderItemRow, instead of the column's Text.
        selectButtonColumn.UseColumnTextForButtonValue = False

        ReplaceSelectColumn(selectButtonColumn)

    End Sub

    Private Sub CopySelectColumnLayout(sourceColumn As DataGridViewColumn, targetColumn As DataGridViewColumn)
        targetColumn.Name = sourceColumn.Name
        targetColumn.DataPropertyName = sourceColumn.DataPropertyName
        targetColumn.FillWeight = sourceColumn.FillWeight
        targetColumn.Width = sourceColumn.Width
        targetColumn.MinimumWidth = sourceColumn.MinimumWidth
        targetColumn.Visible = sourceColumn.Visible
        ConfigureSelectColumnBase(targetColumn)
    End Sub

    Private Sub ConfigureSelectColumnBase(column As DataGridViewColumn)
        column.HeaderText = "เลือก"
        ' Read-only stops users from editing checkbox cells directly; clicks are routed to
        ' SelectOrderItemRow, which changes the value in code only after checking CanSelect.
        column.ReadOnly = True
        column.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub

    ''' <summary>
    ''' Removing and inserting at the same index keeps every GridColumnIndex constant pointing at
    ''' the same position.
    ''' </summary>
    Private Sub ReplaceSelectColumn(newColumn As DataGridViewColumn)
        DataGridView1.Columns.RemoveAt(GridColumnIndex.SelectCheck)
        DataGridView1.Columns.Insert(GridColumnIndex.SelectCheck, newColumn)
    End Sub

    ''' <summary>
    ''' Each mode gets its own instruction text. The confirm button is shown in the three
    ''' multi-select modes and hidden for single pick, where clicking a row finishes the choice.
    ''' </summary>
    Private Sub ApplyAlertMessage()
        If IsSaleSelectionMode() Then
            lbl_alert.Text = "เลือกได้หลายรายการสำหรับใบขาย/เบิก แต่ต้องเป็นลูกค้าคนเดียวกัน และระบบจะดึงเฉพาะยอดคงเหลือที่ยังไม่เคยเปิด IS"
            Btn_confirm_select.Visible = True
        ElseIf IsQuotationSelectionMode() Then
            lbl_alert.Text = "เลือกได้หลายรายการสำหรับใบเสนอราคา แต่ต้องเป็นลูกค้าคนเดียวกัน จากนั้นกด ยืนยันรายการ"
            Btn_confirm_select.Visible = True
        ElseIf IsCutSelectionMode() Then
            lbl_alert.Text = "เลือกได้หลายรายการสำหรับใบตัด แต่ต้องเป็นลูกค้าคนเดียวกันเท่านั้น จากนั้นกด ยืนยันรายการ"
            Btn_confirm_select.Visible = True
        Else
            lbl_alert.Text = "กำลังเลือกรายการสินค้าในออเดอร์สำหรับ " & GetTargetProcessGroupDisplayName() & ": ใบรีดเลือกรายการละ 1 ใบ"
            Btn_confirm_select.Visible = False
        End If
        lbl_alert.Visible = True
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_To_DataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Combo_order_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_order_status.SelectedIndexChanged
        ' Only user-driven changes trigger a search; programmatic Text changes during Load arrive
        ' while the combo is unfocused.
        If Not Combo_order_status.Focused Then Return
        Call Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Builds a WHERE clause from the dates, keyword, status and process group, runs one query,
    ''' then rebuilds the grid row by row, deciding for each row whether it may be selected and why
    ''' not. Any exception is shown in a message box, and the cursor is restored in Finally.
    ''' </summary>
    Friend Sub Search_data_To_DataGridView1()
        Dim dt As DataTable
        Dim condition As String
        Dim keywordText As String
        Dim orderStatusText As String

        Try
            Cursor.Current = Cursors.WaitCursor

            condition = "ord.customer_order_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
            ' Doubling single quotes keeps a keyword such as O'Neil inside the N'...' literals
            ' built below.
            keywordText = txt_search.Text.Trim().Replace("'", "''")

            ' One keyword is matched as a substring against the order number, customer reference,
            ' both customer names, and the pipe code and name.
            If keywordText <> "" Then
                condition = condition & vbCrLf & "                    AND (" & vbCrLf & "                        ord.customer_order_number LIKE N'%" & keywordText & "%'" & vbCrLf & "                        OR ord.customer_reference_no LIKE N'%" & keywordText & "%'" & vbCrLf & "                        OR cus.customer_name LIKE N'%" & keywordText & "%'" & vbCrLf & "                        OR cus.customer_short_name LIKE N'%" & keywordText & "%'" & vbCrLf & "                        OR prd.pipe_code LIKE N'%" & keywordText & "%'" & vbCrLf & "                        OR prd.pipe_name LIKE N'%" & keywordText & "%'" & vbCrLf & "                    )"
            End If

            ' Sale mode ignores the status combo entirely; the last entry of the status list turns
            ' the status filter off.
            If Not IsSaleSelectionMode() AndAlso Combo_order_status.Text.Trim() <> "" AndAlso Combo_order_status.Text <> "ทั้งหมด" Then
                orderStatusText = Combo_order_status.Text.Replace("'", "''")
                condition = condition & " AND ISNULL(itm.item_status, N'') = N'" & orderStatusText & "'"
            End If

            ' Only the production modes (cut or roll) restrict rows by the header's
            ' production_process, using the same text rules as
            ' GetTargetCustomerOrderProcessCondition.
            If Not IsSaleSelectionMode() AndAlso Not IsQuotationSelectionMode() Then
                condition = condition & " AND " & GetTargetCustomerOrderProcessCondition("ord")
            End If

            ' total_production_qty follows the mode flags {1} and {2}. In sale mode it is the
            ' ordered quantity minus the quantity on sale items whose header is neither CANCELLED
            ' nor DRAFT, floored at zero: ordered 100 with sale items 30 and 50 gives 20, and sale
            ' items totalling 120 give 0. In quotation mode it is the ordered quantity; otherwise
            ' it is production_required.
            M_cd.Sql = String.Format("
                SELECT
                    ord.customer_order_id,
                    itm.customer_order_item_id,
                    ord.customer_id,
                    FORMAT(ord.customer_order_date, 'dd MMM yy', 'TH') AS order_date_th,
                    CASE WHEN ord.required_date IS NULL THEN N'' ELSE FORMAT(ord.required_date, 'dd MMM yy', 'TH') END AS required_date_th,
                    ord.customer_order_number,
                    ISNULL(ord.production_process, N'') AS production_process,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(itm.quantity_ordered, 0) AS total_quantity_ordered,
                    CASE
                        WHEN {1} = 1 THEN
                            CASE WHEN ISNULL(itm.quantity_ordered, 0) > ISNULL(sale_used.sale_qty, 0)
                                 THEN ISNULL(itm.quantity_ordered, 0) - ISNULL(sale_used.sale_qty, 0) ELSE 0 END
                        WHEN {2} = 1 THEN
                            ISNULL(itm.quantity_ordered, 0)
                        ELSE ISNULL(itm.production_required, 0)
                    END AS total_production_qty,
                    ISNULL(itm.item_status, N'') AS item_status,
                    ISNULL(ord.order_status, N'') AS order_status
                FROM tbl_pipe_customer_order_header ord
                INNER JOIN tbl_pipe_customer_order_item itm ON ord.customer_order_id = itm.customer_order_id
                LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                OUTER APPLY
                (
                    SELECT SUM(ISNULL(sit.quantity, 0)) AS sale_qty
                    FROM tbl_pipe_sale_item sit
                    INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                    WHERE sit.customer_order_item_id = itm.customer_order_item_id
                      AND ISNULL(sh.sale_status, N'') NOT IN (N'{3}', N'{4}')
                ) sale_used
                WHERE {0}
                ORDER BY ord.customer_order_id DESC, itm.customer_order_item_id
            ", condition, If(IsSaleSelectionMode(), "1", "0"), If(IsQuotationSelectionMode(), "1", "0"),
            "CANCELLED".Replace("'", "''"), "DRAFT".Replace("'", "''"))

            dt = M_cd.cmd_excuteTeDataTable()

            ' Rows are cleared only after the query returns, so a failing query leaves the
            ' previous results on screen.
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                DataGridView1.Rows.Add()
                Dim row As DataGridViewRow = DataGridView1.Rows(i)
                Dim totalProductionQty As Decimal = ToDecimal(dt.Rows(i)("total_production_qty"))
                Dim itemStatus As String = dt.Rows(i)("item_status").ToString()
                Dim blockedReason As String = ""
                Dim canSelectRow As Boolean = True

                ' Sale mode blocks cancelled items, items whose status maps to the COMPLETED sale
                ' code, and items with nothing left to sell. The checks run in that order, so the
                ' first matching reason is the one kept.
                If IsSaleSelectionMode() Then
                    If itemStatus.Trim() = "ยกเลิก" Then
                        canSelectRow = False
                        blockedReason = "รายการสินค้านี้ถูกยกเลิกแล้ว ไม่สามารถนำไปเปิดใบขาย/เบิกได้"
                    ElseIf IsCompletedSaleOrderItemStatus(itemStatus) Then
                        canSelectRow = False
                        blockedReason = "รายการสินค้านี้ถูกนำไปเปิดใบขาย/เบิกครบจำนวนแล้ว"
                    ElseIf totalProductionQty <= 0 Then
                        canSelectRow = False
                        blockedReason = "รายการสินค้านี้ถูกนำไปเปิดใบขาย/เบิกครบจำนวนแล้ว"
                    End If
                ElseIf IsSaleProcessOrderItemStatus(itemStatus) Then
                    canSelectRow = False
                    blockedReason = "รายการนี้ถูกนำไปเปิดใบขาย/ใบแจ้งหนี้แล้ว ไม่สามารถเลือกไปใช้งานซ้ำได้"
                ElseIf IsQuotationSelectionMode() Then
                    If itemStatus.Trim() = "ยกเลิก" Then
                        canSelectRow = False
                        blockedReason = "รายการสินค้านี้ถูกยกเลิกแล้ว ไม่สามารถนำไปเปิดใบเสนอราคาได้"
                    End If
                Else
                    If IsCompletedOrderStatus(itemStatus) Then
                        canSelectRow = False
                        blockedReason = "รายการสินค้านี้ผลิตเสร็จแล้ว ไม่สามารถนำไปสร้างเอกสารผลิตซ้ำได้"
                    ElseIf itemStatus.Trim() = "ยกเลิก" Then
                        canSelectRow = False
                        blockedReason = "รายการสินค้านี้ถูกยกเลิกแล้ว ไม่สามารถนำไปสร้างเอกสารผลิตได้"
                    End If
                End If

                row.Height = 28
                ' The Tag carries the verdict, so SelectOrderItemRow and the confirm handlers skip
                ' blocked rows whatever their cell holds.
                row.Tag = New OrderItemSelectInfo() With {
                    .CustomerOrderID = CInt(dt.Rows(i)("customer_order_id")),
                    .CustomerOrderNumber = dt.Rows(i)("customer_order_number").ToString(),
                    .CustomerOrderItemID = CInt(dt.Rows(i)("customer_order_item_id")),
                    .CustomerID = If(IsDBNull(dt.Rows(i)("customer_id")), 0, CInt(dt.Rows(i)("customer_id"))),
                    .CustomerName = dt.Rows(i)("customer_name").ToString(),
                    .CanSelect = canSelectRow,
                    .BlockedReason = blockedReason
                }
                ' Checkbox modes start unchecked; button mode shows a different label for blocked
                ' rows.
                row.Cells(GridColumnIndex.SelectCheck).Value = GetSelectCellDefaultValue(canSelectRow)

                row.Cells(GridColumnIndex.RowNo).Value = i + 1
                row.Cells(GridColumnIndex.OrderDate).Value = dt.Rows(i)("order_date_th").ToString()
                row.Cells(GridColumnIndex.OrderNumber).Value = dt.Rows(i)("customer_order_number").ToString()
                row.Cells(GridColumnIndex.OrderNumber).Style.ForeColor = Color.Blue

                Dim pCusNama As String = dt.Rows(i)("customer_name").ToString()
                Dim pCusShortName As String = dt.Rows(i)("customer_short_name").ToString()
                ' The short name is shown when present, and the full name stays available as the
                ' tooltip.
                row.Cells(GridColumnIndex.CustomerName).Value = If(pCusShortName.Trim() <> "", pCusShortName, pCusNama)
                row.Cells(GridColumnIndex.CustomerName).ToolTipText = pCusNama

                row.Cells(GridColumnIndex.RequiredDate).Value = dt.Rows(i)("required_date_th").ToString()
                row.Cells(GridColumnIndex.ProductionProcess).Value = GetProductionProcessDisplayText(dt.Rows(i)("production_process").ToString())
                ApplyProductionProcessCellStyle(row.Cells(GridColumnIndex.ProductionProcess), dt.Rows(i)("production_process").ToString())

                row.Cells(GridColumnIndex.ProductCode).Value = dt.Rows(i)("pipe_code").ToString()
                row.Cells(GridColumnIndex.ProductName).Value = dt.Rows(i)("pipe_name").ToString()
                row.Cells(GridColumnIndex.TotalQuantityOrdered).Value = FormatNumberValue(dt.Rows(i)("total_quantity_ordered"), "#,##0")
                row.Cells(GridColumnIndex.TotalProductionQty).Value = FormatNumberValue(dt.Rows(i)("total_production_qty"), "#,##0")
                row.Cells(GridColumnIndex.ItemStatus).Value = itemStatus

                ApplyOrderStatusCellStyle(row.Cells(GridColumnIndex.ItemStatus), itemStatus)

                ' Zero or negative quantities are highlighted in every mode, whether or not the
                ' row stays selectable.
                If totalProductionQty <= 0 Then
                    row.Cells(GridColumnIndex.TotalProductionQty).Style.ForeColor = Color.DarkOrange
                    row.Cells(GridColumnIndex.TotalProductionQty).ToolTipText = "จำนวนต้องผลิตเพิ่มเป็น 0 อาจเป็นเพราะมีสต็อกเพียงพออยู่แล้ว กรุณาตรวจสอบว่าต้องออกใบตัด/ใบรีดเพิ่มหรือไม่"
                End If

                ' Blocked rows get a read-only select cell with the reason as its tooltip, and
                ' then the whole row is greyed, which overrides colours set earlier on its cells.
                If Not canSelectRow Then
                    row.Cells(GridColumnIndex.SelectCheck).ReadOnly = True
                    row.Cells(GridColumnIndex.SelectCheck).Style.BackColor = Color.LightGray
                    row.Cells(GridColumnIndex.SelectCheck).ToolTipText = blockedReason

                    ApplyDisabledRowStyle(DataGridView1.Rows(i))
                End If
            Next

        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการออเดอร์ลูกค้าผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Null, DBNull or unparsable text all format as zero; "12500" with "#,##0" gives 12,500 where
    ''' the culture groups digits with commas.
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        Dim numberValue As Decimal

        If value Is Nothing OrElse IsDBNull(value) Then
            Return Decimal.Zero.ToString(formatText)
        End If

        numberValue = 0D
        Decimal.TryParse(value.ToString(), numberValue)
        Return numberValue.ToString(formatText)
    End Function

    ''' <summary>
    ''' Uses the same parsing rules as FormatNumberValue but returns the number, so a missing or
    ''' unparsable quantity counts as 0 and falls into the nothing-left checks.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        Dim numberValue As Decimal

        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        numberValue = 0D
        Decimal.TryParse(value.ToString(), numberValue)
        Return numberValue
    End Function

    ''' <summary>
    ''' Checks run in a fixed order: ready-for-sale first, then roll, then cut. Text containing both
    ''' roll and cut markers displays as roll, and text matching none is returned trimmed.
    ''' </summary>
    Private Function GetProductionProcessDisplayText(processText As String) As String
        Dim productionProcess As String = processText.Trim()

        If IsReadySaleProductionProcess(productionProcess) Then
            Return "พร้อมขาย"
        ElseIf productionProcess.Contains("รีด") OrElse productionProcess.ToUpper().Contains("ROLL") Then
            Return "งานรีด"
        ElseIf productionProcess.Contains("ตัด") OrElse productionProcess.ToUpper().Contains("CUT") Then
            Return "งานตัด"
        End If

        Return productionProcess
    End Function

    ''' <summary>
    ''' Accepts Nothing. Matching is by substring, so any process text containing READY or SALE, in
    ''' any case, counts as ready for sale.
    ''' </summary>
    Private Function IsReadySaleProductionProcess(processText As String) As Boolean
        Dim productionProcess As String = If(processText, "").Trim()
        Dim processUpper As String = productionProcess.ToUpper()
        Return productionProcess.Contains("พร้อมขาย") OrElse productionProcess.Contains("ไม่ต้องผลิต") OrElse processUpper.Contains("READY") OrElse processUpper.Contains("SALE") OrElse processUpper.Contains("NO_PRODUCTION")
    End Function

    ''' <summary>
    ''' Exact comparison after trimming, so a status with extra words around it does not count as
    ''' completed.
    ''' </summary>
    Private Function IsCompletedOrderStatus(orderStatus As String) As Boolean
        Dim statusText As String = orderStatus.Trim()

        Return statusText = "ผลิตเสร็จ" OrElse
               statusText = "ผลิตสำเร็จ" OrElse
               statusText = "ผลิตเสร็จ"
    End Function

    ''' <summary>
    ''' Relies on the shared M_pipe_production_process.GetPipeSaleStatusCode mapping from item
    ''' status text to a sale code.
    ''' </summary>
    Private Function IsCompletedSaleOrderItemStatus(itemStatus As String) As Boolean
        Return M_pipe_production_process.GetPipeSaleStatusCode(itemStatus) = "COMPLETED"
    End Function

    ''' <summary>
    ''' Any of these three sale codes means the item has entered the sale flow.
    ''' </summary>
    Private Function IsSaleProcessOrderItemStatus(itemStatus As String) As Boolean
        Dim saleStatus As String = M_pipe_production_process.GetPipeSaleStatusCode(itemStatus)
        Return saleStatus = "OPEN" OrElse saleStatus = "PARTIAL" OrElse saleStatus = "COMPLETED"
    End Function

    ''' <summary>
    ''' Sets the selection colours as well, so a blocked row looks the same when highlighted.
    ''' </summary>
    Private Sub ApplyDisabledRowStyle(row As DataGridViewRow)
        Dim i As Integer

        If row Is Nothing Then Exit Sub

        For i = 0 To DataGridView1.Columns.Count - 1
            With row.Cells(i).Style
                .ForeColor = Color.Gray
                .BackColor = Color.Gainsboro
                .SelectionForeColor = Color.Gray
                .SelectionBackColor = Color.Gainsboro
            End With
        Next

    End Sub

    ''' <summary>
    ''' Statuses recognised by IsCompletedOrderStatus turn green, the next two listed status texts
    ''' red and grey, and anything else black.
    ''' </summary>
    Private Sub ApplyOrderStatusCellStyle(cell As DataGridViewCell, orderStatus As String)
        Dim statusText As String = orderStatus.Trim()

        If IsCompletedOrderStatus(statusText) Then
            cell.Style.ForeColor = Color.Green
        ElseIf statusText = "กำลังผลิต" OrElse statusText = "กำลังผลิต" Then
            cell.Style.ForeColor = Color.Red
        ElseIf statusText = "ยกเลิก" OrElse statusText = "ยกเลิก" Then
            cell.Style.ForeColor = Color.Gray
        Else
            cell.Style.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Uses the same ordered tests as GetProductionProcessDisplayText, so the colour matches the
    ''' label shown.
    ''' </summary>
    Private Sub ApplyProductionProcessCellStyle(cell As DataGridViewCell, processText As String)
        Dim productionProcess As String = processText.Trim()

        If IsReadySaleProductionProcess(productionProcess) Then
            cell.Style.BackColor = Color.Honeydew
            cell.Style.ForeColor = Color.DarkGreen
        ElseIf productionProcess.Contains("รีด") OrElse productionProcess.ToUpper().Contains("ROLL") Then
            cell.Style.BackColor = Color.LightPink
            cell.Style.ForeColor = Color.Black
        ElseIf productionProcess.Contains("ตัด") OrElse productionProcess.ToUpper().Contains("CUT") Then
            cell.Style.BackColor = Color.Yellow
            cell.Style.ForeColor = Color.Black
        Else
            ' Unmatched process text falls back to the grid's default background with grey text.
            cell.Style.BackColor = DataGridView1.DefaultCellStyle.BackColor
            cell.Style.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' A caller-supplied name wins. Otherwise ROLL maps to the roll label, and every other code,
    ''' including empty, maps to the cut label.
    ''' </summary>
    Private Function GetTargetProcessGroupDisplayName() As String
        If TargetProductionProcessGroupName.Trim() <> "" Then
            Return TargetProductionProcessGroupName.Trim()
        End If

        Select Case TargetProductionProcessGroupCode.Trim().ToUpper()
            Case "ROLL"
                Return "งานรีดลดขนาด (ROLL)"
            Case Else
                Return "งานตัด (RAW/CUT)"
        End Select
    End Function

    ''' <summary>
    ''' Returns a SQL fragment that matches production_process by substring; alias "ord" gives
    ''' ord.production_process, and an empty alias gives the bare column. ROLL matches the Thai roll
    ''' word or ROLL, and any other code matches the cut word or CUT, with the column upper-cased so
    ''' the Latin text matches in any case.
    ''' </summary>
    Private Function GetTargetCustomerOrderProcessCondition(tableAlias As String) As String
        Dim prefix As String = If(tableAlias.Trim() = "", "", tableAlias.Trim() & ".")

        Select Case TargetProductionProcessGroupCode.Trim().ToUpper()
            Case "ROLL"
                Return "(ISNULL(" & prefix & "production_process, N'') LIKE N'%รีด%' OR UPPER(ISNULL(" & prefix & "production_process, N'')) LIKE N'%ROLL%')"
            Case Else
                Return "(ISNULL(" & prefix & "production_process, N'') LIKE N'%ตัด%' OR UPPER(ISNULL(" & prefix & "production_process, N'')) LIKE N'%CUT%')"
        End Select
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks arrive with index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If e.ColumnIndex <> GridColumnIndex.SelectCheck Then Exit Sub

        SelectOrderItemRow(DataGridView1.Rows(e.RowIndex))
    End Sub

    ''' <summary>
    ''' A double-click on any other cell selects or toggles the row, as a click on the select
    ''' column does.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' The select column is left to CellClick, so it is skipped here and not handled twice.
        If e.ColumnIndex = GridColumnIndex.SelectCheck Then Exit Sub

        SelectOrderItemRow(DataGridView1.Rows(e.RowIndex))
    End Sub

    ''' <summary>
    ''' Blocked rows show their reason, or a generic message, and stop. Multi-select modes toggle
    ''' the checkbox. Single-pick mode marks the button, hands the order and item IDs to a roll
    ''' owner and closes, or just closes when the owner is not a roll form.
    ''' </summary>
    Private Sub SelectOrderItemRow(row As DataGridViewRow)
        Dim selectInfo As OrderItemSelectInfo

        If row Is Nothing OrElse row.Tag Is Nothing Then Exit Sub

        selectInfo = TryCast(row.Tag, OrderItemSelectInfo)
        If selectInfo Is Nothing Then Exit Sub

        If Not selectInfo.CanSelect Then
            M_cd.msg_confirm(If(selectInfo.BlockedReason.Trim() = "", "รายการนี้ยังไม่พร้อมสำหรับนำไปสร้างเอกสารผลิต", selectInfo.BlockedReason), "แจ้งเตือน")
            Exit Sub
        End If

        If IsSaleSelectionMode() OrElse IsQuotationSelectionMode() OrElse IsCutSelectionMode() Then
            ToggleCutSelection(row)
            Exit Sub
        End If

        ' Shown while LoadCustomerOrderItem runs, because the button cell displays its own value.
        row.Cells(GridColumnIndex.SelectCheck).Value = "กำลังเลือก..."

        Dim rollForm As frmPipeRoll = TryCast(Me.Owner, frmPipeRoll)
        If rollForm IsNot Nothing Then
            rollForm.LoadCustomerOrderItem(selectInfo.CustomerOrderID, selectInfo.CustomerOrderItemID)
            Me.Close()
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Null, DBNull or unparsable values count as unchecked, so the first click sets True. All
    ''' three checkbox modes use this toggle.
    ''' </summary>
    Private Sub ToggleCutSelection(row As DataGridViewRow)
        Dim isChecked As Boolean = False

        If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(GridColumnIndex.SelectCheck).Value) Then
            Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString(), isChecked)
        End If

        row.Cells(GridColumnIndex.SelectCheck).Value = Not isChecked
    End Sub

    ''' <summary>
    ''' Checkbox columns get Boolean False; button cells get text that differs for blocked rows.
    ''' </summary>
    Private Function GetSelectCellDefaultValue(canSelect As Boolean) As Object
        If IsSaleSelectionMode() OrElse IsQuotationSelectionMode() OrElse IsCutSelectionMode() Then
            Return False
        End If

        Return If(canSelect, "เลือก", "ปิด")
    End Function

    Private Function IsSaleSelectionMode() As Boolean
        Return TypeOf Me.Owner Is frmPipeSale
    End Function

    Private Function IsQuotationSelectionMode() As Boolean
        Return TypeOf Me.Owner Is frmPipeQuotation
    End Function

    ''' <summary>
    ''' The owner's type takes precedence: a cut owner forces cut mode and a roll owner rules it
    ''' out. With any other owner, or none, the group code decides, and because Load defaults an
    ''' empty code to CUT, a form with no owner lands in cut mode.
    ''' </summary>
    Private Function IsCutSelectionMode() As Boolean
        If TypeOf Me.Owner Is frmPipeCut Then Return True
        If TypeOf Me.Owner Is frmPipeRoll Then Return False

        Return TargetProductionProcessGroupCode.Trim().ToUpper() = "CUT"
    End Function

    ''' <summary>
    ''' Sale and quotation owners have their own confirm routines, and the cut path is handled
    ''' inline below. With any other owner the button does nothing.
    ''' </summary>
    Private Sub Btn_confirm_select_Click(sender As Object, e As EventArgs) Handles Btn_confirm_select.Click
        Dim saleForm As frmPipeSale = TryCast(Me.Owner, frmPipeSale)
        Dim quotationForm As frmPipeQuotation = TryCast(Me.Owner, frmPipeQuotation)
        Dim cutForm As frmPipeCut

        If saleForm IsNot Nothing Then
            ConfirmSaleSelection(saleForm)
            Exit Sub
        End If

        If quotationForm IsNot Nothing Then
            ConfirmQuotationSelection(quotationForm)
            Exit Sub
        End If

        cutForm = TryCast(Me.Owner, frmPipeCut)
        If cutForm Is Nothing Then Exit Sub

        Dim selectedItems As New List(Of OrderItemSelectInfo)()

        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim selectInfo As OrderItemSelectInfo = TryCast(row.Tag, OrderItemSelectInfo)
            Dim isChecked As Boolean = False

            ' Blocked rows are skipped even if their cell holds True.
            If selectInfo Is Nothing OrElse Not selectInfo.CanSelect Then Continue For

            If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(GridColumnIndex.SelectCheck).Value) Then
                Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString(), isChecked)
            End If

            If isChecked Then
                selectedItems.Add(selectInfo)
            End If
        Next

        If selectedItems.Count = 0 Then
            M_cd.msg_confirm("กรุณาติ๊กเลือกรายการสินค้าอย่างน้อย 1 รายการ", "แจ้งเตือน")
            Exit Sub
        End If

        ' Every pick must share the first pick's customer: customers 7, 7 and 9 are rejected,
        ' while 7, 7 and 7 pass.
        Dim targetCustomerID As Integer = selectedItems(0).CustomerID
        If selectedItems.Any(Function(item) item.CustomerID <> targetCustomerID) Then
            M_cd.msg_confirm("ใบตัด 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            Exit Sub
        End If

        ' Item IDs are passed in grid order, and this form closes without checking any result from
        ' the cut form.
        cutForm.LoadCustomerOrderItems(selectedItems.Select(Function(item) item.CustomerOrderItemID).ToList())
        Me.Close()

    End Sub

    ''' <summary>
    ''' Same gathering and single-customer rule as the cut path, but the form closes only when the
    ''' sale form's LoadCustomerOrderItems returns True, so a refused load leaves the picks in place
    ''' to try again.
    ''' </summary>
    Private Sub ConfirmSaleSelection(saleForm As frmPipeSale)
        Dim selectedItems As New List(Of OrderItemSelectInfo)()

        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim selectInfo As OrderItemSelectInfo = TryCast(row.Tag, OrderItemSelectInfo)
            Dim isChecked As Boolean = False

            If selectInfo Is Nothing OrElse Not selectInfo.CanSelect Then Continue For

            If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(GridColumnIndex.SelectCheck).Value) Then
                Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString(), isChecked)
            End If

            If isChecked Then
                selectedItems.Add(selectInfo)
            End If
        Next

        If selectedItems.Count = 0 Then
            M_cd.msg_confirm("กรุณาติ๊กเลือกรายการสินค้าอย่างน้อย 1 รายการ", "แจ้งเตือน")
            Exit Sub
        End If

        Dim targetCustomerID As Integer = selectedItems(0).CustomerID
        If selectedItems.Any(Function(item) item.CustomerID <> targetCustomerID) Then
            M_cd.msg_confirm("ใบขาย/เบิก 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            Exit Sub
        End If

        If saleForm.LoadCustomerOrderItems(selectedItems.Select(Function(item) item.CustomerOrderItemID).ToList()) Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Mirrors ConfirmSaleSelection for a quotation owner, closing only when its
    ''' LoadCustomerOrderItems returns True.
    ''' </summary>
    Private Sub ConfirmQuotationSelection(quotationForm As frmPipeQuotation)
        Dim selectedItems As New List(Of OrderItemSelectInfo)()

        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim selectInfo As OrderItemSelectInfo = TryCast(row.Tag, OrderItemSelectInfo)
            Dim isChecked As Boolean = False

            If selectInfo Is Nothing OrElse Not selectInfo.CanSelect Then Continue For

            If row.Cells(GridColumnIndex.SelectCheck).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(GridColumnIndex.SelectCheck).Value) Then
                Boolean.TryParse(row.Cells(GridColumnIndex.SelectCheck).Value.ToString(), isChecked)
            End If

            If isChecked Then
                selectedItems.Add(selectInfo)
            End If
        Next

        If selectedItems.Count = 0 Then
            M_cd.msg_confirm("กรุณาติ๊กเลือกรายการสินค้าอย่างน้อย 1 รายการ", "แจ้งเตือน")
            Exit Sub
        End If

        Dim targetCustomerID As Integer = selectedItems(0).CustomerID
        If selectedItems.Any(Function(item) item.CustomerID <> targetCustomerID) Then
            M_cd.msg_confirm("ใบเสนอราคา 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            Exit Sub
        End If

        If quotationForm.LoadCustomerOrderItems(selectedItems.Select(Function(item) item.CustomerOrderItemID).ToList()) Then
            Me.Close()
        End If

    End Sub

End Class
