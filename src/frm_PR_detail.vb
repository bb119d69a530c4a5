''' <summary>
''' Shows purchase-request item lines in a grid, filtered by date range, free-text search, supplier,
''' division and category, with a subtotal row per division and a grand-total row. Load fills the
''' division and category lists, defaults the dates to the current month and sets up the grid
''' layout. The first activation then runs Search_Data_To_DataGridView1, which every filter control
''' also calls. That method builds a WHERE clause and formats it into one SQL query that returns
''' detail, division-total and grand-total rows already in display order, then writes them into the
''' grid's predefined columns. The shared Sql variable must be set right before each helper call
''' that runs it, and LoadErrorShown stops activation from rerunning a search that has just failed.
''' </summary>
Public Class frm_PR_detail
    ''' <summary>
    ''' Set True before the activation-time search and set back to False only when a search
    ''' succeeds, so after a failure later activations skip the reload instead of repeating the
    ''' error.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_PR_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        SetSearchPlaceholder(txt_search, "ค้นหา")

        ' The query helper takes no query argument and reads Sql, so Sql is assigned just before
        ' each call. The all entry is added after the list is filled, so it appears last and is
        ' selected as the no-filter default.
        Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"

        Sql = "select TOP(100) category_name from tbl_expense_category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(combo_category)
        combo_category.Items.Add("ทั้งหมด")
        combo_category.Text = "ทั้งหมด"

        ' The default range is the whole current month; the search treats the end date as
        ' inclusive.
        Me.DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        Me.DateTimePicker2.Value = GetLastDayOfMonth(Today())

        ' 1. ตั้งค่า DataGridView1
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' 2. ปรับให้ความกว้างคอลัมน์เหมาะสมกับเนื้อหา
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' 3. เลือกแถวทั้งแถวเวลาคลิก
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' 4. ตั้งค่าให้ข้อความขึ้นบรรทัดใหม่เมื่อยาว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' 5. ซ่อนคอลัมน์แรก
            .Columns(0).Visible = False

            ' 6. กำหนดให้คอลัมน์ลำดับยึดอยู่ทางซ้าย
            .Columns(1).Frozen = True

            ' 7. ปิดการเรียงข้อมูลตามคอลัมน์
            For Each col As DataGridViewColumn In .Columns
                ' Sorting is off because row order comes from the query: each division's item rows
                ' are followed by its subtotal row, and the grand total comes last. A column sort
                ' would scatter the subtotal rows away from their groups.
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' 8. เปิดให้ผู้ใช้สลับคอลัมน์ได้ (Optional)
            .AllowUserToOrderColumns = True
        End With

        ' The supplier filter can't be typed; it changes only through the picker button or the
        ' reset button.
        Me.txt_suppiler_Name.ReadOnly = True
    End Sub
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        ' Activation also fires when the form regains focus after the modal supplier picker
        ' closes, so the grid is refreshed then too.
        LoadErrorShown = True
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' Opens the picker modally through its default form instance after setting its title;
        ' execution continues here only once the picker is closed.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอืยดขอซื้อ"

            .ShowDialog()
        End With
    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Reset returns only the supplier filter to the all entry; dates, search text, division
        ' and category keep their values.
        Me.txt_suppiler_Name.Text = "ทั้งหมด"

        Search_Data_To_DataGridView1()

    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' The Focused check limits searches to choices the user makes; setting Text during Load
        ' does not start a query.
        If Me.combo_division_name.Focused Then Search_Data_To_DataGridView1()
    End Sub
    Private Sub combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        ' Uses the same focus guard as the division list.
        If Me.combo_category.Focused Then Search_Data_To_DataGridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter (character 13) runs the search; marking the key handled stops the text box from
        ' processing it further.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' Clears the placeholder only while it is still showing, so real search text is kept when
        ' the box is entered again.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' Whitespace-only input counts as empty, and the placeholder is put back.
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            ' ถ้าว่างให้ใส่ข้อความ placeholder กลับ
            SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub
    Friend Sub Search_Data_To_DataGridView1()

        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim startDate As String = GetdateStart(DateTimePicker1.Value)
                ' The end bound is the day after the chosen end date and the filter uses <, so the
                ' whole end day is included whatever the time part of pr_date. For example, an end
                ' date of 31 Jan gives pr_date < 1 Feb.
                Dim endDate As String = GetdateStart(DateTimePicker2.Value.Date.AddDays(1))
                ' Single quotes are doubled because the text is pasted into a SQL string literal;
                ' a search for O'Neil becomes O''Neil. The same doubling is applied to each
                ' exact-match filter below.
                Dim searchText As String = Replace(GetSearchText(Me.txt_search, "ค้นหา"), "'", "''")

                ' ตัวกรองพื้นฐาน
                Dim filter As String = $"pr_date >= '{startDate}' AND pr_date < '{endDate}' AND " &
                                       $"(division_name LIKE '%{searchText}%' OR " &
                                       $"category_name LIKE '%{searchText}%' OR " &
                                       $"item_code LIKE '%{searchText}%' OR " &
                                       $"item_name LIKE '%{searchText}%')"

                ' เพิ่มเงื่อนไขถ้าไม่ใช่ "ทั้งหมด"
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    ' Each optional filter is appended only when its control holds something other
                    ' than the all entry, and it matches the name exactly rather than with LIKE.
                    filter &= $" AND supplier_name = '{txt_suppiler_Name.Text.Replace("'", "''")}'"
                End If

                If combo_division_name.Text <> "ทั้งหมด" Then
                    filter &= $" AND division_name = '{combo_division_name.Text.Replace("'", "''")}'"
                End If

                If combo_category.Text <> "ทั้งหมด" Then
                    filter &= $" AND category_name = '{combo_category.Text.Replace("'", "''")}'"
                End If


                ' {0} receives the WHERE filter. ref_id takes the lowest PO number per request, so
                ' a request with several POs still joins to one row per item. BillMain holds the
                ' detail rows (Rows_order 1), division_totals holds one subtotal per division (2),
                ' and TotalSummary holds one grand total (3) with division_id 9999. The ORDER BY
                ' groups rows by division and puts each subtotal after its items. It also places
                ' the grand total after divisions with lower ids.
                Sql = String.Format("
                WITH 
                    ref_id AS (
                        SELECT ref_pr_id, MIN(po_number) AS po_number 
                        FROM tbl_PO_Header
                        GROUP BY ref_pr_id
                    ),
                    BillMain AS (
                        SELECT  
                            FORMAT(pr_date, 'dd MMM yy', 'TH') AS pr_dateTH,
                            FORMAT(approved_date, 'dd MMM yy', 'TH') AS approved_dateTH,
                            FORMAT(required_date, 'dd MMM yy', 'TH') AS required_dateTH,
                            pr.pr_id,  
                            pr_number,
                            pr_date,  
                            pr_emName,   
                            pr_status,  
                            ref.po_number,  
                            approved_by,  
                            sp.supplier_name,  
                            di.division_id,
                            di.division_name,
                            cat.category_name,   
                            ei.item_code, 
                            ei.item_name, 
                            ei.item_unit,   
                            quantity,  
                            unit_price,  
                            unit_service_cost,  
                            quantity * unit_price AS total_price,  
                            quantity * unit_service_cost AS total_service_cost,  
                            (quantity * unit_price) + (quantity * unit_service_cost) AS total_priceNext,
		                    pri.remark,
                            1 AS Rows_order  
                        FROM tbl_PR_Header pr  
                        LEFT JOIN tbl_supplier sp ON pr.pr_supplier_id = sp.supplier_id  
                        INNER JOIN tbl_PR_item pri ON pr.pr_id = pri.pr_id  
                        LEFT JOIN tbl_division di ON pr.pr_division_id=di.division_id
                        LEFT JOIN tbl_expense_category_item ei ON pri.item_id=ei.item_id
                        LEFT JOIN tbl_expense_category cat ON ei.category_id = cat.category_id
                        LEFT JOIN ref_id ref ON pr.pr_id=ref.ref_pr_id
	                    WHERE {0}
                    ),
                    division_totals AS (
                        SELECT  
                            '' AS pr_dateTH,
                            '' AS approved_dateTH,
                            NULL AS required_dateTH,
                            NULL AS pr_id,
                            NULL AS pr_number,
                            NULL AS pr_date,
                            '' AS pr_emName,
                            NULL AS pr_status,
                            NULL AS po_number,
                            '' AS approved_by,
                            '' AS supplier_name,
                            division_id,
                            MAX(division_name) AS division_name,
                            '' AS category_name,
                            '' AS item_code,
                            '' AS item_name,
                            '' AS item_unit,
		                    ISNULL(SUM(quantity),0) AS quantity,
                            NULL AS unit_price,
                            NULL AS unit_service_cost,
                            SUM(total_price) AS total_price,
                            SUM(total_service_cost) AS total_service_cost,
                            ISNULL(SUM(total_priceNext),0) AS total_priceNext,
		                    NULL AS remark,
                            2 AS Rows_order
                        FROM BillMain
                        GROUP BY division_id
                    ),
                    TotalSummary AS (
                        SELECT  
                            '' AS pr_dateTH,
                            '' AS approved_dateTH,
                            NULL AS required_dateTH,
                            NULL AS pr_id,
                            NULL AS pr_number,
                            NULL AS pr_date,
                            '' AS pr_emName,
                            NULL AS pr_status,
                            NULL AS po_number,
                            '' AS approved_by,
                            '' AS supplier_name,
                            '9999' AS division_id,
                            NULL AS division_name,
                            '' AS category_name,
                            '' AS item_code,
                            '' AS item_name,
                            '' AS item_unit,
		                    ISNULL(SUM(quantity),0) AS quantity,
                            NULL AS unit_price,
                            NULL AS unit_service_cost,
                            SUM(total_price) AS total_price,
                            SUM(total_service_cost) AS total_service_cost,
                            ISNULL(SUM(total_priceNext),0) AS total_priceNext,
		                    NULL AS remark,
                            3 AS Rows_order
                        FROM BillMain
                    )
                    SELECT * FROM (
                        SELECT * FROM BillMain
                        UNION ALL
                        SELECT * FROM division_totals
                        UNION ALL
                        SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY division_id, Rows_order, pr_number DESC, pr_id DESC, item_code ASC;
                    ", filter)
                ' TotalSummary aggregates without GROUP BY, so it returns a row even when nothing
                ' matches; a search with no hits still yields one grand-total row of zeros.
                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' 4) เติมแถว + ใส่ค่าให้แต่ละคอลัมน์ แล้วลงสี
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' codeIndex counts only detail rows, so subtotal rows do not advance the
                    ' running number.
                    Dim codeIndex As Integer = 0
                    ' Subtotal and total labels go in column 10, the item-name column,
                    ' right-aligned so they sit next to the quantity and amount columns that
                    ' follow.
                    Dim OrderIndex As Integer = 10

                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim cell As New DataGridViewTextBoxCell
                        ' Rows are added one at a time in step with the DataTable, so grid row i
                        ' always matches dt row i.
                        .Rows.Add()
                        .Rows(i).Height = 28
                        If dt.Rows(i)("Rows_order") = 1 Then
                            ' Only detail rows get a Tag, which is a one-item tuple holding pr_id
                            ' as text; subtotal and total rows keep a null Tag.
                            .Rows(i).Tag = Tuple.Create(dt.Rows(i)("pr_id").ToString)
                            codeIndex += 1
                            .Rows(i).Cells(1).Value = codeIndex
                            .Rows(i).Cells(2).Value = dt.Rows(i)("supplier_name").ToString
                            .Rows(i).Cells(3).Value = dt.Rows(i)("division_name").ToString
                            .Rows(i).Cells(4).Value = dt.Rows(i)("category_name").ToString
                            .Rows(i).Cells(5).Value = dt.Rows(i)("pr_dateTH").ToString
                            .Rows(i).Cells(6).Value = dt.Rows(i)("pr_number").ToString
                            .Rows(i).Cells(7).Value = dt.Rows(i)("required_dateTH").ToString
                            Dim pO_number = dt.Rows(i)("po_number").ToString
                            .Rows(i).Cells(8).Value = pO_number
                            ' A request that already has a PO is greyed across all columns, but
                            ' only for users with the chk_34 permission. The blue set afterward
                            ' still overrides the grey on columns 6 and 14.
                            If Not String.IsNullOrEmpty(pO_number) Then
                                If M_permiss.HasPermission("chk_34") Then
                                    For ii = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(ii).Style.ForeColor = Color.Gray
                                    Next
                                End If
                            End If

                            .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(9).Value = dt.Rows(i)("item_code").ToString
                            .Rows(i).Cells(10).Value = dt.Rows(i)("item_name").ToString
                            .Rows(i).Cells(11).Value = dt.Rows(i)("item_unit").ToString


                            .Rows(i).Cells(13).Value = SafeToDoubleString(dt.Rows(i)("unit_price"), "#,##0.00")

                            .Rows(i).Cells(15).Value = dt.Rows(i)("remark").ToString
                        ElseIf dt.Rows(i)("Rows_order") = 2 Then
                            .Rows(i).Height = 24
                            ' The subtotal label is the prefix text followed by the division name
                            ' in parentheses.
                            .Rows(i).Cells(OrderIndex).Value = "รวม" & " (" & dt.Rows(i)("division_name").ToString & ")"
                            .Rows(i).Cells(OrderIndex).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For ii = 0 To .Columns.Count - 1
                                .Rows(i).Cells(ii).Style.BackColor = Color.LightGray
                            Next
                        ElseIf dt.Rows(i)("Rows_order") = 3 Then
                            .Rows(i).Height = 24
                            ' The grand-total row gets the same grey background as subtotals, with
                            ' bold text added to set it apart.
                            .Rows(i).Cells(OrderIndex).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(OrderIndex).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For ii = 0 To .Columns.Count - 1
                                .Rows(i).Cells(ii).Style.BackColor = Color.LightGray
                                .Rows(i).Cells(ii).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If
                        ' Quantity and amount are written for every row kind: item values on
                        ' detail rows and sums on total rows. Quantity shows three decimals and
                        ' the amount shows two.
                        .Rows(i).Cells(12).Value = CDbl(dt.Rows(i)("quantity")).ToString("#,##0.000")
                        ' total_priceNext is quantity × unit_price plus quantity ×
                        ' unit_service_cost. For example, 2 units at 100.00 with a 15.00 service
                        ' cost show 230.00. On total rows it is the sum of those figures, or 0
                        ' when nothing matched.
                        .Rows(i).Cells(14).Value = SafeToDoubleString(dt.Rows(i)("total_priceNext"), "#,##0.00")
                        .Rows(i).Cells(14).Style.ForeColor = Color.Blue

                    Next
                End If
                ' Auto-scroll ไปแถวล่างสุด
                If .Rows.Count > 0 Then
                    ' The last row is always the grand total, so the grid scrolls down to it and
                    ' selects only that row.
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index

                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If
            End With
            LoadErrorShown = False

        Catch ex As Exception
            ' Any exception, from building the query to filling the grid, is passed to msg_confirm
            ' with its message, and LoadErrorShown is left unchanged.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after both the success path and the Catch, restoring the cursor set at the start.
        Cursor.Current = Cursors.Default
    End Sub
End Class
