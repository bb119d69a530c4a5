' Lists purchase-order item lines in a grid, filtered by PO date range, free-text search,
' supplier, division and expense category, with a subtotal row per division and one grand-total
' row. Load fills the two filter combos, sets the date range to the current month and prepares the
' grid, and the search then runs on each form activation. Every filter control leads to
' Search_Data_To_DataGridView1, which builds one SQL statement in the shared sql variable, fetches
' a DataTable and copies it row by row into the unbound grid. The lastSearchFailed flag links the
' search's error path to the Activated handler.
Imports System.ComponentModel
Public Class frm_PO_detail
    Private lastSearchFailed As Boolean = False
    Private Sub frm_PO_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        SetSearchPlaceholder(txt_search, "ค้นหา")

        ' sql is assigned before each fill call, which takes no query argument, so this assignment
        ' and the call below must stay in this order.
        sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        cmd_excuteComboBoxAndListBox(combo_division_name)
        ' The sentinel entry is added after the fill, so it comes after the queried names; the
        ' search treats this exact text as "no filter".
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"

        sql = "select TOP(100) category_name from tbl_expense_category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(combo_category)
        combo_category.Items.Add("ทั้งหมด")
        combo_category.Text = "ทั้งหมด"


        ' The default range runs from the first to the last day of the current month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            'ล็อคหัว'
            .Columns(0).Visible = False
            ' Column 1 holds the running line number, which stays in view while scrolling
            ' sideways.
            .Columns(1).Frozen = True

            'SORT'
            For Each col As DataGridViewColumn In .Columns
                ' User sorting would scatter the division subtotal and grand-total rows away from
                ' the item lines they sum, so every column is made not sortable.
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            'ย้ายตำแหน่ง Column ได้'
            .AllowUserToOrderColumns = True

        End With

        ' The supplier name can only be changed by code, such as btn_reset, never by typing.
        txt_suppiler_Name.ReadOnly = True

    End Sub
    ''' <summary>
    ''' The search runs again whenever the form is activated, except the activation right after the
    ''' error box of a failed search. This includes returning from the supplier dialog.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Without this flag, closing the error box re-activates the form, the failing search runs
        ' again and another error box opens.
        If lastSearchFailed Then
            lastSearchFailed = False
        Else
            Call Search_Data_To_DataGridView1()
        End If

    End Sub

    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' The dialog is modal; the grid is refreshed by the Activated handler when focus comes
        ' back, not by this method.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอืยดสั่งซื้อ"
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Only the supplier filter is cleared; the dates, search text and combos keep their
        ' values.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' The Focused check limits searching to user selections, so setting Text in code, as Load
        ' does, does not start a query.
        If combo_division_name.Focused Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If combo_category.Focused Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled keeps the Enter key from being processed further by the text
            ' box.
            e.Handled = True
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data_To_DataGridView1()
    End Sub
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Both dates become strings placed directly in the SQL text, and BETWEEN includes
                ' both ends.
                Dim dtpFirst As String = GetdateStart(DateTimePicker1.Value)
                Dim dtpNext As String = GetdateStart(DateTimePicker2.Value)
                ' Single quotes are doubled so the term stays inside the quoted LIKE literals; for
                ' example a'b becomes a''b.
                Dim strSearch As String = Replace(GetSearchText(txt_search, "ค้นหา"), "'", "''")

                ' The term must match at least one of four columns. With an empty term, '%%' still
                ' needs a non-NULL value, so a line whose four columns are all NULL is dropped.
                Dim where As String = $"po_date BETWEEN '{dtpFirst}' AND '{dtpNext}' AND (division_name LIKE '%{strSearch}%' OR category_name LIKE '%{strSearch}%' OR ei.item_code LIKE '%{strSearch}%' OR ei.item_name LIKE '%{strSearch}%')"

                ' Each further filter is ANDed only when its control does not hold the sentinel
                ' text.
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    where &= $" AND supplier_name = '{txt_suppiler_Name.Text.Replace("'", "''")}'"
                End If

                If combo_division_name.Text <> "ทั้งหมด" Then
                    where &= $" AND division_name = '{combo_division_name.Text.Replace("'", "''")}'"
                End If

                If combo_category.Text <> "ทั้งหมด" Then
                    where &= $" AND category_name = '{combo_category.Text.Replace("'", "''")}'"
                End If

                ' ref_id keeps the lowest GRN number per PO so each item line joins at most one
                ' GRN row. BillMain gives one row per PO item with total_price = quantity ×
                ' unit_price and total_priceNext = total_price − discount, e.g. 3 × 100 − 20 =
                ' 280. division_totals adds one Rows_order 2 row per division. TotalSummary has no
                ' GROUP BY, so it always returns exactly one row, even when nothing matches. Its
                ' division_id 9999 sorts it after any division with a lower id, and SQL Server
                ' sorts NULL division ids first.
                sql = $"
               WITH 
                ref_id AS (
                    SELECT 
                        po_id,
                        MIN(GRN_number) AS GRN_number 
                    FROM tbl_GRN_Header
                    GROUP BY po_id
                ),
                BillMain AS (
                    SELECT  
                        FORMAT(po_date, 'dd MMM yy', 'TH') AS po_dateTH,
                        FORMAT(approved_date, 'dd MMM yy', 'TH') AS approved_dateTH,
                        FORMAT(delivery_date, 'dd MMM yy', 'TH') AS delivery_dateTH,
                        po.po_id,  
                        po_number,
                        po_date,  
                        po_emName,   
                        po_status,  
                        ref.GRN_number,  
                        approved_by,  
                        sp.supplier_name,  
                        di.division_id,
                        di.division_name,
                        cat.category_name,   
                        ei.item_code, 
                        ei.item_name, 
                        ei.item_unit,   
                        poi.quantity,  
                        poi.unit_price,
						poi.quantity * poi.unit_price AS total_price,
                        poi.discount_amount,     
                        (poi.quantity * poi.unit_price) - poi.discount_amount AS total_priceNext,
                        NULL AS remark,
                        1 AS Rows_order  
                    FROM tbl_PO_Header po  
                    LEFT JOIN tbl_supplier sp ON po.po_supplier_id = sp.supplier_id  
                    INNER JOIN tbl_PO_item poi ON po.po_id = poi.po_id  
                    LEFT JOIN tbl_division di ON po.po_division_id = di.division_id
                    LEFT JOIN tbl_expense_category_item ei ON poi.item_id = ei.item_id
                    LEFT JOIN tbl_expense_category cat ON ei.category_id = cat.category_id
                    LEFT JOIN ref_id ref ON po.po_id = ref.po_id
                    WHERE {where}
                ),
                division_totals AS (
                    SELECT  
                        NULL AS po_dateTH,
                        NULL AS approved_dateTH,
                        NULL AS delivery_dateTH,
                        NULL AS po_id,
                        NULL AS po_number,
                        NULL AS po_date,
                        NULL AS po_emName,
                        NULL AS po_status,
                        NULL AS GRN_number,
                        NULL AS approved_by,
                        NULL AS supplier_name,
                        division_id,
                        MAX(division_name) AS division_name,
                        NULL AS category_name,
                        NULL AS item_code,
                        NULL AS item_name,
                        NULL AS item_unit,
                        ISNULL(SUM(quantity), 0) AS quantity,
                        NULL AS unit_price,
                        SUM(total_price) AS total_price,
						SUM(discount_amount) AS discount_amount,
                        ISNULL(SUM(total_priceNext), 0) AS total_priceNext,
                        NULL AS remark,
                        2 AS Rows_order
                    FROM BillMain
                    GROUP BY division_id
                ),
                TotalSummary AS (
                    SELECT  
                        NULL AS po_dateTH,
                        NULL AS approved_dateTH,
                        NULL AS delivery_dateTH,
                        NULL AS po_id,
                        NULL AS po_number,
                        NULL AS po_date,
                        NULL AS po_emName,
                        NULL AS po_status,
                        NULL AS GRN_number,
                        NULL AS approved_by,
                        NULL AS supplier_name,
                        9999 AS division_id, 
                        NULL AS division_name,
                        NULL AS category_name,
                        NULL AS item_code,
                        NULL AS item_name,
                        NULL AS item_unit,
                        ISNULL(SUM(quantity), 0) AS quantity,
                        NULL AS unit_price,
                        SUM(total_price) AS total_price,
						SUM(discount_amount) AS discount_amount,
                        ISNULL(SUM(total_priceNext), 0) AS total_priceNext,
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
                ORDER BY division_id, Rows_order, po_number DESC, po_id DESC, item_code ASC;
                    "
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The grid is unbound, so old rows are removed by hand before the new ones are
                ' added.
                .Rows.Clear()

                ' A successful query always holds at least the grand-total row, so this check
                ' passes whenever no exception was thrown.
                If dt.Rows.Count > 0 Then
                    Dim poCount As Integer = 0
                    ' Subtotal and total labels are written into column 10, the item-name column.
                    Dim Poindex As Integer = 10

                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim dgv1 As New DataGridViewTextBoxCell
                        ' After the Clear above, the row just added is at index i, which the lines
                        ' below rely on.
                        .Rows.Add()
                        .Rows(i).Height = 28

                        If dt.Rows(i)("Rows_order") = 1 Then

                            ' Only item rows get a Tag, a one-element Tuple holding the po_id as
                            ' text; subtotal and total rows keep Tag as Nothing.
                            .Rows(i).Tag = Tuple.Create(dt.Rows(i)("po_id").ToString())
                            ' The counter rises once per item line, not per PO, and is never reset
                            ' between divisions.
                            poCount += 1

                            .Rows(i).Cells(1).Value = poCount
                            .Rows(i).Cells(2).Value = dt.Rows(i)("supplier_name").ToString()
                            .Rows(i).Cells(3).Value = dt.Rows(i)("division_name").ToString()
                            .Rows(i).Cells(4).Value = dt.Rows(i)("category_name").ToString()
                            .Rows(i).Cells(5).Value = dt.Rows(i)("po_dateTH").ToString()
                            .Rows(i).Cells(6).Value = dt.Rows(i)("po_number").ToString()
                            .Rows(i).Cells(7).Value = dt.Rows(i)("delivery_dateTH").ToString()

                            Dim GRN_Number = dt.Rows(i)("GRN_number").ToString()
                            .Rows(i).Cells(8).Value = GRN_Number
                            ' A row is greyed only when it has a GRN number and the user holds the
                            ' "chk_34" permission.
                            If Not String.IsNullOrEmpty(GRN_Number) Then
                                If HasPermission("chk_34") = True Then
                                    For j As Integer = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                                    Next
                                End If
                            End If

                            .Rows(i).Cells(6).Style.ForeColor = Color.Blue '-เลขที่บิล

                            '✅จัดรุปแบบรายการ'
                            .Rows(i).Cells(9).Value = dt.Rows(i)("item_code").ToString()
                            .Rows(i).Cells(10).Value = dt.Rows(i)("item_name").ToString()
                            .Rows(i).Cells(11).Value = dt.Rows(i)("item_unit").ToString()

                            ' Unit price is shown only on item rows; the aggregate rows carry NULL
                            ' there.
                            .Rows(i).Cells(13).Value = SafeToDoubleString(dt.Rows(i)("unit_price"), "#,##0.00")

                        ElseIf dt.Rows(i)("Rows_order") = 2 Then

                            .Rows(i).Height = 24
                            ' A division with no name, such as lines with no division, gets a
                            ' label with nothing inside the parentheses.
                            .Rows(i).Cells(Poindex).Value = $"รวม ({dt.Rows(i)("division_name").ToString()})"
                            .Rows(i).Cells(Poindex).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            ' The grey background marks subtotal rows across every column, not
                            ' just the label cell.
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            Next

                        ElseIf dt.Rows(i)("Rows_order") = 3 Then

                            .Rows(i).Height = 24
                            ' The grand-total row also gets a bold font in every cell, which sets
                            ' it apart from the division subtotals.
                            .Rows(i).Cells(Poindex).Value = $"รวมทั้งหมด "
                            .Rows(i).Cells(Poindex).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next

                        End If

                        '✅จัดรุปแบบจำนวน'
                        .Rows(i).Cells(12).Value = CDbl(dt.Rows(i)("quantity")).ToString("#,##0.000")
                        ' Discount and line totals go through SafeToDoubleString, since the
                        ' aggregate sums of total_price and discount_amount are not wrapped in
                        ' ISNULL.
                        .Rows(i).Cells(14).Value = SafeToDoubleString(dt.Rows(i)("total_price"), "#,##0.00")

                        .Rows(i).Cells(15).Value = SafeToDoubleString(dt.Rows(i)("discount_amount"), "#,##0.00")

                        .Rows(i).Cells(16).Value = SafeToDoubleString(dt.Rows(i)("total_priceNext"), "#,##0.00")
                        .Rows(i).Cells(16).Style.ForeColor = Color.Blue

                    Next
                End If

                ' The view jumps to the last row, the grand total, and selects only that row.
                If .Rows.Count > 0 Then
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True 'เลือกแถวล่างสุด
                End If

            End With
            ' Clearing the flag on success lets the next activation search again.
            lastSearchFailed = False

        Catch ex As Exception
            ' Setting the flag makes the Activated event raised when the message box closes skip
            ' one search.
            lastSearchFailed = True
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This reset sits after the Try block, so the cursor is restored on both success and
        ' failure.
        Cursor.Current = Cursors.Default
    End Sub
End Class
