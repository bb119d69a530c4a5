''' <summary>
''' Shows a filtered report that merges cash purchase items and credit (accounts payable) invoice
''' items. Each matching item is listed, a subtotal row follows for each division and a grand-total
''' row is added. The filter controls, the date range and the optional document-number column all
''' feed Search_Data_To_DataGridView1, which builds one SQL statement, runs it through the shared
''' Sql variable and writes the results cell by cell into DataGridView1. The searchFailed flag links
''' that method to the Activated handler, so closing an error message does not start another search.
''' </summary>
Public Class frm_detail_credit_cash
    Private searchFailed As Boolean = False
    Private Sub frm_detail_credit_cash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        SetSearchPlaceholder(txt_search, "ค้นหา")
        combo_source_type.Items.Clear()
        combo_source_type.Items.Add("เครดิต")
        combo_source_type.Items.Add("เงินสด")
        combo_source_type.Items.Add("ทั้งหมด")
        combo_source_type.Text = "ทั้งหมด"

        ' The shared Sql variable must be set before cmd_excuteComboBoxAndListBox is called,
        ' because the helper takes no query argument; the all option is added after the fill so
        ' that it comes last in the list.
        Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"

        Sql = "select TOP(100) category_name from tbl_expense_category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(combo_category)
        combo_category.Items.Add("ทั้งหมด")
        combo_category.Text = "ทั้งหมด"

        ' The default date range covers the whole current month, so the first search run by the
        ' Activated handler shows this month's items.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 is hidden, and column 6 (document number) stays hidden until the checkbox
            ' turns it on; column 1 holds the running item number and stays frozen while the user
            ' scrolls sideways.
            .Columns(0).Visible = False
            .Columns(1).Frozen = True
            .Columns(6).Visible = False

            ' Header-click sorting is turned off because the row order comes from the query's
            ' rows_order, and subtotal rows must stay directly under their division's items; the
            ' user can still drag columns into a new order.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With

        ' Being read-only, the supplier box changes only from code, such as the reset button
        ' setting it back to the all option.
        txt_suppiler_Name.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Activated fires each time the form gets focus, including the first show, so this handler
    ''' runs the first search. If the last search failed, it skips one activation, which is the one
    ''' caused by the error message box closing.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If searchFailed Then
            searchFailed = False
            Return
        End If
        Search_Data_To_DataGridView1()
    End Sub
    ''' <summary>
    ''' Changing the checkbox shows or hides the document-number column and then reloads the rows.
    ''' </summary>
    Private Sub CheckEdit1_show_bil_number_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_show_bil_number.CheckedChanged
        If CheckEdit1_show_bil_number.Checked = True Then
            DataGridView1.Columns(6).Visible = True
        Else
            DataGridView1.Columns(6).Visible = False
        End If
        Search_Data_To_DataGridView1()
    End Sub
    ''' <summary>
    ''' Opens the supplier selection dialog modally with a title for this report; the search text
    ''' box is not changed here.
    ''' </summary>
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-สรุปยอคค่าใช้จ่าย"
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Setting the supplier back to the all option removes the supplier condition from the next
    ''' query's filter.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub
    ''' <summary>
    ''' The Focused check makes only user-driven changes start a search. The Load handler's setting
    ''' of the combo text does not trigger one.
    ''' </summary>
    Private Sub combo_source_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_source_type.SelectedIndexChanged
        If combo_source_type.Focused Then Search_Data_To_DataGridView1()
    End Sub
    Private Sub combo_division_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        If combo_division_name.Focused Then Search_Data_To_DataGridView1()
    End Sub
    Private Sub combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If combo_category.Focused Then Search_Data_To_DataGridView1()
    End Sub
    ''' <summary>
    ''' Enter (character 13) starts the search, and marking the key handled stops the default
    ''' handling of that key.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Clears the placeholder text on focus so that the user types into an empty box.
    ''' </summary>
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Leaving the box empty or blank brings the placeholder back, and GetSearchText is given the
    ''' same placeholder text when the search string is built.
    ''' </summary>
    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        If String.IsNullOrWhiteSpace(txt_search.Text) Then SetSearchPlaceholder(txt_search, "ค้นหา")
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub
    Friend Sub Search_Data_To_DataGridView1()
        Try
            searchFailed = True ' Set until the search ends without an error, so an activation from an error message does not search again.

            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Both date bounds are formatted by the same helper, and they are compared against
                ' document_date as quoted strings in the BETWEEN condition.
                Dim DateStart As String = GetdateStart(DateTimePicker1.Value)
                Dim DateEnd As String = GetdateStart(DateTimePicker2.Value)
                ' Single quotes are doubled because the text is placed inside quoted SQL literals,
                ' both in the LIKE patterns and in the equality filters below. An empty search
                ' gives '%%', which matches any non-null value.
                Dim searchText As String = Replace(GetSearchText(txt_search, "ค้นหา"), "'", "''")
                Dim SchText As String = $"document_date BETWEEN '{DateStart}' AND '{DateEnd}' AND (category_name LIKE '%{searchText}%' OR division_name LIKE '%{searchText}%' OR item_code LIKE '%{searchText}%' OR item_name LIKE '%{searchText}%')"

                ' Each combo or text box set to anything other than the all option adds one
                ' equality condition with AND. For example, choosing the cash type and one
                ' division adds two conditions.
                If combo_source_type.Text <> "ทั้งหมด" Then SchText &= $" AND source_type = '{combo_source_type.Text.Replace("'", "''")}'"
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then SchText &= $" AND supplier_name = '{txt_suppiler_Name.Text.Replace("'", "''")}'"
                If combo_division_name.Text <> "ทั้งหมด" Then SchText &= $" AND division_name = '{combo_division_name.Text.Replace("'", "''")}'"
                If combo_category.Text <> "ทั้งหมด" Then SchText &= $" AND category_name = '{combo_category.Text.Replace("'", "''")}'"

                ' combined_items stacks cash and credit item rows under the same column names, and
                ' SchText then filters that union inside data_rows. Cash rows are always marked
                ' paid. A credit row takes the status of the payment header with the highest
                ' payment_id that is linked to its invoice, or unpaid if there is none. Cash rows
                ' use inner joins and take the division from the header. Credit rows use left
                ' joins and take the division from the item, so an invoice without items still
                ' appears with a quantity of 0. Example: quantity 3, unit price 100 and discount
                ' 20 give a total_price of 300 and a total_price_grand of 280, because the
                ' discount is subtracted once per line.
                Sql = $"
                    WITH combined_items AS (
            -- เงินสด
            SELECT 
                cash_item_id AS item_primary_id,
                h.cash_id AS document_id,
                h.cash_number AS document_number,
                h.cash_date AS document_date,
                FORMAT(h.cash_date, 'dd MMM yy','TH') AS document_dateTH,
                FORMAT(h.cash_date, 'yyyy-MM') AS year_month,
                'เงินสด' AS source_type,
                'ชำระแล้ว' AS payment_status,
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

            UNION ALL

            -- เครดิต
            SELECT 
                i.invoice_item_id AS item_primary_id,
                iv.invoice_id AS document_id,
                iv.invoice_number AS document_number,
                iv.invoice_date AS document_date,
                FORMAT(iv.invoice_date, 'dd MMM yy','TH') AS document_dateTH,
                FORMAT(iv.invoice_date, 'yyyy-MM') AS year_month,
                'เครดิต' AS source_type,
                ISNULL(pm.payment_status,'ยังไม่ชำระ')AS payment_status,
                sp.supplier_name,
                di.division_id,
                di.division_name,
                cat.category_name,
                ci.item_code,
                ci.item_name,
                ci.item_unit,
                ISNULL(i.quantity, 0) AS quantity,
                ISNULL(i.unit_price, 0) AS unit_price,
                (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) AS total_price,
                ISNULL(i.unit_discount, 0) AS unit_discount,    
                (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0))-(ISNULL(i.unit_discount, 0)) AS total_price_grand,
                i.remark
            FROM tbl_invoice_Header_ap iv
            LEFT JOIN tbl_supplier sp ON iv.supplier_id = sp.supplier_id
            LEFT JOIN tbl_invoice_item_ap i ON iv.invoice_id = i.invoice_id
            LEFT JOIN tbl_expense_category_item ci ON i.item_id = ci.item_id
            LEFT JOIN tbl_expense_category cat ON ci.category_id = cat.category_id
            LEFT JOIN tbl_division di ON i.division_id = di.division_id
            OUTER APPLY (
                SELECT TOP (1) ph.payment_status
                FROM tbl_payment_item pmi
                INNER JOIN tbl_payment_header ph ON pmi.payment_id = ph.payment_id
                WHERE pmi.invoice_id = iv.invoice_id
                ORDER BY ph.payment_id DESC
            ) pm
        ),
        -- ต่อด้วย data_rows, division_totals, grand_total ตามเดิม

                    -- รายการปกติ
                    data_rows AS (
                        SELECT *, 
	                    1 AS row_level
                        FROM combined_items
                        WHERE {SchText}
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
                        CAST(NULL AS NVARCHAR(20)) AS payment_status,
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
                        CAST(NULL AS NVARCHAR(20)) AS payment_status,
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
                        division_id, division_name, row_level, document_date DESC, document_number DESC, document_id DESC, item_primary_id ASC, category_name, item_name ) AS rows_order,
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


                ' Runs the statement just stored in Sql and returns all four row levels in
                ' rows_order order. Because ROW_NUMBER sorts by division_id and then row_level,
                ' each division's subtotal comes after its items.
                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' The grid is cleared and then one grid row is added per DataTable row, so the
                ' grid index and iRow stay equal through the loop.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    Dim countRow As Integer = 0
                    ' Subtotal and grand-total rows put their label in column 10, which item rows
                    ' use for the item name.
                    Dim TotalColumn As Integer = 10
                    For iRow As Integer = 0 To dt.Rows.Count - 1 Step 1
                        Dim colButton As New DataGridViewTextBoxCell()
                        .Rows.Add()
                        .Rows(iRow).Height = 28

                        ' Row level 1 is an item row, 2 is a division subtotal and 3 is the grand
                        ' total; only item rows fill the descriptive cells.
                        If dt.Rows(iRow)("row_level") = 1 Then

                            ' Each item row keeps its document number in the row's Tag as a
                            ' one-element tuple, including when column 6 is hidden.
                            .Rows(iRow).Tag = Tuple.Create(Of String)(dt.Rows(iRow)("document_number").ToString())

                            ' countRow counts only item rows, so the numbering continues across
                            ' subtotal rows. For example, two items, then a subtotal, then another
                            ' item give the numbers 1, 2 and 4.
                            countRow += 1
                            .Rows(iRow).Cells(1).Value = countRow
                            .Rows(iRow).Cells(2).Value = dt.Rows(iRow)("supplier_name").ToString()
                            .Rows(iRow).Cells(3).Value = dt.Rows(iRow)("division_name").ToString
                            .Rows(iRow).Cells(4).Value = dt.Rows(iRow)("category_name").ToString
                            .Rows(iRow).Cells(5).Value = dt.Rows(iRow)("document_dateTH").ToString
                            .Rows(iRow).Cells(6).Value = dt.Rows(iRow)("document_number").ToString
                            .Rows(iRow).Cells(6).Style.ForeColor = Color.Blue

                            ' The type cell starts blue and both cells turn green for cash rows.
                            ' The status cell starts red, and a paid status turns both cells
                            ' green. The result is that cash rows and paid credit rows are green,
                            ' while unpaid credit rows show a blue type and a red status.
                            Dim valueSet As String = dt.Rows(iRow)("source_type").ToString
                            .Rows(iRow).Cells(7).Value = valueSet
                            .Rows(iRow).Cells(7).Style.ForeColor = Color.Blue
                            If valueSet = "เงินสด" Then
                                .Rows(iRow).Cells(7).Style.ForeColor = Color.Green
                                .Rows(iRow).Cells(8).Style.ForeColor = Color.Green
                            End If


                            Dim valueSet_b As String = dt.Rows(iRow)("payment_status").ToString
                            .Rows(iRow).Cells(8).Value = valueSet_b
                            .Rows(iRow).Cells(8).Style.ForeColor = Color.Red
                            If valueSet_b = "ชำระแล้ว" Then
                                .Rows(iRow).Cells(7).Style.ForeColor = Color.Green
                                .Rows(iRow).Cells(8).Style.ForeColor = Color.Green
                            End If

                            .Rows(iRow).Cells(9).Value = dt.Rows(iRow)("item_code").ToString
                            .Rows(iRow).Cells(10).Value = dt.Rows(iRow)("item_name").ToString
                            .Rows(iRow).Cells(11).Value = dt.Rows(iRow)("item_unit").ToString

                            ' Unit price is written only for item rows, because the subtotal and
                            ' total levels select NULL for it.
                            .Rows(iRow).Cells(13).Value = SafeToDoubleString(dt.Rows(iRow)("unit_price"), "#,##0.00")

                            .Rows(iRow).Cells(17).Value = dt.Rows(iRow)("remark").ToString

                        ElseIf dt.Rows(iRow)("row_level") = 2 Then
                            .Rows(iRow).Height = 24

                            ' The subtotal label wraps item_name, which the query fills with the
                            ' division name for level 2 rows.
                            .Rows(iRow).Cells(TotalColumn).Value = "รวม (" & dt.Rows(iRow)("item_name").ToString & ")"
                            .Rows(iRow).Cells(TotalColumn).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For col As Integer = 0 To .Columns.Count - 1
                                .Rows(iRow).Cells(col).Style.BackColor = Color.LightGray
                            Next


                        ElseIf dt.Rows(iRow)("row_level") = 3 Then
                            .Rows(iRow).Height = 24

                            ' The grand-total row gets a bold font in every cell as well as the
                            ' grey background used for subtotals.
                            .Rows(iRow).Cells(TotalColumn).Value = "รวมทั้งหมด "
                            .Rows(iRow).Cells(TotalColumn).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For col As Integer = 0 To .Columns.Count - 1
                                .Rows(iRow).Cells(col).Style.BackColor = Color.LightGray
                                .Rows(iRow).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' These amount cells are filled for every row level. The query applies
                        ' ISNULL to quantity at each level, and the direct CDbl conversion depends
                        ' on that.
                        .Rows(iRow).Cells(16).Style.ForeColor = Color.Blue
                        .Rows(iRow).Cells(12).Value = CDbl(dt.Rows(iRow)("quantity")).ToString("#,##0.00")

                        .Rows(iRow).Cells(14).Value = SafeToDoubleString(dt.Rows(iRow)("total_price"), "#,##0.00")
                        .Rows(iRow).Cells(15).Value = SafeToDoubleString(dt.Rows(iRow)("unit_discount"), "#,##0.00")
                        .Rows(iRow).Cells(16).Value = SafeToDoubleString(dt.Rows(iRow)("total_price_grand"), "#,##0.00")

                    Next
                End If

                ' Scrolls to the last row and selects only that row, which leaves the view at the
                ' end of the report.
                If .Rows.Count > 0 Then
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If

            End With

            ' The flag is cleared only when every step has finished without an exception, so the
            ' next activation searches normally.
            searchFailed = False
        Catch ex As Exception
            ' The flag stays set while the error message is shown, so the activation that follows
            ' when the message box closes does not run the search again.
            searchFailed = True
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' The cursor is reset after the Try block, so it returns to normal after both success and
        ' failure.
        Cursor.Current = Cursors.Default
    End Sub

End Class
