' Lists supplier invoice item lines for a date range in a grid, with a subtotal row for each
' division and one grand-total row at the end. The search box, supplier, division, category and
' date controls all lead to Search_Data_To_DataGridView1. That method builds a WHERE clause, runs
' a single SQL statement through the shared Sql variable and cmd_excuteTeDataTable, then paints
' each grid row according to its Rows_order kind. The form's Activated event runs that search,
' which makes it the source of the first data load after Load. Load must fill the combos and set
' up the grid before that first search, because the search reads the combo text and fixed column
' indexes.
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors.Controls

Public Class frm_invoice_AP_detail

    ''' <summary>
    ''' Set just before an Activated-triggered search and cleared only when a search completes
    ''' without an exception, so the error box from a failed search cannot start another search when
    ''' the form is activated again.
    ''' </summary>
    Private skipNextActivatedSearch As Boolean = False
    ''' <summary>
    ''' Created once from the grid's default cell font on first use, then shared by every
    ''' invoice-number cell rather than creating a new italic Font for each row.
    ''' </summary>
    Private italicCellFont As Font

    Private Sub frm_invoice_AP_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor
        SetSearchPlaceholder(txt_search, "ค้นหา")
        '===========================================================================================================
        Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        ' The sentinel entry is added after the query fills the list, so it appears last; any
        ' combo or supplier text equal to it makes the search skip that filter.
        cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"
        '===========================================================================================================
        Sql = "select TOP(100) category_name from tbl_expense_category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(combo_category)
        combo_category.Items.Add("ทั้งหมด")
        combo_category.Text = "ทั้งหมด"
        '===========================================================================================================
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        '===========================================================================================================
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' The cell count check in the summary-row code compares against ColumnCount, so it
            ' depends on the grid already having its designer columns at this point.
            .Columns(0).Visible = False
            .Columns(1).Frozen = True
            For Each columns As DataGridViewColumn In .Columns
                ' Sorting is disabled because the subtotal and total rows only make sense in the
                ' order the SQL returns, and a column sort would scatter them among the item rows.
                columns.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With
        '===========================================================================================================
        txt_suppiler_Name.ReadOnly = True
        '===========================================================================================================
    End Sub
    ''' <summary>
    ''' Activated fires whenever the form regains focus, including after the supplier dialog closes.
    ''' Each return reruns the full query with the current filters, except after a query that failed
    ''' (its message box also activates the form), until a search succeeds.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If skipNextActivatedSearch Then Exit Sub
        ' The flag is set before the search runs, so an activation that happens before the search
        ' finishes returns at the check above.
        skipNextActivatedSearch = True
        Search_Data_To_DataGridView1()
    End Sub
    '===========================================================================================================
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' This uses the form's default instance, so it is the same dialog object on every click;
        ' txt_suppiler_Name is read-only, so only this dialog or the reset button change it.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอียดแจ้งหนี้"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Only the supplier filter is reset; the division, category, dates and search text keep
        ' their current values for the new query.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' The Focused check means only a user's choice triggers a query; setting Text in Load also
        ' raises this event, but the combo has no focus then.
        If combo_division_name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If combo_category.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter; marking the key handled stops the TextBox from processing it any
        ' further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' Clears the placeholder only when the box still holds it, so real typed text survives
        ' when focus comes back.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' Whitespace-only input is treated as empty and replaced with the placeholder again.
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' GetSearchText receives the placeholder text; the result has its single quotes
            ' doubled because it is placed directly inside SQL string literals.
            Dim search As String = GetSearchText(txt_search, "ค้นหา")
            search = Replace(search, "'", "''")

            With DataGridView1
                ' The free-text term is matched with LIKE '%term%' against seven columns joined by
                ' OR, and each later filter adds another AND. An empty term becomes '%%', which
                ' limits the rows only by date and the other filters.
                Dim whereText = "invoice_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) &
                   "' AND '" & GetdateStart(DateTimePicker2.Value) &
                   "' AND (i.remark Like '%" & search & "%' 
                    OR invoice_no Like '%" & search & "%'
                    OR supplier_name Like '%" & search & "%'
                    OR supplier_phone Like '%" & search & "%'
                    OR ci.item_code Like '%" & search & "%'
                    OR ci.item_name Like '%" & search & "%'
                    OR division_name Like '%" & search & "%')"

                ' Each filter's text also has its quotes doubled. A value equal to the sentinel
                ' adds nothing to the clause.
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    whereText &= " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
                End If
                If combo_division_name.Text <> "ทั้งหมด" Then
                    whereText &= " AND division_name = '" & combo_division_name.Text.Replace("'", "''") & "'"
                End If
                If combo_category.Text <> "ทั้งหมด" Then
                    whereText &= " AND category_name = '" & combo_category.Text.Replace("'", "''") & "'"
                End If

                ' BillMain returns one row per invoice item (Rows_order 1). The OUTER APPLY picks
                ' one payment per invoice, preferring the paid status and then the highest
                ' payment_id. DivisionSummary sums BillMain per division_id (Rows_order 2).
                ' TotalSummary uses no GROUP BY, so it always returns exactly one row (Rows_order
                ' 3), with ISNULL giving zeros when nothing matched. Sorting by division_id and
                ' then Rows_order puts each division's items just before its subtotal, and the
                ' total, with division_id 9999, comes after any division below 9999. Example:
                ' quantity 3, price 100 and discount 20 give total_price 300 and total_price_grand
                ' 280, because the discount is subtracted once per line.
                Sql = String.Format("
                 WITH 
                    BillMain AS (
	                    SELECT 
		                    sp.supplier_name,
		                    i.division_id,
							i.remark,
		                    di.division_name,
		                    FORMAT(iv.invoice_date, 'dd MMM yy', 'TH') AS invoice_dateTH,
		                    FORMAT(iv.due_date, 'dd MMM yy', 'TH') AS due_dateTH,
		                    DATEDIFF(DAY, GETDATE(), iv.due_date) AS days_remaining,
		                    iv.invoice_id,
		                    iv.invoice_number,
                            iv.invoice_no,
		                    iv.invoice_date,
		                    iv.created_by,
		                    iv.supplier_id,
		                    pm.payment_number,
                            pm.payment_status,
		                    cat.category_name,
		                    ci.item_code,
		                    ci.item_name,
		                    ci.item_unit,
		                    ISNULL(i.quantity, 0) AS quantity,
		                    ISNULL(i.unit_price, 0) AS unit_price,
							(ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) AS total_price,
		                    ISNULL(i.unit_discount, 0) AS unit_discount,	
		                    (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0))-(ISNULL(i.unit_discount, 0)) AS total_price_grand,
		                    1 AS Rows_order
	                    FROM tbl_invoice_Header_ap iv
	                    LEFT JOIN tbl_supplier sp ON iv.supplier_id = sp.supplier_id
	                    LEFT JOIN tbl_invoice_item_ap i ON iv.invoice_id = i.invoice_id
	                    LEFT JOIN tbl_expense_category_item ci ON i.item_id=ci.item_id
	                    LEFT JOIN tbl_expense_category cat ON ci.category_id=cat.category_id
	                    LEFT JOIN tbl_division di ON i.division_id = di.division_id
	                    OUTER APPLY (
		                    SELECT TOP 1 ph.payment_number, ph.payment_status
		                    FROM tbl_payment_item pmi
		                    INNER JOIN tbl_payment_header ph ON pmi.payment_id = ph.payment_id
		                    WHERE pmi.invoice_id = iv.invoice_id
		                    ORDER BY CASE WHEN ph.payment_status = N'ชำระแล้ว' THEN 0 ELSE 1 END, ph.payment_id DESC
	                    ) pm
	                    WHERE {0}
                    ),

                    DivisionSummary AS (
	                    SELECT 
		                    NULL AS supplier_name,
		                    division_id,
							NULL AS remark,
		                    MAX(division_name) AS division_name,
		                    NULL AS invoice_dateTH,
		                    NULL AS due_dateTH,
		                    NULL AS days_remaining,
		                    NULL AS invoice_id,
		                    NULL AS invoice_number,
                            NULL AS invoice_no,
		                    NULL AS invoice_date,
		                    NULL AS created_by,
		                    NULL AS supplier_id,
		                    NULL AS payment_number,
                            NULL AS payment_status,
		                    NULL AS category_name,
		                    NULL AS item_code,
		                    NULL AS item_name,
		                    NULL AS item_unit,
		                    SUM(quantity) AS quantity,
		                    NULL AS unit_price,
							SUM(total_price) AS total_price,
		                    SUM(unit_discount) AS unit_discount,    
		                    SUM(total_price_grand) AS total_price_grand,
		                    2 AS Rows_order
	                    FROM BillMain
	                    GROUP BY division_id
                    ),

                    TotalSummary AS (
	                    SELECT 
		                    NULL AS supplier_name,
		                    9999 AS division_id,
							NULL AS remark,
		                    NULL AS division_name,
		                    NULL AS invoice_dateTH,
		                    NULL AS due_dateTH,
		                    NULL AS days_remaining,
		                    NULL AS invoice_id,
		                    NULL AS invoice_number,
                            NULL AS invoice_no,
		                    NULL AS invoice_date,
		                    NULL AS created_by,
		                    NULL AS supplier_id,
		                    NULL AS payment_number,
                            NULL AS payment_status,
		                    NULL AS category_name,
		                    NULL AS item_code,
		                    NULL AS item_name,
		                    NULL AS item_unit,
		                    ISNULL(SUM(quantity),0) AS quantity,
		                    NULL AS unit_price,
							ISNULL(SUM(total_price),0) AS total_price,
		                    ISNULL(SUM(unit_discount),0) AS unit_discount,  
		                    ISNULL(SUM(total_price_grand),0) AS total_price_grand,
		                    3 AS Rows_order
	                    FROM BillMain
                    )

                    SELECT * FROM (
	                    SELECT * FROM BillMain
	                    UNION ALL
	                    SELECT * FROM DivisionSummary
	                    UNION ALL
	                    SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY division_id, Rows_order, invoice_number DESC, invoice_id DESC, item_code ASC;
                    ", whereText)

                ' Because TotalSummary always produces a row, DT holds at least the total row even
                ' when no invoice matches.
                Dim DT As DataTable = cmd_excuteTeDataTable()

                ' Grid rows are cleared first, so grid row r always lines up with DT row r in the
                ' loop below.
                .Rows.Clear()
                If DT.Rows.Count > 0 Then
                    Dim num As Integer = 0
                    Dim lastColIndex As Integer = 12
                    For r As Integer = 0 To DT.Rows.Count - 1
                        Dim BT_Column0 As New DataGridViewTextBoxCell

                        .Rows.Add()
                        .Rows(r).Height = 30
                        If DT.Rows(r).Item("Rows_order") = 1 Then
                            ' ระบบจะเก็บรหัสไว้ใน Tag ไม่โชว์หน้าตาราง
                            .Rows(r).Tag = Tuple.Create(DT.Rows(r).Item("invoice_id").ToString, DT.Rows(r).Item("invoice_number").ToString, DT.Rows(r).Item("payment_number").ToString)
                            ' num counts only item rows, so the running number in column 1 skips
                            ' the subtotal and total rows.
                            num += 1
                            .Rows(r).Cells(1).Value = num
                            .Rows(r).Cells(2).Value = DT.Rows(r).Item("supplier_name").ToString
                            .Rows(r).Cells(3).Value = DT.Rows(r).Item("division_name").ToString
                            .Rows(r).Cells(4).Value = DT.Rows(r).Item("invoice_dateTH").ToString()
                            .Rows(r).Cells(5).Value = DT.Rows(r).Item("invoice_number").ToString

                            .Rows(r).Cells(6).Value = DT.Rows(r).Item("invoice_no").ToString
                            If italicCellFont Is Nothing Then italicCellFont = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            .Rows(r).Cells(6).Style.Font = italicCellFont
                            .Rows(r).Cells(7).Value = DT.Rows(r).Item("due_dateTH").ToString
                            ' Unpaid is the default look: red invoice number and red status text.
                            ' The paid branch below overwrites both colours and the status text.
                            .Rows(r).Cells(5).Style.ForeColor = Color.Red
                            .Rows(r).Cells(8).Style.ForeColor = Color.Red
                            .Rows(r).Cells(8).Value = "ยังไม่ชำระ"
                            ' A row counts as paid only if it has a payment number and a status
                            ' exactly equal to the same paid literal that the OUTER APPLY prefers.
                            ' Any other status, or no payment at all, keeps the unpaid look. The
                            ' non-short-circuit And evaluates both sides every time.
                            If Not String.IsNullOrEmpty(DT.Rows(r).Item("payment_number").ToString) And DT.Rows(r).Item("payment_status").ToString = "ชำระแล้ว" Then
                                ' With this permission the whole paid row turns gray first. The
                                ' two green cells set next override the gray in columns 5 and 8.
                                If HasPermission("chk_34") Then
                                    For c As Integer = 0 To .Columns.Count - 1
                                        .Rows(r).Cells(c).Style.ForeColor = Color.Gray
                                    Next
                                End If
                                .Rows(r).Cells(5).Style.ForeColor = Color.Green
                                .Rows(r).Cells(8).Style.ForeColor = Color.Green
                                .Rows(r).Cells(8).Value = "ชำระแล้ว"
                                ' Column 9 gets a payment number only for paid rows, so an unpaid
                                ' invoice that has a payment shows none here.
                                .Rows(r).Cells(9).Value = DT.Rows(r).Item("payment_number").ToString
                            Else
                                ' days_remaining counts midnights from now to the due date. Due
                                ' tomorrow gives 1, due today gives 0 and overdue is negative, so
                                ' the red mark covers tomorrow, today and past dates. A null due
                                ' date gets no red mark.
                                Dim daysRemaining As Integer = If(IsDBNull(DT.Rows(r).Item("days_remaining")), Integer.MaxValue, CInt(DT.Rows(r).Item("days_remaining")))
                                ' Example: a due date two days away gives 2 and stays uncoloured,
                                ' while 1, 0 or any negative value turns the due-date cell red.
                                If daysRemaining <= 1 Then
                                    .Rows(r).Cells(7).Style.ForeColor = Color.Red
                                End If
                            End If

                            ' Columns 10 to 13, 15 and 19 are filled only for item rows, so
                            ' summary rows leave them blank.
                            .Rows(r).Cells(10).Value = DT.Rows(r).Item("category_name").ToString
                            .Rows(r).Cells(11).Value = DT.Rows(r).Item("item_code").ToString
                            .Rows(r).Cells(12).Value = DT.Rows(r).Item("item_name").ToString
                            .Rows(r).Cells(13).Value = DT.Rows(r).Item("item_unit").ToString
                            .Rows(r).Cells(15).Value = SafeToDoubleString(DT.Rows(r).Item("unit_price"), "#,##0.00")
                            .Rows(r).Cells(19).Value = DT.Rows(r).Item("remark").ToString

                        ElseIf DT.Rows(r).Item("Rows_order") = 2 Then
                            .Rows(r).Height = 24
                            BT_Column0.Value = ""
                            ' Column 0 gets a fresh empty text cell. The count check removes a
                            ' cell at index 1 whenever the row ends up with more cells than the
                            ' grid has columns, so the later fixed indexes still line up.
                            .Rows(r).Cells(0) = BT_Column0 : If .Rows(r).Cells.Count > .Rows(r).DataGridView.ColumnCount Then .Rows(r).Cells.RemoveAt(1)
                            ' The label goes in column 12 (the item name column) and is
                            ' right-aligned, so it sits next to the summed figures that start at
                            ' column 14.
                            .Rows(r).Cells(lastColIndex).Value = "รวม (" & DT.Rows(r).Item("division_name").ToString & ")"
                            .Rows(r).Cells(lastColIndex).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For c As Integer = 0 To .Columns.Count - 1
                                .Rows(r).Cells(c).Style.BackColor = Color.LightGray
                            Next

                        ElseIf DT.Rows(r).Item("Rows_order") = 3 Then
                            .Rows(r).Height = 24
                            BT_Column0.Value = ""
                            ' The total row is reset the same way as a division subtotal before it
                            ' is labelled.
                            .Rows(r).Cells(0) = BT_Column0 : If .Rows(r).Cells.Count > .Rows(r).DataGridView.ColumnCount Then .Rows(r).Cells.RemoveAt(1)

                            .Rows(r).Cells(lastColIndex).Value = "รวมทั้งหมด "
                            .Rows(r).Cells(lastColIndex).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For c As Integer = 0 To .Columns.Count - 1
                                .Rows(r).Cells(c).Style.BackColor = Color.LightGray
                                ' A new bold Font is created for each cell of the total row.
                                .Rows(r).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' These four cells are filled for every row kind. Quantity is never null
                        ' here, because BillMain replaces nulls with 0 and TotalSummary wraps its
                        ' sum in ISNULL, so CDbl always receives a number; for example, 1234.5 is
                        ' shown as 1,234.500.
                        .Rows(r).Cells(14).Value = CDbl(DT.Rows(r).Item("quantity")).ToString("#,##0.000")
                        .Rows(r).Cells(16).Value = SafeToDoubleString(DT.Rows(r).Item("total_price"), "#,##0.00")
                        .Rows(r).Cells(17).Value = SafeToDoubleString(DT.Rows(r).Item("unit_discount"), "#,##0.00")
                        .Rows(r).Cells(18).Value = SafeToDoubleString(DT.Rows(r).Item("total_price_grand"), "#,##0.00")
                        ' The blue net amount is applied to item, subtotal and total rows alike.
                        .Rows(r).Cells(18).Style.ForeColor = Color.Blue
                    Next
                End If
                If .Rows.Count > 0 Then
                    ' The last row is always the grand total, so the grid scrolls to it and
                    ' selects it.
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If
            End With
            ' This line is reached only when nothing above threw an exception. That lets the next
            ' activation search again; after a failure the flag stays set.
            skipNextActivatedSearch = False
        Catch ex As Exception
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is restored on both the success path and the error path, since this line
        ' comes after the Try block.
        Cursor.Current = Cursors.Default
    End Sub

End Class
