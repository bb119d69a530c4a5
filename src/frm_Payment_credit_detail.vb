''' <summary>
''' Lists supplier credit payments in a grid, one row per payment item, followed by one subtotal row
''' per month and a single grand-total row, all produced by one SQL query. Filters come from the two
''' date pickers, the search box, the status combo and the supplier box. Every trigger (activation,
''' a focused status change, the Enter key, and the search and reset buttons) calls
''' Search_Data_To_DataGridView1, which builds the WHERE text, runs the query and repaints the grid.
''' The skip_next_activated flag is shared by the Activated handler and the search. It stops an
''' activation from starting a search while one is running, and stops the search repeating after a
''' failure. Load has to run first, because it sets up the combo, the placeholder, the dates and the
''' grid layout that the search reads.
''' </summary>
Public Class frm_Payment_credit_detail
    ''' <summary>
    ''' Set to True by the Activated handler just before it searches. The search sets it back to
    ''' False on success and leaves it True on error, so after a failure, activations stop
    ''' re-querying until another trigger searches successfully.
    ''' </summary>
    Private skip_next_activated As Boolean = False

    Private Sub frm_Payment_credit_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        '=======================ค่าเริ่มต้น combo Status =================
        combo_Status.Items.Clear()
        ' The first three items are compared literally with payment_status in the query, so their
        ' text has to match the stored values exactly.
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ชำระแล้ว")
        ' The last item is the one the search treats as "no status filter". It is also compared
        ' against txt_suppiler_Name with the same text, so the two strings must stay identical.
        combo_Status.Items.Add("ทั้งหมด")
        ' Setting Text here raises SelectedIndexChanged, but that handler only searches when the
        ' combo has focus, so loading does not start a query.
        combo_Status.Text = "ทั้งหมด"

        '============================================
        M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")

        '============================================
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        ' The default range is the current month, taken from Today. Both picker values are passed
        ' through M_gn.GetdateStart before they go into the BETWEEN clause.
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        '========= ตั้งค่าการแสดงผลของแกริดวิว =========
        With DataGridView1

            'อักษรภายในตาราง
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            'อักษรหัวตาราง
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' หัวคอลัมน์: จัดกลาง
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 is hidden and is later overwritten with an empty cell on summary rows.
            ' Column 1 holds the running number and stays frozen in view while the grid scrolls
            ' sideways.
            .Columns(0).Visible = False
            .Columns(1).Frozen = True
            For Each column As DataGridViewColumn In .Columns
                ' Sorting is turned off because the detail, monthly and total rows are placed in a
                ' fixed order by the query. A column sort would separate the subtotals from the
                ' rows they sum.
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With

        '============================================
        txt_suppiler_Name.ReadOnly = True
        '============================================

    End Sub

    ''' <summary>
    ''' Runs on every activation, including when this form regains focus after the supplier dialog
    ''' closes. That refreshes the grid unless a search is already in progress or the last one
    ''' failed.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If skip_next_activated Then Exit Sub
        skip_next_activated = True
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        ' The focus check limits searching to changes the user makes, so programmatic changes such
        ' as the one in Load are ignored.
        If combo_Status.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' The shared default instance is shown modally with a title set for this screen. Once the
        ' dialog closes, the Activated handler runs the search if the flag allows it.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการชำระเครดิต"
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click

        ' Only the supplier filter is reset. The dates, the status and the search text keep their
        ' values for the search that follows.
        txt_suppiler_Name.Text = "ทั้งหมด"

        '============================================
        Search_Data_To_DataGridView1()
        '============================================

    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        'ตรวจสอบว่าปุ่มที่กดคือ Enter หรือไม่
        If e.KeyChar = Chr(Keys.Enter) Then
            ' ยกเลิกการกด Enter เพื่อไม่ให้เกิดการขึ้นบรรทัดใหม่
            e.Handled = True

            '============================================
            Search_Data_To_DataGridView1()
            '============================================

        End If
    End Sub

    Private Sub txt_search_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' The placeholder text must be the same string used in Load, in Leave and in
        ' GetSearchText. Otherwise the placeholder would be searched for as real text.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' A box left empty or holding only spaces gets the placeholder back, so the next search
        ' sees it as no search text.
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub


    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click

        '============================================
        Search_Data_To_DataGridView1()
        '============================================

    End Sub

    '================ ค้นหาข้อมูลแสดงในตาราง ========================
    Friend Sub Search_Data_To_DataGridView1()
        Try
            ' The cursor is restored after the Try block, so this holds on both the success path
            ' and the error path.
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                Dim search_txt As String = M_gn.GetSearchText(txt_search, "ค้นหา")
                If search_txt IsNot Nothing Then
                    ' Single quotes are doubled because the text is spliced directly into the SQL
                    ' string. If search_txt is Nothing, VB concatenation treats it as empty and
                    ' each pattern becomes '%%'.
                    search_txt = search_txt.Replace("'", "''")
                End If

                ' The free text is matched as a substring against five columns joined with OR, so
                ' one term finds payments, invoices, suppliers or references. For example, "INV"
                ' matches any row whose invoice_number contains it.
                Dim txt_sql As String = "payment_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
                (payment_number Like '%" & search_txt & "%' OR 
                invoice_number Like '%" & search_txt & "%' OR 
                invoice_no Like '%" & search_txt & "%' OR 
                supplier_name Like '%" & search_txt & "%' OR 
                payment_ref Like '%" & search_txt & "%')"

                '=============================================================
                If combo_Status.Text <> "ทั้งหมด" Then
                    ' This clause is added only when a specific status is chosen, and the combo
                    ' text is quote-escaped the same way as the search text.
                    txt_sql &= " AND payment_status = '" & combo_Status.Text.Replace("'", "''") & "'"
                End If

                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    ' The supplier filter is an exact equality on supplier_name, unlike the LIKE
                    ' match used by the search box.
                    txt_sql &= " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
                End If

                '============================================================================================

                M_cd.Sql = String.Format("
                    WITH 
                    BillMain AS (
                        SELECT 
                            sp.supplier_name,
                            sp.supplier_phone,
                            sp.supplier_add,
                            sp.supplier_taxid,
                            pm.payment_id,
                            pm.payment_number,
                            pm.payment_date,
                            FORMAT(pm.payment_date, 'dd MMM yy', 'th-TH') AS payment_dateTH,
                            pm.payment_method,
                            pm.bank_name,
                            pm.book_name,
                            pm.book_number,
                            pm.payment_ref,
                            pm.remark,
                            pm.created_by,
                            pm.payment_status,
                            pm.total_amount,
                            iv.invoice_number,
                            iv.invoice_no,
                            FORMAT(iv.invoice_date, 'dd MMM yy', 'th-TH') AS invoice_dateTH,
                            FORMAT(iv.due_date, 'dd MMM yy', 'th-TH') AS due_dateTH,
                            i.remark AS detail_remark,
                            i.amount_due,
                            i.amount_after_discount,
                            CAST(i.withholding_percen AS DECIMAL(18,0)) AS withholding_percen,
                            i.withholding_amount,				
                            i.total_after_withholding,
                            CAST(i.vat_percent AS DECIMAL(18,0)) AS vat_percent,
                            i.vat_amount,
                            i.total_vat_amount,
                            CAST((i.total_vat_amount - i.withholding_amount) AS DECIMAL(18,2)) AS paid_amount,
                            NULL AS group_month,
                            1 AS Rows_order
                        FROM tbl_payment_header pm
                        LEFT JOIN tbl_supplier sp ON pm.supplier_id = sp.supplier_id
                        LEFT JOIN tbl_payment_item i ON pm.payment_id=i.payment_id
                        LEFT JOIN tbl_invoice_Header_ap iv ON i.invoice_id=iv.invoice_id
	                    WHERE {0}
                    ), 

                    MonthlySummary AS (
                        SELECT  
                            NULL AS supplier_name,
                            NULL AS supplier_phone,
                            NULL AS supplier_add,
                            NULL AS supplier_taxid,
                            NULL AS payment_id,
                            NULL AS payment_number,
                            NULL AS payment_date,
                            FORMAT(MIN(payment_date), 'MMM yyyy', 'th-TH') AS payment_dateTH, -- ใช้เดือนเป็น label
                            NULL AS payment_method,
                            NULL AS bank_name,
                            NULL AS book_name,
                            NULL AS book_number,
                            NULL AS payment_ref,
                            N'สรุปประจำเดือน' AS remark,
                            NULL AS created_by,
                            NULL AS payment_status,
                            SUM(total_amount) AS total_amount,
                            NULL AS invoice_number,
                            NULL AS invoice_no,
                            NULL AS invoice_dateTH,
                            NULL AS due_dateTH,
                            NULL AS detail_remark,
                            SUM(amount_due) AS amount_due,
                            SUM(amount_after_discount) AS amount_after_discount,
                            NULL AS withholding_percen,
                            SUM(withholding_amount) AS withholding_amount,
                            SUM(total_after_withholding) AS total_after_withholding,
                            NULL AS vat_percent,
                            SUM(vat_amount) AS vat_amount,
                            SUM(total_vat_amount) AS total_vat_amount,
                            SUM(paid_amount) AS paid_amount,
                            CAST(FORMAT(MIN(payment_date), 'yyyy-MM-01') AS DATE) AS group_month,
                            2 AS Rows_order
                        FROM BillMain
                        GROUP BY YEAR(payment_date), MONTH(payment_date)
                    ), 

                    TotalSummary AS (
                        SELECT  
                            NULL AS supplier_name,
                            NULL AS supplier_phone,
                            NULL AS supplier_add,
                            NULL AS supplier_taxid,
                            NULL AS payment_id,
                            NULL AS payment_number,
                            NULL AS payment_date,
                            N'รวมทั้งหมด' AS payment_dateTH,
                            NULL AS payment_method,
                            NULL AS bank_name,
                            NULL AS book_name,
                            NULL AS book_number,
                            NULL AS payment_ref,
                            N'สรุปรวมทั้งหมด' AS remark,
                            NULL AS created_by,
                            NULL AS payment_status,
                            SUM(total_amount) AS total_amount,
                            NULL AS invoice_number,
                            NULL AS invoice_no,
                            NULL AS invoice_dateTH,
                            NULL AS due_dateTH,
                            NULL AS detail_remark,
                            SUM(amount_due) AS amount_due,
                            SUM(amount_after_discount) AS amount_after_discount,
                            NULL AS withholding_percen,
                            SUM(withholding_amount) AS withholding_amount,
                            SUM(total_after_withholding) AS total_after_withholding,
                            NULL AS vat_percent,
                            SUM(vat_amount) AS vat_amount,
                            SUM(total_vat_amount) AS total_vat_amount,
                            SUM(paid_amount) AS paid_amount,
                            NULL AS group_month,
                            3 AS Rows_order
                        FROM BillMain
                    )

                    SELECT * 
                    FROM (
                        SELECT * FROM BillMain
                        UNION ALL
                        SELECT * FROM MonthlySummary
                        UNION ALL
                        SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY Rows_order, group_month DESC, payment_number DESC, payment_id DESC, invoice_number DESC;
                    ", txt_sql)

                ' The query unions three blocks, each tagged with Rows_order: 1 for detail rows, 2
                ' for monthly sums grouped by year and month, and 3 for the overall sum. Ordering
                ' by Rows_order first puts every detail row before every monthly row, with the
                ' newest month first. paid_amount is total_vat_amount minus withholding_amount,
                ' for example 1,070.00 − 30.00 = 1,040.00. The total block aggregates without
                ' GROUP BY, so it returns one row even when nothing matches.
                Dim Tabble As DataTable = M_cd.cmd_excuteTeDataTable()

                ' The grid is filled by position, so it is cleared first. Row i of the grid then
                ' always lines up with row i of the table.
                .Rows.Clear()
                If Tabble.Rows.Count > 0 Then
                    Dim id As Integer = 0
                    ' Column 7 (the supplier column) carries the label on summary rows.
                    ' Right-aligning it places the label next to the amounts, which begin at
                    ' column 8.
                    Dim col_sum As Integer = 7
                    ' Because the query always returns the total row, this loop runs whenever the
                    ' query succeeds, even with no matching payments.
                    For i As Integer = 0 To Tabble.Rows.Count - 1
                        Dim Cell As New DataGridViewTextBoxCell ' ประกาศการใช้งาน
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' ============ ข้อมูลทั่วไป =============
                        If Tabble.Rows(i)("Rows_order") = 1 Then
                            ' Only detail rows get a Tag holding the payment id, number and
                            ' status. Summary rows keep no Tag, which is how they can be told
                            ' apart.
                            .Rows(i).Tag = Tuple.Create(
                                                Tabble.Rows(i)("payment_id").ToString(),
                                                Tabble.Rows(i)("payment_number").ToString(),
                                                Tabble.Rows(i)("payment_status").ToString()
                                            )

                            ' The counter advances only on detail rows, so subtotals never take a
                            ' number. For example, three payments followed by one monthly row are
                            ' numbered 1, 2, 3.
                            id = (id + 1)
                            .Rows(i).Cells(1).Value = id
                            .Rows(i).Cells(2).Value = Tabble.Rows(i)("payment_dateTH").ToString()
                            .Rows(i).Cells(3).Value = Tabble.Rows(i)("payment_number").ToString()
                            .Rows(i).Cells(4).Value = Tabble.Rows(i)("invoice_number").ToString()
                            .Rows(i).Cells(5).Value = Tabble.Rows(i)("invoice_no").ToString()
                            .Rows(i).Cells(6).Value = Tabble.Rows(i)("invoice_dateTH").ToString()
                            .Rows(i).Cells(7).Value = Tabble.Rows(i)("supplier_name").ToString()

                            ' ===== หัก ณ ที่จ่าย %
                            .Rows(i).Cells(10).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("withholding_percen"), "#,##0.00") & " %"

                            '===== ภาษีมูลค่าเพิ่ม %
                            .Rows(i).Cells(13).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("vat_percent"), "#,##0.00") & " %"

                            ' The status colour below changes only columns 3 to 5 and 16 to 17.
                            ' Users holding chk_34 also get every cell of a paid row greyed first,
                            ' and the green colour then overrides those five cells.
                            .Rows(i).Cells(17).Value = Tabble.Rows(i)("payment_status").ToString()

                            If Tabble.Rows(i)("payment_status").ToString = "ชำระแล้ว" Then

                                If M_permiss.HasPermission("chk_34") Then
                                    For e As Integer = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(e).Style.ForeColor = Color.Gray
                                    Next
                                End If

                                .Rows(i).Cells(3).Style.ForeColor = Color.Green
                                .Rows(i).Cells(4).Style.ForeColor = Color.Green
                                .Rows(i).Cells(5).Style.ForeColor = Color.Green

                                .Rows(i).Cells(16).Style.ForeColor = Color.Green
                                .Rows(i).Cells(17).Style.ForeColor = Color.Green
                            Else

                                .Rows(i).Cells(3).Style.ForeColor = Color.Red
                                .Rows(i).Cells(4).Style.ForeColor = Color.Red
                                .Rows(i).Cells(5).Style.ForeColor = Color.Red

                                .Rows(i).Cells(16).Style.ForeColor = Color.Red
                                .Rows(i).Cells(17).Style.ForeColor = Color.Red
                            End If

                            ' ============ รวมของเดือน =============
                        ElseIf Tabble.Rows(i)("Rows_order") = 2 Then
                            ' Summary rows are slightly shorter than the 28-pixel detail rows and
                            ' are shaded grey across every column.
                            .Rows(i).Height = 24
                            Cell.Value = ""
                            ' The hidden first cell is swapped for a fresh empty text cell. If the
                            ' row then has more cells than the grid has columns, the cell at index
                            ' 1 is removed.
                            .Rows(i).Cells(0) = Cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)
                            ' For example, a March subtotal shows the month label from
                            ' payment_dateTH inside the parentheses. The query formats that label
                            ' in th-TH from the earliest date in the group.
                            .Rows(i).Cells(col_sum).Value = "รวม (" & Tabble.Rows(i)("payment_dateTH").ToString & ")"
                            .Rows(i).Cells(col_sum).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For c As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(c).Style.BackColor = Color.LightGray
                            Next

                            ' ============ รวมสุดท้าย =============
                        ElseIf Tabble.Rows(i)("Rows_order") = 3 Then
                            .Rows(i).Height = 24
                            Cell.Value = ""
                            .Rows(i).Cells(0) = Cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)
                            ' The grand-total row reuses the monthly layout, but its font is bold
                            ' across all columns.
                            .Rows(i).Cells(col_sum).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(col_sum).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For co As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(co).Style.BackColor = Color.LightGray
                                .Rows(i).Cells(co).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)

                            Next

                        End If

                        ' ============เเหน้ารวม=============
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("amount_due"), "#,##0.00")
                        ' The amount cells are filled for all three row types. On summary rows
                        ' they therefore show the SQL sums instead of single item values.
                        .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("amount_after_discount"), "#,##0.00")

                        ' ===== หัก ณ ที่จ่าย
                        .Rows(i).Cells(11).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("withholding_amount"), "#,##0.00")
                        ' Withholding is the amount deducted at payment. total_after_withholding
                        ' and the withholding rate are shown next to each other, with the rate in
                        ' column 10.
                        .Rows(i).Cells(12).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("total_after_withholding"), "#,##0.00")

                        '===== ภาษีมูลค่าเพิ่ม
                        .Rows(i).Cells(14).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("vat_amount"), "#,##0.00")
                        .Rows(i).Cells(15).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("total_vat_amount"), "#,##0.00")

                        ' This is the net paid amount computed in the query, and it takes the same
                        ' green or red status colour as column 17 on detail rows.
                        .Rows(i).Cells(16).Value = M_gn.SafeToDoubleString(Tabble.Rows(i)("paid_amount"), "#,##0.00")

                    Next
                End If

                ' ✅ scroll ไปยังบรรทัดสุดท้าย
                If .Rows.Count > 0 Then
                    ' The last row is the grand total, so the grid scrolls to it and selects it,
                    ' leaving the totals in view after each search.
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If

            End With
            ' Clearing the flag lets the next activation refresh the grid again.
            skip_next_activated = False

        Catch ex As Exception
            ' The flag stays set after a failure, so returning focus to the form does not repeat
            ' the failing query and its error box on every activation.
            skip_next_activated = True
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' This runs after both the success path and the catch block, so the wait cursor never
        ' stays on.
        Cursor.Current = Cursors.Default

    End Sub

End Class
