' Shows cash-payment expense items for a date range as a grid with per-division subtotal rows and
' one grand-total row, filtered by supplier, division, category and free text. Load fills the
' division and category combos, sets the current month as the default range and configures the
' grid; the first search then runs from Activated, which fires after Load. The search box, the two
' combos and the reset and search buttons each end in Search_Data_To_DataGridView1. That method
' builds one WHERE clause, runs a query that returns detail, subtotal and total rows already in
' display order, and copies them into the grid by row level. The searchFailed field links that
' method with Activated.
Imports System.IO
Imports System.Net.Http
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors.Controls
Public Class frm_cash_detail
    ''' <summary>
    ''' True while a search is running or after one has thrown; Activated reads it to skip exactly
    ''' one automatic search and then clears it.
    ''' </summary>
    Private searchFailed As Boolean = False
    Private Sub frm_cost_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


        'SQL COMBO
        M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")

        ' TOP(100) caps the combo at the first 100 names in alphabetical order.
        M_cd.Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_division_name)
        ' The ทั้งหมด entry is appended after the loaded names and selected as the default; the
        ' search treats this exact text as "no filter" for the column.
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"


        M_cd.Sql = "select TOP(100) category_name from tbl_expense_category Order by category_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_category)
        combo_category.Items.Add("ทั้งหมด")
        combo_category.Text = "ทั้งหมด"

        ' Default range is the whole current month, for example the 1st to the 30th when the month
        ' has 30 days.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' ซ่อน และกำหนดคุณสมบัติอื่น
            .Columns(0).Visible = False
            ' Freezing column 1, the running item number, keeps it visible while scrolling
            ' sideways.
            .Columns(1).Frozen = True
            ' Sorting is disabled because the query's rows_order places subtotal rows after their
            ' division's items; a column sort would scatter them.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True

        End With

        ' Read-only, so the supplier filter changes only through the selection dialog or the reset
        ' button.
        txt_suppiler_Name.ReadOnly = True


    End Sub


    ''' <summary>
    ''' Runs on first display after Load and each time the form regains focus, such as after the
    ''' supplier dialog closes, which refreshes the grid. If the last search failed, the activation
    ''' caused by closing its error message is swallowed once, so the search is not retried in a
    ''' loop.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If searchFailed Then
            searchFailed = False
            Return
        End If
        Search_Data_To_DataGridView1()
    End Sub


    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' Shown modally; when it closes, the form is reactivated and Activated runs the search
        ' again.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายกรชำระเงินสด"
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Clears only the supplier filter; dates, combos and search text are kept.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub combo_division_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' Setting Text during Load can raise SelectedIndexChanged; searching only while the combo
        ' has focus limits this to changes the user makes.
        If Not combo_division_name.Focused Then
            Exit Sub
        End If
        Search_Data_To_DataGridView1()

    End Sub
    Private Sub combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If Not combo_category.Focused Then
            Exit Sub
        End If
        Search_Data_To_DataGridView1()

    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the key from being processed further by the
        ' text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Pairs with the Enter handler below: an empty box gets the placeholder back on leave, and the
    ''' placeholder is cleared with black text on entry.
    ''' </summary>
    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' ฟังก์ชัน SetSearchPlaceholder เพื่อเริ่มต้นใหม่เสมอ
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Friend so other forms in the assembly can refresh this grid. Each call rebuilds the grid
    ''' from scratch.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            searchFailed = True ' Set until the search ends without an error, so an activation from an error message does not search again.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' ดึงและเตรียมค่าที่จะใช้
                Dim findDatesStart As String = M_gn.GetdateStart(DateTimePicker1.Value)
                Dim findDatesEnd As String = M_gn.GetdateStart(DateTimePicker2.Value)
                ' Single quotes are doubled so the text stays inside the SQL literals below, for
                ' example O'Neil becomes O''Neil.
                Dim findText As String = Replace(M_gn.GetSearchText((txt_search), "ค้นหา"), "'", "''")

                ' BETWEEN includes both end dates. The free text is matched anywhere in category,
                ' division, item code or item name; empty text gives LIKE '%%', which matches any
                ' non-null value.
                Dim findWhere As String = $"h.cash_date BETWEEN '{findDatesStart}' AND '{findDatesEnd}' AND (category_name LIKE '%{findText}%' OR di.division_name LIKE '%{findText}%' OR ci.item_code LIKE '%{findText}%' OR ci.item_name LIKE '%{findText}%')"
                ' Each extra filter is added only when its control does not hold the ทั้งหमด
                ' value, and compares for equality rather than LIKE.
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    findWhere &= $" AND supplier_name = '{txt_suppiler_Name.Text.Replace("'", "''")}'"
                End If

                If combo_division_name.Text <> "ทั้งหมด" Then
                    findWhere &= $" AND di.division_name = '{combo_division_name.Text.Replace("'", "''")}'"
                End If

                If combo_category.Text <> "ทั้งหมด" Then
                    findWhere &= $" AND category_name = '{combo_category.Text.Replace("'", "''")}'"
                End If




                ' Detail rows are level 1; division_totals adds one level-2 row per division in
                ' the results; grand_total adds a level-3 row with division_id '99999', which
                ' sorts after every division whose id is below that value. An aggregate without
                ' GROUP BY always yields one row, so with no matches the result is just a grand
                ' total of zeros. total_price_grand subtracts the discount once per line: quantity
                ' 2 at 50.00 with discount 10.00 gives 100.00 − 10.00 = 90.00.
                M_cd.Sql = $"
                    WITH combined_items AS (
                
                SELECT 
                    cash_item_id AS item_primary_id,
                    h.cash_id AS document_id,
                    h.cash_number AS document_number,
                    h.cash_date AS document_date,
		            FORMAT(h.cash_date, 'dd MMM yy','TH') AS document_dateTH,
                    FORMAT(h.cash_date, 'yyyy-MM') AS year_month,
                    'เงินสด' AS source_type,
		            sp.supplier_name,
		            di.division_id,
                    di.division_name,
                    ch.category_name,
                    ci.item_code,
                    ci.item_name,
                    ci.item_unit,
					ISNULL(i.quantity, 0) AS quantity,
		            ISNULL(i.unit_price, 0) AS unit_price,
					(ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) AS total_price,
		            ISNULL(i.unit_discount, 0) AS unit_discount,	
		            (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0))-(ISNULL(i.unit_discount, 0)) AS total_price_grand,
                    i.remark
                FROM dbo.tbl_cash_item i
                INNER JOIN tbl_cash_Header h ON h.cash_id = i.cash_id
                INNER JOIN tbl_expense_category_item ci ON i.item_id = ci.item_id
                INNER JOIN tbl_expense_category ch ON ci.category_id = ch.category_id
                INNER JOIN tbl_division di ON h.division_id = di.division_id
	            INNER JOIN tbl_supplier sp ON h.supplier_id=sp.supplier_id
                WHERE {findWhere}
            ),
            -- รายการปกติ
            data_rows AS (
                SELECT *, 
	            1 AS row_level
                FROM combined_items
            ),

            -- รวมตาม division
            division_totals AS (
            SELECT 
                CAST(NULL AS INT) AS item_primary_id,
                CAST(NULL AS INT) AS document_id,
                CAST(NULL AS NVARCHAR(50)) AS document_number,
                CAST(NULL AS DATE) AS document_date,
	            CAST(NULL AS NVARCHAR(20)) AS document_dateTH,
                CAST(NULL AS NVARCHAR(7)) AS year_month,
                CAST(NULL AS NVARCHAR(20)) AS source_type,
	            NULL AS supplier_name,
	            division_id,
                division_name,
                CAST(NULL AS NVARCHAR(100)) AS category_name,
                CAST(NULL AS NVARCHAR(50)) AS item_code,
                division_name AS item_name,
                CAST(NULL AS NVARCHAR(20)) AS item_unit,
	            ISNULL(SUM(quantity),0) AS quantity,
		        NULL AS unit_price,
				ISNULL(SUM(total_price),0) AS total_price,
		        ISNULL(SUM(unit_discount),0) AS unit_discount,    
		        ISNULL(SUM(total_price_grand),0) AS total_price_grand,
                NULL AS remark,
                2 AS row_level
            FROM data_rows
            GROUP BY division_id, division_name

            ),
            -- รวมทั้งหมด
            grand_total AS (
            SELECT 
                CAST(NULL AS INT) AS item_primary_id,
                CAST(NULL AS INT) AS document_id,
                CAST(NULL AS NVARCHAR(50)) AS document_number,
                CAST(NULL AS DATE) AS document_date,
	            CAST(NULL AS NVARCHAR(20)) AS document_dateTH,
                CAST(NULL AS NVARCHAR(7)) AS year_month,
                CAST(NULL AS NVARCHAR(20)) AS source_type,
	             CAST(NULL AS NVARCHAR(20)) AS supplier_name,
	            '99999' AS division_id,
                NULL AS division_name,
                CAST(NULL AS NVARCHAR(100)) AS category_name,
                CAST(NULL AS NVARCHAR(50)) AS item_code,
                'รวมทั้งหมด' AS item_name,
                CAST(NULL AS NVARCHAR(20)) AS item_unit,
	            ISNULL(SUM(quantity),0) AS quantity,
		        NULL AS unit_price,
				ISNULL(SUM(total_price),0) AS total_price,
		        ISNULL(SUM(unit_discount),0) AS unit_discount,    
		        ISNULL(SUM(total_price_grand),0) AS total_price_grand,
                NULL AS remark,
                3 AS row_level
            FROM data_rows
            )
            -- รวมทุกระดับเข้า UNION ALL เดียว
            SELECT 
                ROW_NUMBER() OVER (
            ORDER BY 
                division_id, division_name, row_level, document_number DESC, document_id DESC, item_primary_id ASC, category_name, item_name ) AS rows_order,
                *
            FROM (
                SELECT * FROM data_rows
                UNION ALL
                SELECT * FROM division_totals
                UNION ALL
                SELECT * FROM grand_total
            ) AS final_data
            ORDER BY rows_order
                    "

                ' แสดงผลข้อมูล
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()


                ' Grid rows are added in the same order as the result, so grid row ii always
                ' matches dt row ii.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' Counts only detail rows and is not reset per division; with three items in
                    ' division A and two in B, the numbers run 1 to 5.
                    Dim i As Integer = 0
                    For ii As Integer = 0 To dt.Rows.Count - 1
                        Dim tb As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(ii).Height = 28
                        If dt.Rows(ii)("row_level") = 1 Then

                            ' The document number is kept in the row's Tag as well as shown in
                            ' column 6.
                            .Rows(ii).Tag = Tuple.Create(dt.Rows(ii)("document_number").ToString())
                            i += 1
                            .Rows(ii).Cells(1).Value = i
                            .Rows(ii).Cells(2).Value = dt.Rows(ii)("supplier_name").ToString
                            .Rows(ii).Cells(3).Value = dt.Rows(ii)("division_name").ToString
                            .Rows(ii).Cells(4).Value = dt.Rows(ii)("category_name").ToString
                            .Rows(ii).Cells(5).Value = dt.Rows(ii)("document_dateTH").ToString()
                            .Rows(ii).Cells(6).Value = dt.Rows(ii)("document_number").ToString()
                            .Rows(ii).Cells(6).Style.ForeColor = Color.Blue
                            .Rows(ii).Cells(7).Value = dt.Rows(ii)("item_code").ToString
                            .Rows(ii).Cells(8).Value = dt.Rows(ii)("item_name").ToString()
                            .Rows(ii).Cells(9).Value = dt.Rows(ii)("item_unit").ToString()
                            ' unit_price is filled only for detail rows, because the total rows
                            ' return NULL for it.
                            .Rows(ii).Cells(11).Value = M_gn.SafeToDoubleString(dt.Rows(ii)("unit_price"), "#,##0.00") ' ราคา/หน่วย

                            .Rows(ii).Cells(15).Value = dt.Rows(ii)("remark").ToString()

                        ElseIf dt.Rows(ii)("row_level") = 2 Then
                            .Rows(ii).Height = 24
                            ' For level-2 rows the query puts the division name in item_name, so
                            ' the label reads as a subtotal for that division.
                            .Rows(ii).Cells(8).Value = "รวม (" & dt.Rows(ii)("item_name").ToString() & ")"
                            .Rows(ii).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For cell As Integer = 0 To .Columns.Count - 1
                                .Rows(ii).Cells(cell).Style.BackColor = Color.LightGray
                            Next

                        ElseIf dt.Rows(ii)("row_level") = 3 Then
                            .Rows(ii).Height = 24
                            ' The grand-total row also gets a bold font across every cell, on top
                            ' of the grey shared with subtotal rows.
                            .Rows(ii).Cells(8).Value = "รวมทั้งหมด "
                            .Rows(ii).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For cell As Integer = 0 To .Columns.Count - 1
                                .Rows(ii).Cells(cell).Style.BackColor = Color.LightGray
                                .Rows(ii).Cells(cell).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next

                        End If
                        .Rows(ii).Cells(14).Style.ForeColor = Color.Blue
                        ' The quantity, amount, discount and net columns below are filled for
                        ' every row level. Quantity is never NULL because the query wraps it in
                        ' ISNULL, so CDbl does not fail; 1234.5 shows as 1,234.500.
                        .Rows(ii).Cells(10).Value = CDbl(dt.Rows(ii)("quantity")).ToString("#,##0.000")
                        .Rows(ii).Cells(12).Value = M_gn.SafeToDoubleString(dt.Rows(ii)("total_price"), "#,##0.00") ' ยอดรวม
                        .Rows(ii).Cells(13).Value = M_gn.SafeToDoubleString(dt.Rows(ii)("unit_discount"), "#,##0.00") ' ยอดรวมส่วนลด.
                        .Rows(ii).Cells(14).Value = M_gn.SafeToDoubleString(dt.Rows(ii)("total_price_grand"), "#,##0.00") ' ยอดรวมสุทธิ

                    Next
                End If


                ' เลื่อน scroll bar ลงไปแถวสุดท้าย
                If .Rows.Count > 0 Then
                    ' The last row is normally the grand total, so the view scrolls to it and
                    ' leaves it as the only selected row.
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If
            End With


            searchFailed = False
        Catch ex As Exception
            ' The flag stays True, so closing the error message does not trigger another search
            ' from Activated.
            searchFailed = True
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block, so the default cursor is restored after both success and
        ' failure.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub


End Class
