' Lists cash payment bills for a date range, optionally narrowed by supplier and division, in a
' grid that mixes bill rows with monthly subtotal rows and one grand-total row, and opens a chosen
' bill for printing or editing. Search_Data_To_DataGridView1 runs on every activation of the form,
' on the search and reset buttons, and when the user changes the division. It runs one SQL query
' in which each row has a Rows_order of 1 (bill), 2 (month subtotal) or 3 (grand total), and it
' formats each grid row by that kind. Clicking a bill row stores its id and number in shared
' fields, which the print and edit menu items then read, so a row must be clicked before those
' items act on it. The edit path fills the shared frm_cash_create form from the header and item
' tables and then shows it as a dialog.
Imports System.ComponentModel

Public Class frm_cash_bill_list
    ''' <summary>
    ''' Id and number of the bill row last clicked in DataGridView1. A click on a subtotal or total
    ''' row sets both to Nothing. The print and edit handlers read them.
    ''' </summary>
    Dim cash_id, cash_number As String
    ''' <summary>
    ''' Read and reset by the Activated handler, so that after a failed search exactly one
    ''' activation passes without searching.
    ''' </summary>
    Private searchFailed As Boolean = False
    Private Sub frm_cash_bill_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' The query fills the division list first and the all-divisions entry is added after it,
        ' so that entry comes last. Choosing it drops the division condition from the search.
        M_cd.Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"
        ' The default range is the current calendar month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Freezing columns 0 and 1 keeps them in view while the user scrolls sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
            ' Header sorting is turned off because the query sets the row order (bills, then their
            ' month subtotal, then the grand total), and a sort would break up those groups.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            ' Users may still drag columns into a new order. The cell writes below use column
            ' indexes, not display positions, so they are unaffected.
            .AllowUserToOrderColumns = True
        End With
        txt_suppiler_Name.ReadOnly = True
    End Sub
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated also fires when a modal dialog opened from here closes, such as the supplier
        ' picker or frm_cash_create, so the list is reloaded after each one. After a failed
        ' search, one activation skips the reload.
        If searchFailed Then
            searchFailed = False
            Return
        End If
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' The supplier text box is read-only, so its value changes only through code such as this
        ' modal picker or the reset button.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ใบชำระเงินสด"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Only the supplier filter is reset. The dates and the division keep their current values.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' The Focused check limits searches to changes the user makes. The Text assignment in Load
        ' does not start one.
        If combo_division_name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' Prepares the shared create form for a new bill before showing it modally. The list then
        ' reloads through Activated when the dialog closes.
        With frm_cash_create
            .Clear_TextBox()
            ' The bill number can be typed for a new bill. The edit path disables this box.
            .Txt_bill_Number.Enabled = True
            M_cd.Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tbl_account ORDER BY FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_create_by)
            ' The logged-in user's name is added after the names from the query and is chosen as
            ' the default creator.
            .Combo_create_by.Items.Add(M_permiss.Login_Fullname)
            .Combo_create_by.Text = M_permiss.Login_Fullname
            .ShowDialog()
        End With
    End Sub
    Friend Sub Search_Data_To_DataGridView1()
        Try
            searchFailed = True ' Set until the search ends without an error, so an activation from an error message does not search again.
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Both dates pass through the same helper, and the date condition is always
                ' present. The supplier and division conditions are added only when their field is
                ' not the all entry, with single quotes doubled inside the literal.
                Dim whereClause As String = "cash_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then whereClause &= " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
                If combo_division_name.Text <> "ทั้งหมด" Then whereClause &= " AND division_name = '" & combo_division_name.Text.Replace("'", "''") & "'"
                ' BillItemTotal adds up, per bill, the quantity, the line amounts (quantity times
                ' unit price) and the item discounts. BillMain joins these to the header, supplier
                ' and division tables and applies the filter, so a bill with no items shows zeros.
                ' MonthlySummary adds one row per year and month, and TotalSummary adds one row
                ' over everything. Example: items 2×50 and 1×100 with item discounts of 10 and a
                ' header discount of 5 give total_price 200, total_discount 15 and
                ' amount_after_discount 185.
                M_cd.Sql = String.Format("
                     WITH 
                    BillItemTotal AS ( 
	                    SELECT 
		                    cash_id,
		                    SUM(quantity) AS total_Qty,
		                    SUM(quantity * unit_price) AS total_price,
		                    SUM(unit_discount) AS discount_item
	                    FROM tbl_cash_item
	                    GROUP BY cash_id
                    ),

                    BillMain AS (
	                    SELECT 
		                    FORMAT(cash.cash_date, 'dd MMM yy', 'TH') AS cash_dateTH,
		                    di.division_name,
		                    cash.cash_id,
		                    cash.cash_number,
		                    cash.cash_date,
		                    cash.created_by,
		                    cash.supplier_id,
		                    cash.remark,
		                    cash.created_at,
		                    sp.supplier_name,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
		                    CAST(ISNULL(i.total_price, 0) AS DECIMAL(18,2)) AS total_price,
		                    CAST((ISNULL(i.total_price, 0)) AS DECIMAL(18,2)) AS total_before_discount,
		                    CAST(ISNULL(i.discount_item, 0) AS DECIMAL(18,2)) AS discount_item,
		                    CAST(ISNULL(cash.discount_amount, 0) AS DECIMAL(18,2)) AS discount_header,
		                    CAST((ISNULL(i.discount_item, 0) + ISNULL(cash.discount_amount, 0)) AS DECIMAL(18,2)) AS total_discount,
		                    CAST(
			                    (ISNULL(i.total_price, 0) - 
			                    (ISNULL(i.discount_item, 0) + ISNULL(cash.discount_amount, 0)))
		                    AS DECIMAL(18,2)) AS amount_after_discount,
		                    cash.vat_type,
		                    cash.vat_percent,
		                    cash.vat_amount,
		                    cash.total_amount AS grand_total,
							cash.withholding_percen,
							cash.withholding_amount,
							cash.total_after_withholding,
		                    CAST(FORMAT(cash.cash_date, 'yyyy-MM-01') AS DATE) AS group_month,
		                    1 AS Rows_order
	                    FROM tbl_cash_Header cash
	                    LEFT JOIN tbl_supplier sp ON cash.supplier_id = sp.supplier_id
	                    LEFT JOIN BillItemTotal i ON cash.cash_id = i.cash_id
	                    LEFT JOIN tbl_division di ON cash.division_id = di.division_id
	                    WHERE {0}
                    ),

                    MonthlySummary AS (
	                    SELECT 
		                    FORMAT(MIN(cash_date), 'MMM yy', 'TH') AS cash_dateTH,
		                    NULL AS division_name,
		                    NULL AS cash_id,
		                    NULL AS cash_number,
		                    MIN(cash_date) AS cash_date, -- ใช้สำหรับ ORDER BY
		                    NULL AS created_by,
		                    NULL AS supplier_id,
		                    NULL AS remark,
		                    NULL AS created_at,
		                    NULL AS supplier_name,
		                    SUM(total_Qty) AS total_Qty,
		                    SUM(total_price) AS total_price,
		                    SUM(total_before_discount) AS total_before_discount,
		                    SUM(discount_item) AS discount_item,
		                    SUM(discount_header) AS discount_header,
		                    SUM(total_discount) AS total_discount,
		                    SUM(amount_after_discount) AS amount_after_discount,
		                    NULL AS vat_type,
		                    NULL AS vat_percent,
		                    SUM(vat_amount) AS vat_amount,
		                    SUM(grand_total) AS grand_total,
							NULL AS withholding_percen,
							SUM(withholding_amount) AS withholding_amount,
							SUM(total_after_withholding) AS total_after_withholding,
		                    CAST(FORMAT(MIN(cash_date), 'yyyy-MM-01') AS DATE) AS group_month,
		                    2 AS Rows_order
	                    FROM BillMain
	                    GROUP BY YEAR(cash_date), MONTH(cash_date)
                    ),

                    TotalSummary AS (
	                    SELECT 
		                    NULL AS cash_dateTH,
		                    NULL AS division_name,
		                    NULL AS cash_id,
		                    NULL AS cash_number,
		                    NULL AS cash_date,
		                    NULL AS created_by,
		                    NULL AS supplier_id,
		                    NULL AS remark,
		                    NULL AS created_at,
		                    NULL AS supplier_name,
		                    ISNULL(SUM(total_Qty), 0) AS total_Qty,
		                    ISNULL(SUM(total_price), 0) AS total_price,
		                    ISNULL(SUM(total_before_discount), 0) AS total_before_discount,
		                    ISNULL(SUM(discount_item), 0) AS discount_item,
		                    ISNULL(SUM(discount_header), 0) AS discount_header,
		                    ISNULL(SUM(total_discount), 0) AS total_discount,
		                    ISNULL(SUM(amount_after_discount), 0) AS amount_after_discount,
		                    NULL AS vat_type,
		                    NULL AS vat_percent,
		                    ISNULL(SUM(vat_amount), 0) AS vat_amount,
		                    ISNULL(SUM(grand_total), 0) AS grand_total,
							NULL AS withholding_percen,
							SUM(withholding_amount) AS withholding_amount,
							SUM(total_after_withholding) AS total_after_withholding,
		                    NULL AS group_month,
		                    3 AS Rows_order
	                    FROM BillMain
                    )

                    SELECT * FROM (
	                    SELECT * FROM BillMain
	                    UNION ALL
	                    SELECT * FROM MonthlySummary
	                    UNION ALL
	                    SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY CASE WHEN Rows_order = 3 THEN 1 ELSE 0 END, group_month DESC, Rows_order, cash_number DESC, cash_id DESC
                    ", whereClause)

                ' Because of the ORDER BY, rows come back newest month first. Each month's bills
                ' (highest number first) are followed by that month's subtotal, and the grand
                ' total comes last. TotalSummary has no GROUP BY, so it returns one row even when
                ' no bill matches.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' NO counts bill rows only, so subtotal and total rows get no sequence number.
                Dim NO As Integer = 0
                Dim rowNo As Integer
                ' The grid is cleared and then one row is added per table row, so grid index ind
                ' always matches table index ind.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For ind As Integer = 0 To dt.Rows.Count - 1
                        Dim hiddenCell As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(ind).Height = 28
                        If dt.Rows(ind)("Rows_order") = 1 Then
                            ' Only bill rows get a Tag. CellClick uses a missing Tag to recognise
                            ' subtotal and total rows.
                            .Rows(ind).Tag = Tuple.Create(dt.Rows(ind)("cash_id").ToString(), dt.Rows(ind)("cash_number").ToString())
                            NO += 1
                            .Rows(ind).Cells(1).Value = NO
                            .Rows(ind).Cells(2).Value = dt.Rows(ind)("supplier_name").ToString
                            .Rows(ind).Cells(3).Value = dt.Rows(ind)("division_name").ToString
                            .Rows(ind).Cells(4).Value = dt.Rows(ind)("cash_dateTH").ToString
                            .Rows(ind).Cells(5).Value = dt.Rows(ind)("cash_number").ToString
                            .Rows(ind).Cells(5).Style.ForeColor = Color.Blue

                            ' The withholding percent and amount are grey when the percent is 0
                            ' and black when it is above 0. For example, a value of 3 shows as
                            ' "3.00 %" in black.
                            Dim withholdingValue As Double = CDbl(dt.Rows(ind)("withholding_percen"))
                            .Rows(ind).Cells(11).Value = M_gn.SafeToDoubleString(withholdingValue, "#,##0.00") & " %"
                            .Rows(ind).Cells(11).Style.ForeColor = Color.Gray
                            .Rows(ind).Cells(12).Style.ForeColor = Color.Gray
                            If withholdingValue > 0 Then
                                .Rows(ind).Cells(11).Style.ForeColor = Color.Black
                                .Rows(ind).Cells(12).Style.ForeColor = Color.Black
                            End If

                            .Rows(ind).Cells(14).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("vat_percent"), "#,##0.00") & " %"
                            .Rows(ind).Cells(17).Value = dt.Rows(ind)("remark").ToString
                        Else
                            ' Subtotal and total rows are slightly shorter and shaded grey across
                            ' every column, with their label placed in the bill-number column.
                            If dt.Rows(ind)("Rows_order") = 2 Then
                                .Rows(ind).Height = 24
                                hiddenCell.Value = ""
                                ' Cell 0 is replaced with an empty text cell so summary rows show
                                ' nothing there. If the row then holds more cells than the grid
                                ' has columns, the cell at index 1 is removed.
                                .Rows(ind).Cells(0) = hiddenCell : If .Rows(ind).Cells.Count > .Rows(ind).DataGridView.ColumnCount Then .Rows(ind).Cells.RemoveAt(1)
                                rowNo = 5
                                ' The label wraps the month text that the query formats as 'MMM
                                ' yy' in the TH culture.
                                .Rows(ind).Cells(rowNo).Value = "รวม (" & dt.Rows(ind)("cash_dateTH").ToString & ")"
                                .Rows(ind).Cells(rowNo).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                                For c As Integer = 0 To .Columns.Count - 1
                                    .Rows(ind).Cells(c).Style.BackColor = Color.LightGray
                                Next
                            ElseIf dt.Rows(ind)("Rows_order") = 3 Then
                                .Rows(ind).Height = 24
                                hiddenCell.Value = ""
                                .Rows(ind).Cells(0) = hiddenCell : If .Rows(ind).Cells.Count > .Rows(ind).DataGridView.ColumnCount Then .Rows(ind).Cells.RemoveAt(1)
                                rowNo = 5
                                ' Only the grand-total row is also drawn in bold.
                                .Rows(ind).Cells(rowNo).Value = "รวมทั้งหมด "
                                .Rows(ind).Cells(rowNo).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                                For c As Integer = 0 To .Columns.Count - 1
                                    .Rows(ind).Cells(c).Style.BackColor = Color.LightGray
                                    .Rows(ind).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                Next
                            End If
                        End If
                        ' The amount columns are filled for all three row kinds, because the query
                        ' gives subtotal and total rows the same column names. Quantity uses three
                        ' decimals, so 1234.5 shows as "1,234.500".
                        .Rows(ind).Cells(6).Value = CDbl(dt.Rows(ind)("total_Qty")).ToString("#,##0.000")
                        .Rows(ind).Cells(7).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("total_price"), "#,##0.00")
                        .Rows(ind).Cells(8).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("discount_item"), "#,##0.00")
                        .Rows(ind).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("discount_header"), "#,##0.00")
                        .Rows(ind).Cells(10).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("amount_after_discount"), "#,##0.00")
                        .Rows(ind).Cells(10).Style.ForeColor = Color.Blue

                        .Rows(ind).Cells(12).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("withholding_amount"), "#,##0.00")
                        .Rows(ind).Cells(13).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("total_after_withholding"), "#,##0.00")
                        .Rows(ind).Cells(15).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("vat_amount"), "#,##0.00")
                        .Rows(ind).Cells(16).Value = M_gn.SafeToDoubleString(dt.Rows(ind)("grand_total"), "#,##0.00")
                        .Rows(ind).Cells(16).Style.ForeColor = Color.Blue
                    Next
                End If
                ' Scrolls to and selects the last row, which is the grand total because of the
                ' query order.
                If .Rows.Count > 0 Then
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If
            End With
            ' Reached only when the whole fill succeeds, so the next activation will search again.
            searchFailed = False
        Catch ex As Exception
            ' Lets the activation caused by closing the message skip one search rather than repeat
            ' the failing query.
            searchFailed = True
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after both the success path and the error path.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim grid As DataGridViewRow = .Rows(e.RowIndex)
                ' A Tag is present only on bill rows, so clicking a summary row clears the stored
                ' id and number.
                If grid.Tag IsNot Nothing Then
                    Dim cash_id_number = DirectCast(grid.Tag, Tuple(Of String, String))
                    cash_id = cash_id_number.Item1
                    cash_number = cash_id_number.Item2
                    ' The menu opens only from the "..." column and only on bill rows, at the
                    ' current mouse position.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim clickPosition As System.Drawing.Point = New System.Drawing.Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
                        ContextMenuStrip1.Show(clickPosition)
                    End If
                Else
                    cash_id = Nothing
                    cash_number = Nothing
                End If
            End If
        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Edit starts disabled with the restricted label and is enabled only when the user holds
        ' permission chk_33. This check runs each time the menu opens.
        Btn_Edit.Enabled = False
        Btn_Edit.Text = "2. แก้ไขใบชำระเงินสด(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_33") Then
            Btn_Edit.Text = "2. แก้ไขใบชำระเงินสด"
            Btn_Edit.Enabled = True
        End If
    End Sub
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Prints the bill whose id the last row click stored.
        M_bil.Fuc_Print_Preview_bill_cash(cash_id)
    End Sub
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_cash_create
            ' Loads the header of the last clicked bill by cash_id, with quotes doubled in the
            ' literal. The result holds at most the rows matching that id, and only the first is
            ' used.
            M_cd.Sql = String.Format("
             SELECT 
		        
				di.division_id,
		        di.division_name,
                sp.supplier_name,
                cash.cash_date,
		        cash.cash_id,
		        cash.cash_number,
		        cash.cash_date,
		        cash.created_by,
		        cash.supplier_id,
		        cash.remark,
		        cash.created_at, 
                cash.discount_amount,
		        cash.vat_type,
		        cash.vat_percent,
		        cash.vat_amount,
		        cash.total_amount AS grand_total,
				cash.withholding_percen,
				cash.withholding_amount,
				cash.total_after_withholding
	        FROM tbl_cash_Header cash
	        LEFT JOIN tbl_supplier sp ON cash.supplier_id = sp.supplier_id
	        LEFT JOIN tbl_division di ON cash.division_id = di.division_id
            Where cash_id='" & Replace(cash_id, "'", "''") & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            If dt.Rows.Count > 0 Then
                ' The id fields are set directly on the create form, next to the visible text
                ' boxes.
                .header_id = dt.Rows(0)("cash_id").ToString()
                .division_id = dt.Rows(0)("division_id").ToString
                .txt_division_name.Text = dt.Rows(0)("division_name").ToString
                .supplier_id = dt.Rows(0)("supplier_id").ToString
                .Txt_bill_Number.Text = dt.Rows(0)("cash_number").ToString
                ' The date goes through its string form before it is converted to a Date.
                .DateTimePicker1_cash.Value = CDate(dt.Rows(0)("cash_date").ToString)
                .txt_discountAmount.Text = dt.Rows(0)("discount_amount").ToString
                ' vat_type is read as a Boolean flag for the VAT-included check box.
                .chk_vatType_include.Checked = CBool(dt.Rows(0)("vat_type"))
                .txt_vat_percent.Text = dt.Rows(0)("vat_percent").ToString & " %"
                .Txt_Remark.Text = dt.Rows(0)("remark").ToString
                .txt_withholding_percent.Text = dt.Rows(0)("withholding_percen").ToString & " %"
                .chk_withholding.Checked = False
                ' The withholding check box is ticked only when the stored percent is above 0.
                If dt.Rows(0)("withholding_percen") > 0 Then
                    .chk_withholding.Checked = True
                End If
                .ShowName_suppiler()
                ' The creator list is rebuilt as in the new-bill path. The final Text assignment
                ' replaces the login default with the stored creator.
                M_cd.Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tbl_account ORDER BY FullName"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_create_by)
                .Combo_create_by.Items.Add(M_permiss.Login_Fullname)
                .Combo_create_by.Text = M_permiss.Login_Fullname
                .Combo_create_by.Text = dt.Rows(0)("created_by").ToString

                ' Loads the bill's item lines. The inner join returns no rows for a bill without
                ' items, which leaves the item grid empty.
                M_cd.Sql = String.Format("
                SELECT 
					ch.cash_id,
	                i.quantity, 
	                i.unit_price,
					i.category_id,
	                i.unit_discount,
					i.remark,
					ei.item_id,
					ei.item_code,
				    ei.item_name,
                    ei.item_unit
                FROM tbl_cash_Header ch
                INNER JOIN tbl_cash_item i ON ch.cash_id=i.cash_id
			    LEFT JOIN tbl_expense_category_item ei ON i.item_id = ei.item_id
                Where ch.cash_id='" & Replace(cash_id, "'", "''") & "'")
                Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable()
                With .DataGridView1_insert_cash
                    ' Rows are cleared and then added one per item, so grid index r matches table
                    ' index r. Columns 0 and 3 are left unset here.
                    .Rows.Clear()
                    If dt1.Rows.Count > 0 Then
                        For r As Integer = 0 To dt1.Rows.Count - 1
                            .Rows.Add()
                            .Rows(r).Height = 28
                            .Rows(r).Cells(1).Value = dt1.Rows(r)("category_id").ToString
                            .Rows(r).Cells(2).Value = dt1.Rows(r)("item_id").ToString
                            .Rows(r).Cells(4).Value = dt1.Rows(r)("item_code").ToString
                            .Rows(r).Cells(5).Value = dt1.Rows(r)("item_name").ToString
                            .Rows(r).Cells(6).Value = dt1.Rows(r)("remark").ToString
                            .Rows(r).Cells(7).Value = dt1.Rows(r)("item_unit").ToString
                            ' Quantity uses two decimals in this grid, where the list uses three.
                            .Rows(r).Cells(8).Value = CDbl(dt1.Rows(r)("quantity")).ToString("#,##0.00")
                            .Rows(r).Cells(9).Value = M_gn.SafeToDoubleString(dt1.Rows(r)("unit_price"), "#,##0.00")
                            .Rows(r).Cells(10).Value = M_gn.SafeToDoubleString(dt1.Rows(r)("unit_discount"), "#,##0.00")
                        Next
                    End If
                End With
                ' The bill number is locked in edit mode. The new-bill path enables it again.
                .Txt_bill_Number.Enabled = False
                ' These two form methods run only after the item rows are in place.
                .Rows_level()
                .CalculateTotal()
                ' The red save text marks the form as editing an existing bill rather than
                ' creating one.
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .ShowDialog()
            Else
                ' Shown when no header matches the stored id, for example when the last click was
                ' on a summary row.
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End With
    End Sub
End Class
