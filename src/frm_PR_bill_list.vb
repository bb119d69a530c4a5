' Shows purchase-request headers in a grid for a date range, with optional text, supplier, status
' and division filters. Search_Data_To_DataGridView1 is the hub: load, activation, filter changes,
' the search box, reset and delete all end up calling it. It rebuilds the grid from one query that
' mixes detail rows with monthly subtotal rows and one grand-total row. A click on a detail row
' stores that row's pr_id, po_number and status in the form fields. The context menu, print, edit
' and delete handlers then act on those stored values, so a row must be clicked before any of them
' is used.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Public Class frm_PR_bill_list
    ''' <summary>
    ''' Filled only by DataGridView1_CellClick from the clicked row's Tag, and reset to Nothing when
    ''' a row without a Tag (a subtotal or total row) is clicked. The menu actions read them later.
    ''' </summary>
    Private pr_id, po_number, status As String
    ''' <summary>
    ''' Controls whether Activated reloads the grid. It is set True before a load and reset to False
    ''' only when the load succeeds. After a failed load, later activations do not reload, so the
    ''' error dialog returning focus to the form does not start another failing load.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Bil_Request_Dealer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' The ทั้งหมด entry is the no-filter value: Search_Data_To_DataGridView1 adds no status
        ' condition when it is selected.
        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        combo_Status.Text = "ทั้งหมด"

        Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        ' The division list comes from the database. The no-filter entry is appended after the
        ' query results, so it appears last and is the default.
        cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"

        ' The default range covers the whole current month, from its first day to its last.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' The first two columns stay visible while scrolling horizontally.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
            ' Sorting is disabled because row order comes from the query: subtotal and total rows
            ' sit after the rows they sum. A column sort would break that grouping.
            For Each clm As DataGridViewColumn In DataGridView1.Columns
                clm.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With

        SetSearchPlaceholder(txt_search, "ค้นหา")
        txt_suppiler_Name.ReadOnly = True
    End Sub

    Private Sub frm_PR_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The grid is loaded here rather than in Load. See LoadErrorShown for why a failed load is
        ' not repeated.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        ' The Focused check limits reloads to user changes. Setting Text from code in Load, while
        ' the combo is not focused, does not trigger an extra search.
        If (combo_Status.Focused = True) Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_division_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        If (combo_division_name.Focused = True) Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' Opens the supplier picker as a modal dialog. This handler does not set
        ' txt_suppiler_Name.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการใบขอซื้อ"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Only the supplier filter is reset. Status, division, dates and search text keep their
        ' current values.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub
#Region "Search box"
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter starts a search. Setting Handled stops the key from reaching the text box as
        ' input.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' Clears the placeholder text on entry so the user types into an empty box. Text that
        ' differs from the placeholder is kept.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' Restores the placeholder only when the box is left blank or whitespace-only.
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub
#End Region

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

#Region "Button"

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_OR.Click
        ' Prepares the create form for a new request: the form is cleared and the bill number
        ' becomes editable before the dialog opens.
        With frm_PR_Create_bill
            .Clear_TextBox()
            .Txt_bill_Number.Enabled = True

            .combo_Status.Items.Clear()
            .combo_Status.Items.Add("รออนุมัติ")
            .combo_Status.Items.Add("อนุมัติ")
            .combo_Status.Text = "รออนุมัติ"

            Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tbl_account ORDER BY FullName"
            cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
            ' The requester defaults to the logged-in user and is locked. Users with permission
            ' Chk_23 can change the requester and status, and the status then defaults to the
            ' approved value.
            .Combo_EM_Name.Text = Login_Fullname
            .Combo_EM_Name.Enabled = False
            .combo_Status.Enabled = False
            If HasPermission("Chk_23") = True Then
                .Combo_EM_Name.Enabled = True
                .combo_Status.Enabled = True
                .combo_Status.Text = "อนุมัติ"
            End If

            ' The approver list holds only accounts that have permission code 22.
            Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName 
            FROM tbl_account us INNER JOIN tbl_account_permiss_access ac ON us.user_id=ac.user_id 
            WHERE permiss_code='22'
            ORDER BY FullName"
            cmd_excuteComboBoxAndListBox(.combo_approved_by)

            .ShowDialog()
        End With
    End Sub

#End Region
#Region "Search Data To DataGridView1"
    ''' <summary>
    ''' Rebuilds DataGridView1 from the current filters. Errors are caught and shown as a message,
    ''' and the wait cursor is always reset afterwards. On success it sets LoadErrorShown to False
    ''' so the next activation reloads again.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' The placeholder is passed in so placeholder text can be told apart from a real
                ' query.
                Dim searchText As String = GetSearchText(txt_search, "ค้นหา")
                ' Both ends of the pr_date range go through GetdateStart before being quoted into
                ' the SQL.
                Dim Where_Sql As String = "pr_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

                If Not String.IsNullOrEmpty(searchText) Then
                    ' Doubling single quotes keeps user text inside the SQL string literal. For
                    ' example, O'Neil becomes O''Neil, which SQL reads back as O'Neil.
                    searchText = searchText.Replace("'", "''")
                    ' The text is matched as a substring against five columns, OR-ed together and
                    ' grouped in parentheses so it combines with the date range by AND.
                    Where_Sql &= " AND (pr_number Like '%" & searchText & "%' 
                    OR po_number Like '%" & searchText & "%'
                    OR supplier_name Like '%" & searchText & "%'
                    OR supplier_phone Like '%" & searchText & "%'
                    OR pr_remark Like '%" & searchText & "%')"
                End If

                ' Each filter whose value is not the no-filter entry adds one AND condition, with
                ' its quotes doubled like the search text.
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    Where_Sql &= " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
                End If

                If combo_Status.Text <> "ทั้งหมด" Then
                    Where_Sql &= " AND pr_status = '" & combo_Status.Text.Replace("'", "''") & "'"
                End If

                If combo_division_name.Text <> "ทั้งหมด" Then
                    Where_Sql &= " AND division_name = '" & combo_division_name.Text.Replace("'", "''") & "'"
                End If

                ' Where_Sql is inserted only into BillMain. MonthlySummary and TotalSummary
                ' aggregate BillMain, so subtotals and totals follow the same filters. Rows_order
                ' marks the row kind: 1 detail, 2 monthly subtotal, 3 grand total. The ORDER BY
                ' puts the total last, months newest first, and within a month the details before
                ' their subtotal. For example, with data in Feb and Jan the order is Feb details,
                ' Feb subtotal, Jan details, Jan subtotal, grand total. TotalSummary has no GROUP
                ' BY, so it returns one zero-filled row even when nothing matches.
                Sql = String.Format("
                       WITH 
                       PRid_fromPO AS (
                           SELECT 
                               ref_pr_id,
                               MIN(po_number) AS po_number 
                           FROM tbl_PO_Header
                           GROUP BY ref_pr_id
                       ),
                       BillItemTotal AS ( 
            SELECT 
            	pr_id,
            	SUM(quantity) AS total_Qty,
            	CAST(SUM(quantity * unit_price) AS DECIMAL(18,2)) AS total_price,
            	CAST(SUM(quantity * unit_service_cost) AS DECIMAL(18,2)) AS total_priceS
            FROM tbl_PR_item
            GROUP BY pr_id
                       ),
                       BillMain AS (
                           SELECT 
                               pr.pr_id,
                               pr_number,
							   CAST(FORMAT(pr_date, 'yyyy-MM-01') AS DATE) AS group_month,
                               FORMAT(pr_date, 'dd MMM yy', 'TH') AS pr_dateTH,
                               FORMAT(required_date, 'dd MMM yy', 'TH') AS required_dateTH,
                               pr_date,
                               pr_emName,
                               pr_supplier_id,
                               pr_remark,
                               pr_status,
                               pr_created_at,
							   di.division_name,
                               sp.supplier_name,
                               ISNULL(cal.total_Qty, 0) AS total_Qty,
                               ISNULL(cal.total_price, 0) AS total_price,
            	ISNULL(cal.total_priceS, 0) AS total_priceS,
            	(ISNULL(cal.total_price, 0) + ISNULL(cal.total_priceS, 0)) AS total_priceNext,
                               po.po_number,
                               1 AS Rows_order
                           FROM tbl_PR_Header pr
                           LEFT JOIN tbl_supplier sp ON pr.pr_supplier_id = sp.supplier_id
                           LEFT JOIN BillItemTotal cal ON pr.pr_id = cal.pr_id
                           LEFT JOIN PRid_fromPO po ON pr.pr_id = po.ref_pr_id
						   LEFT JOIN tbl_division di ON pr.pr_division_id = di.division_id
                        WHERE {0}
                       ),
                       MonthlySummary AS (
                           SELECT 
                               NULL AS pr_id,
                               NULL AS pr_number,
							   CAST(FORMAT(MIN(pr_date), 'yyyy-MM-01') AS DATE) AS group_month,
                               FORMAT(MIN(pr_date), 'MMM yy', 'TH') AS pr_dateTH,
                               NULL AS required_dateTH,
                               NULL AS pr_date,
                               NULL AS pr_emName,
                               NULL AS pr_supplier_id,
                               NULL AS pr_remark,
                               NULL AS pr_status,
                               NULL AS pr_created_at,
							   NULL AS division_name,
                               'รวม' AS supplier_name,
                               SUM(total_Qty) AS total_Qty,
                               SUM(total_price) AS total_price,
            	SUM(total_priceS) AS total_priceS,
            	SUM(total_priceNext) AS total_priceNext,
                               NULL AS po_number,
                               2 AS Rows_order
                           FROM BillMain
                          GROUP BY YEAR(pr_date), MONTH(pr_date)
                       ),
                       TotalSummary AS (
                           SELECT 
                               NULL AS pr_id,
                               NULL AS pr_number,
							   NULL AS group_month,
                               NULL AS pr_dateTH,
                               NULL AS required_dateTH,
                               NULL AS pr_date,
                               NULL AS pr_emName,
                               NULL AS pr_supplier_id,
                               NULL AS pr_remark,
                               NULL AS pr_status,
                               NULL AS pr_created_at,
							   NULL AS division_name,
                               'รวมทั้งหมด' AS supplier_name,
                               ISNULL(SUM(total_Qty),0) AS total_Qty,
                               ISNULL(SUM(total_price),0) AS total_price,
            	ISNULL(SUM(total_priceS),0) AS total_priceS,
            	ISNULL(SUM(total_priceNext),0) AS total_priceNext,
                               NULL AS po_number,
                               3 AS Rows_order
                           FROM BillMain
                       )

                       -- รวมทั้งหมด
                       SELECT * FROM (
                           SELECT * FROM BillMain
                           UNION ALL
                           SELECT * FROM MonthlySummary
                           UNION ALL
                           SELECT * FROM TotalSummary
                       ) AS AllRows
                       ORDER BY CASE WHEN Rows_order = 3 THEN 1 ELSE 0 END, group_month DESC, Rows_order, pr_number DESC, pr_id DESC
                    ", Where_Sql)

                ' The query reads its text from the shared Sql variable, so Sql must be set
                ' immediately before this call.
                Dim dt_pm As DataTable = cmd_excuteTeDataTable()

                ' Grid row i matches query row i one to one, so every .Rows(i) below refers to the
                ' row added in the same pass.
                .Rows.Clear()
                If dt_pm.Rows.Count > 0 Then
                    Dim num As Integer = 0
                    ' Column 8 holds the PO number on detail rows. On subtotal and total rows it
                    ' holds the right-aligned label beside the total cells 9 to 11.
                    Dim column_count_All As Integer = 8

                    For i As Integer = 0 To dt_pm.Rows.Count - 1
                        Dim EmptyCell As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(i).Height = 28
                        If dt_pm.Rows(i)("Rows_order") = 1 Then '***** รายละเอียด data
                            ' Only detail rows get a Tag, carrying pr_id, po_number and pr_status.
                            ' CellClick relies on a missing Tag to recognise summary rows.
                            .Rows(i).Tag = Tuple.Create(dt_pm.Rows(i)("pr_id").ToString(), dt_pm.Rows(i)("po_number").ToString(), dt_pm.Rows(i)("pr_status").ToString())

                            ' num counts detail rows only, so the row number skips subtotal rows
                            ' and restarts nowhere.
                            num += 1
                            .Rows(i).Cells(1).Value = num
                            .Rows(i).Cells(2).Value = dt_pm.Rows(i)("supplier_name").ToString
                            .Rows(i).Cells(3).Value = dt_pm.Rows(i)("division_name").ToString
                            .Rows(i).Cells(4).Value = dt_pm.Rows(i)("pr_dateTH").ToString
                            .Rows(i).Cells(5).Value = dt_pm.Rows(i)("pr_number").ToString

                            Dim pr_status As String = dt_pm.Rows(i)("pr_status").ToString
                            .Rows(i).Cells(6).Value = pr_status
                            ' The status is blue by default and red when pending approval. The
                            ' grey loop below can override either colour.
                            .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                            If pr_status = "รออนุมัติ" Then
                                .Rows(i).Cells(6).Style.ForeColor = Color.Red
                            End If

                            .Rows(i).Cells(7).Value = dt_pm.Rows(i)("required_dateTH").ToString
                            Dim po_number As String = dt_pm.Rows(i)("po_number").ToString
                            .Rows(i).Cells(8).Value = po_number

                            ' When the request already has a PO and the user holds chk_34, the
                            ' whole row is greyed. That loop runs after the status colour is set,
                            ' so status turns grey as well.
                            If Not String.IsNullOrEmpty(po_number) Then
                                If HasPermission("chk_34") = True Then
                                    For j = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                                    Next
                                End If
                            End If

                            ' This is set after the grey loop, so the PR number stays blue even on
                            ' greyed rows.
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue

                            .Rows(i).Cells(12).Value = dt_pm.Rows(i)("pr_remark").ToString

                        ElseIf dt_pm.Rows(i)("Rows_order") = 2 Then '***** SubTotal
                            .Rows(i).Height = 24
                            EmptyCell.Value = ""
                            ' Cell 0 is replaced with an empty text cell so summary rows show
                            ' nothing in that column.
                            .Rows(i).Cells(0) = EmptyCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)

                            ' The subtotal label includes the month text that MonthlySummary
                            ' formats from its earliest pr_date.
                            .Rows(i).Cells(column_count_All).Value = "รวม (" & dt_pm.Rows(i)("pr_dateTH").ToString & ")"
                            .Rows(i).Cells(column_count_All).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            Next
                        ElseIf dt_pm.Rows(i)("Rows_order") = 3 Then '***** Total
                            .Rows(i).Height = 24
                            EmptyCell.Value = ""
                            .Rows(i).Cells(0) = EmptyCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)

                            .Rows(i).Cells(column_count_All).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(column_count_All).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                                ' The grand-total row is the only row drawn in bold.
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' These three cells are filled for every row kind. Quantity is shown with
                        ' three decimals and money with two. total_priceNext is the price total
                        ' plus the service total.
                        .Rows(i).Cells(9).Value = CDbl(dt_pm.Rows(i)("total_Qty")).ToString("#,##0.000")
                        .Rows(i).Cells(10).Value = SafeToDoubleString(dt_pm.Rows(i)("total_price"), "#,##0.00")
                        .Rows(i).Cells(11).Value = SafeToDoubleString(dt_pm.Rows(i)("total_priceNext"), "#,##0.00")
                    Next
                Else
                    ' When the query returns nothing, one blank row is added so the grid is not
                    ' left empty.
                    .Rows.Add()
                    .Rows(0).Height = 28
                End If

                If .Rows.Count > 0 Then
                    ' Scrolls to and selects the last row, which is the grand total whenever the
                    ' query returned rows.
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If

            End With
            LoadErrorShown = False
        Catch ex As Exception
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "DataGirdView Event"
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks (index -1) are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim SelectedRow = .Rows(e.RowIndex)
                If SelectedRow.Tag IsNot Nothing Then
                    Dim rowData = DirectCast(SelectedRow.Tag, Tuple(Of String, String, String))
                    pr_id = rowData.Item1
                    po_number = rowData.Item2
                    status = rowData.Item3

                    ' The context menu opens only when the clicked column's header text is "...",
                    ' and it appears at the mouse position.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim pt = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(pt)
                    End If
                Else
                    pr_id = Nothing
                    po_number = Nothing
                    status = Nothing
                End If
            End If
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Edit and delete start disabled with a restricted-access label. Permission chk_23 enables
        ' both.
        Btn_Open_Edit.Enabled = False
        Btn_Open_Edit.Text = "2. แก้ไขใบขอซื้อ(จำกัดสิทธิ์)"
        btn_delete.Enabled = False
        btn_delete.Text = "3. ลบใบขอซื้อ(จำกัดสิทธิ์)"
        If HasPermission("chk_23") = True Then
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "2. แก้ไขใบขอซื้อ"
            btn_delete.Enabled = True
            btn_delete.Text = "3. ลบใบขอซื้อ"
        End If
        ' A request that already has a PO cannot be edited or deleted, even with permission. These
        ' checks run after the permission check so they override it.
        If Not String.IsNullOrEmpty(po_number) Then
            Btn_Open_Edit.Enabled = False
            Btn_Open_Edit.Text = "2. แก้ไขใบขอซื้อ(นำไปออกใบสั่งซื้อแล้ว)"
        End If
        If Not String.IsNullOrEmpty(po_number) Then
            btn_delete.Enabled = False
            btn_delete.Text = "3. ลบใบขอซื้อ(นำไปออกใบสั่งซื้อแล้ว)"
        End If

    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Prints the request last stored by CellClick. pr_id is Nothing after a summary row is
        ' clicked.
        Fuc_Print_Preview_bill_PR(pr_id)
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = Cursors.WaitCursor

        With frm_PR_Create_bill
            '**** load data header
            Sql = $"
             SELECT  
                 pr.pr_id,
                 pr.pr_number,
                 pr.pr_date,
                 pr.pr_emName,
                 approved_by,
                 required_date,
                 approved_date,
                 pr.pr_supplier_id,
                 pr.pr_remark,
                 pr.pr_status,
                 pr.pr_created_at,
                 sp.supplier_code,
                 sp.supplier_name,
                 sp.supplier_phone,
				 di.division_id,
				 di.division_name
             FROM tbl_PR_Header pr
             LEFT JOIN tbl_supplier sp ON pr.pr_supplier_id = sp.supplier_id
			 LEFT JOIN tbl_division di ON pr.pr_division_id = di.division_id
             Where pr.pr_id='{pr_id}'"

            Dim dt_data As DataTable = cmd_excuteTeDataTable()
            If dt_data.Rows.Count > 0 Then
                ' header_id, supplier_id and division_id are set from the loaded row before the
                ' dialog opens, along with the visible fields.
                .header_id = Convert.ToInt32(dt_data.Rows(0).Item("pr_id"))
                .Txt_bill_Number.Text = dt_data.Rows(0).Item("pr_number").ToString
                ' The dates go through ToString and then CDate, so a NULL in required_date or
                ' approved_date reaches CDate as an empty string.
                .DateTimePicker1.Value = CDate(dt_data.Rows(0).Item("pr_date").ToString)
                .DateTimePicker2_Required.Value = CDate(dt_data.Rows(0).Item("required_date").ToString)
                .DateTimePicker3_approved_date.Value = CDate(dt_data.Rows(0).Item("approved_date").ToString)

                .supplier_id = CInt(dt_data.Rows(0).Item("pr_supplier_id").ToString)
                .division_id = CInt(dt_data.Rows(0).Item("division_id").ToString)
                .txt_division_name.Text = dt_data.Rows(0).Item("division_name").ToString
                .txt_suppiler_code.Text = dt_data.Rows(0).Item("supplier_code").ToString
                .txt_suppiler_name.Text = dt_data.Rows(0).Item("supplier_name").ToString
                .Txt_Remark.Text = dt_data.Rows(0).Item("pr_remark").ToString

                ' The employee list is rebuilt before the stored requester name is set, so that
                ' name can match an entry.
                Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tbl_account ORDER BY FullName"
                cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
                .Combo_EM_Name.Text = dt_data.Rows(0).Item("pr_emName").ToString

                .combo_Status.Items.Clear()
                .combo_Status.Items.Add("รออนุมัติ")
                .combo_Status.Items.Add("อนุมัติ")

                ' In edit mode the approver list holds accounts with permission code 23, unlike
                ' the code 22 list used for new requests.
                Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName 
                    FROM tbl_account us INNER JOIN tbl_account_permiss_access ac ON us.user_id=ac.user_id 
                    WHERE permiss_code='23'
                    ORDER BY FullName"
                cmd_excuteComboBoxAndListBox(.combo_approved_by)
                .combo_approved_by.Text = dt_data.Rows(0).Item("approved_by").ToString

                ' Status, requester, approver and approval date are locked unless the user holds
                ' chk_23. The stored status is shown in the combo only in the permitted case.
                .combo_Status.Enabled = False
                .Combo_EM_Name.Enabled = False
                .combo_approved_by.Enabled = False
                .DateTimePicker3_approved_date.Enabled = False
                If HasPermission("chk_23") = True Then
                    .combo_Status.Text = dt_data.Rows(0).Item("pr_status").ToString

                    .combo_Status.Enabled = True
                    .Combo_EM_Name.Enabled = True
                    .combo_approved_by.Enabled = True
                    .DateTimePicker3_approved_date.Enabled = True
                End If

                '**** load data Item
                Sql = $"
			         SELECT 
                          pr.pr_number,
                          pr.pr_id,  
						  pri.item_id,
                          item_code,
                          pri.quantity, 
                          pri.unit_price,
                          pri.unit_service_cost,
                          pri.remark,
						  ci.category_id,
						  ci.item_name,
                          ci.item_unit
                    FROM tbl_PR_Header pr
                    INNER JOIN tbl_PR_item pri ON pr.pr_id=pri.pr_id
					LEFT JOIN tbl_expense_category_item ci ON pri.item_id=ci.item_id
                    Where pr.pr_id='{pr_id}'"

                Dim dt_data_item As DataTable = cmd_excuteTeDataTable()
                ' Item rows fill the create form's grid. Cell 3 is the line number, starting at 1,
                ' and cell 2 is left unset.
                With .DataGridView1_insertPR
                    .Rows.Clear()
                    If dt_data_item.Rows.Count > 0 Then
                        For i As Integer = 0 To dt_data_item.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 28
                            .Rows(i).Cells(0).Value = dt_data_item.Rows(i)("category_id").ToString
                            .Rows(i).Cells(1).Value = dt_data_item.Rows(i)("item_id").ToString
                            .Rows(i).Cells(3).Value = i + 1
                            .Rows(i).Cells(4).Value = dt_data_item.Rows(i)("item_code").ToString
                            .Rows(i).Cells(5).Value = dt_data_item.Rows(i)("item_name").ToString
                            .Rows(i).Cells(6).Value = dt_data_item.Rows(i)("item_unit").ToString
                            .Rows(i).Cells(7).Value = dt_data_item.Rows(i)("remark").ToString

                            .Rows(i).Cells(8).Value = CDbl(dt_data_item.Rows(i).Item("quantity")).ToString("#,##0.000")
                            .Rows(i).Cells(9).Value = SafeToDoubleString(dt_data_item.Rows(i).Item("unit_price"), "#,##0.00")
                            .Rows(i).Cells(10).Value = SafeToDoubleString(dt_data_item.Rows(i).Item("unit_service_cost"), "#,##0.00")

                            ' Line total = quantity × (unit price + unit service cost). For
                            ' example, 2 × (100 + 10) = 220, which matches how total_priceNext is
                            ' built in the list query.
                            Dim quantity As Double = dt_data_item.Rows(i).Item("quantity")
                            Dim unit_price As Double = dt_data_item.Rows(i).Item("unit_price")
                            Dim unit_service As Double = dt_data_item.Rows(i).Item("unit_service_cost")
                            Dim total_price_item As Double = ((quantity * unit_price) + (quantity * unit_service))
                            .Rows(i).Cells(11).Value = SafeToDoubleString(total_price_item, "#,##0.00")
                        Next
                    End If
                End With
                ' The bill number is locked when editing an existing request.
                .Txt_bill_Number.Enabled = False

                ' The form's totals are recalculated after its item grid is filled, so they
                ' reflect the loaded lines.
                .Calcultor_Total()
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .ShowDialog()
            Else
                msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' Checks that the stored request still exists before asking for confirmation.
        Sql = "select count (*) from tbl_PR_Header Where pr_id='" & pr_id & "'"
        If cmd_excuteScalar() > 0 Then
            If confirm("การลบข้อมูลเป็นผลทำให้เลขที่เอกสารไม่เรียงลำดับในเดือนที่ลบ คุณต้องการลบข้อมูลนี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Items are deleted before the header so no item rows are left pointing at a removed
            ' header. Only the header delete's result decides the success message.
            Sql = "delete from tbl_PR_item Where pr_id='" & pr_id & "'"
            cmd_excuteNonquery()

            Sql = "delete from tbl_PR_Header Where pr_id='" & pr_id & "'"
            If cmd_excuteNonquery() Then
                msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
                ' The list is reloaded after a successful delete so the removed row and its share
                ' of the totals disappear.
                Search_Data_To_DataGridView1()
            Else
                msg_confirm("ลบข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
            End If
        Else
            msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
        End If
    End Sub

#End Region
End Class
