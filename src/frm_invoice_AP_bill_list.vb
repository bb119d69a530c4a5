' Lists accounts-payable invoices in DataGridView1, filtered by date range, project, house,
' payment status and dealer, and groups them into per-month subtotal rows followed by one
' grand-total row. Search_Data_To_DataGridView1 builds a WHERE clause from the filter controls and
' loads one combined result set. It gives each invoice row a Tag holding its invoice id, invoice
' number and payment number. A click on an invoice row copies that Tag into the form's fields,
' which the context menu, print, edit and cancel handlers then read. Btn_confirm_Click gathers the
' ticked unpaid invoices of one supplier into frm_invoice_AP_create_bill's counterpart
' frm_Payment_create_bill, and skipActivatedReload keeps the Activated reload from wiping the
' ticks while that happens.
Imports System.ComponentModel

Public Class frm_invoice_AP_bill_list
    'Property สำหรับเก็บ invoice_id
    Private invoice_id As String
    ''' <summary>
    ''' Together with invoice_id, these hold the Tag values of the last invoice row clicked in
    ''' DataGridView1; a click on a row without a Tag (a subtotal or total row) sets all three to
    ''' Nothing.
    ''' </summary>
    Private invoice_number As String
    Private payment_number As String
    ''' <summary>
    ''' Raised only by Btn_confirm_Click while it shows its confirm box and reads the ticked rows,
    ''' and lowered on each of its exit paths and just before the payment dialog opens.
    ''' </summary>
    Private skipActivatedReload As Boolean = False
    ''' <summary>
    ''' Set True by Activated before a reload and back to False only at the end of
    ''' Search_Data_To_DataGridView1, so a reload that does not reach that end stops later
    ''' activations from reloading again.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    ''' <summary>
    ''' Built lazily from the grid's default font on the first invoice row and reused for column 20
    ''' on every later reload.
    ''' </summary>
    Private italicCellFont As Font
    ''' <summary>
    ''' Fills the filter combos, defaults every filter to 'ทั้งหมด' and the date range to the
    ''' current month, and sets up the grid layout; the first data load comes from the Activated
    ''' handler, not from here.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' Status choices are matched by exact text in Search_Data_To_DataGridView1, so renaming an
        ' item here changes which WHERE condition, if any, it adds.
        combo_Status.Items.Clear()
        combo_Status.Items.Add("ยังไม่ชำระ")
        combo_Status.Items.Add("ชำระแล้ว")
        combo_Status.Items.Add("ทั้งหมด")
        ' Setting Text from code does not trigger a search, because the SelectedIndexChanged
        ' handlers act only while the combo has focus.
        combo_Status.Text = "ทั้งหมด"


        ' The project list comes from the shared Sql variable run by the helper; 'ทั้งหมด' is
        ' appended after the names so it sits at the end of the list.
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' Both pickers feed the invoice_date BETWEEN condition in Search_Data_To_DataGridView1.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        '-------------ตารางสินค้า
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Column widths follow the displayed cells, so they adjust on each reload.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            'ล็อกคอลัมน์ไม่ให้ซ้ายให้เลื่อน
            .Columns(0).Frozen = True
            ' The first two columns stay in view while the user scrolls sideways.
            .Columns(1).Frozen = True

            'ล็อกไม่ให้แก้ไข ยกเว้น column22,23
            For i As Integer = 0 To 21
                ' Column 22 is left editable because it holds the tick boxes that
                ' Btn_confirm_Click counts and reads.
                .Columns(i).ReadOnly = True
            Next

        End With

    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, including after the create, edit and
    ''' payment dialogs close, so the list reloads then. get_combo_homeName always resets the house
    ''' filter to 'ทั้งหมด', so a chosen house is lost on each reactivation. The reactivations while
    ''' Btn_confirm_Click reads the ticked rows are skipped, so its ticks and filters stay.
    ''' </summary>
    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while Btn_confirm_Click is between its confirm box and the payment dialog, since
        ' a reload clears all ticks.
        If skipActivatedReload Then Return
        ' Blocks a second reload while LoadErrorShown is still True; the flag clears only after a
        ' reload finishes.
        If LoadErrorShown Then Return
        LoadErrorShown = True
        ' The house list is rebuilt before the search so the house filter the search reads is the
        ' freshly reset one.
        get_combo_homeName()
        Search_Data_To_DataGridView1()

    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' Acting only while the combo has focus means text set from code (Load,
        ' get_combo_homeName) does not start extra searches; a project change first rebuilds the
        ' house list, which resets the house filter.
        If combo_PJ_Name.Focused = True Then
            get_combo_homeName()
            Search_Data_To_DataGridView1()

        End If
    End Sub

    ''' <summary>
    ''' Like the other filter combos, this one searches only for a change the user makes.
    ''' </summary>
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused = True Then

            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused = True Then
            Search_Data_To_DataGridView1()


        End If
    End Sub
    ''' <summary>
    ''' Changing the dealer reloads the grid; Btn_confirm_Click requires this filter to name a
    ''' dealer.
    ''' </summary>
    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused = True Then
            Search_Data_To_DataGridView1()

        End If
    End Sub


    ''' <summary>
    ''' Rerunning the search is what applies the new visibility of columns 11, 12, 13 and 17.
    ''' </summary>
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        If CheckEdit_ex_colum.Focused Then
            Search_Data_To_DataGridView1()


        End If
    End Sub
    ''' <summary>
    ''' Loads the houses of the chosen project into combo_H_Home, or leaves only 'ทั้งหมด' when no
    ''' single project is chosen; either way the house filter ends on 'ทั้งหมด'.
    ''' </summary>
    Private Sub get_combo_homeName()

        ' Single quotes in the project name are doubled so the name stays one SQL string literal.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            Sql = $"SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='{combo_PJ_Name.Text.Replace("'", "''")}'"
            cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            ' With all projects chosen the list is cleared here so no house names from an earlier
            ' project remain.
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub
    ''' <summary>
    ''' Runs the search with the current values of every filter, including the date pickers, which
    ''' have no handler of their own.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    '--------------------------------------------------------------เปิดฟอร์มใส่ข้อมูลบิล
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_create.Click
        ' Prepares frm_invoice_AP_create_bill for a new bill: cleared fields, an editable bill
        ' number and the logged-in user as creator.
        With frm_invoice_AP_create_bill
            .Clear_TextBox()
            .Txt_bill_Number.Enabled = True

            Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
            cmd_excuteComboBoxAndListBox(.Combo_create_by)
            ' Items.Add appends the logged-in name even if the query already returned it, so it
            ' can appear twice; setting Text then selects it.
            .Combo_create_by.Items.Add(Login_Fullname)
            .Combo_create_by.Text = Login_Fullname

            ' The dialog is modal; when it closes, this form is activated again and the Activated
            ' handler reloads the list.
            .ShowDialog()

        End With

    End Sub
    ''' <summary>
    ''' Builds the filter, runs one query returning invoice, monthly subtotal and grand-total rows,
    ''' and paints them into DataGridView1 row by row; it must finish for LoadErrorShown to clear.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Columns 11 to 13 show the item, header and total discounts and column 17 the remark,
            ' so the check box toggles these four together.
            If CheckEdit_ex_colum.Checked = True Then
                .Columns(11).Visible = True
                .Columns(12).Visible = True
                .Columns(13).Visible = True
                .Columns(17).Visible = True
            Else
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(17).Visible = False
            End If


            Dim whereClause As String

            ' BETWEEN includes both ends; each picker value passes through GetdateStart before it
            ' is placed in the condition.
            whereClause = "invoice_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

            '------------- เงื่อนไขรายการ
            If combo_PJ_Name.Text <> "ทั้งหมด" Then

                whereClause += " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            End If

            If combo_H_Home.Text <> "ทั้งหมด" Then

                whereClause += " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
            End If

            ' 'ชำระแล้ว' matches the chosen payment's status and 'ยังไม่ชำระ' matches invoices
            ' with no payment at all, so an invoice whose chosen payment has any other status is
            ' listed only under 'ทั้งหมด'.
            If combo_Status.Text <> "ทั้งหมด" Then
                If combo_Status.Text = "ชำระแล้ว" Then

                    whereClause += " AND pm.payment_status ='ชำระแล้ว'"

                ElseIf combo_Status.Text = "ยังไม่ชำระ" Then

                    whereClause += " AND pm.payment_status is null"

                End If

            End If
            If combo_dealer_Name.Text <> "ทั้งหมด" Then

                ' The dealer name is matched as a prefix, so a name that begins another dealer's
                ' name also lists that dealer's invoices, e.g. 'AB' matches both 'AB' and 'ABC'.
                whereClause += " AND DL_Name Like '" & combo_dealer_Name.Text.Replace("'", "''") & "%'"
            End If

            '---------------จัดเรียงข้อมูล
            Sql = $"
                    WITH 
                    BillItemTotal AS ( 
	                    SELECT 
		                    invoice_id,
		                    SUM(quantity) AS total_Qty,
		                    SUM(quantity * unit_price) AS total_price,
		                    SUM(quantity * unit_service_cost) AS total_priceS,
		                    SUM(discount_amount) AS discount_item
	                    FROM tbl_invoice_item_ap
	                    GROUP BY invoice_id
                    ),

                    BillMain AS (
	                    SELECT 
		                    FORMAT(iv.invoice_date, 'dd MMM yy', 'TH') AS invoice_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
		                    iv.invoice_id,
		                    iv.po_id,
		                    iv.invoice_number,
                            iv.invoice_no,
		                    iv.invoice_date,
		                    iv.created_by,
		                    iv.supplier_id,
		                    iv.remark,
		                    FORMAT(iv.due_date, 'dd MMM yy', 'TH') AS due_dateTH,
                            DATEDIFF(DAY, GETDATE(), iv.due_date) AS days_remaining,
		                    iv.created_at,
		                    dl.DL_Name,
		                    dl.DL_Phone,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
		                    CAST(ISNULL(i.total_price, 0) AS DECIMAL(18,2)) AS total_price,
		                    CAST(ISNULL(i.total_priceS, 0) AS DECIMAL(18,2)) AS total_priceS,
		                    CAST((ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0)) AS DECIMAL(18,2)) AS total_before_discount,
		                    CAST(ISNULL(i.discount_item, 0) AS DECIMAL(18,2)) AS discount_item,
		                    CAST(ISNULL(iv.discount_amount, 0) AS DECIMAL(18,2)) AS discount_header,
		                    CAST((ISNULL(i.discount_item, 0) + ISNULL(iv.discount_amount, 0)) AS DECIMAL(18,2)) AS total_discount,
		                    CAST(
			                    (ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0) - 
			                    (ISNULL(i.discount_item, 0) + ISNULL(iv.discount_amount, 0)))
		                    AS DECIMAL(18,2)) AS amount_after_discount,
		                    iv.vat_type,
		                    iv.vat_percent,
		                    iv.vat_amount,
		                    iv.total_amount AS grand_total,
		                    pm.payment_number,
                            pm.payment_status,
		                    CAST(FORMAT(iv.invoice_date, 'yyyy-MM-01') AS DATE) AS group_month,
		                    1 AS Rows_order
	                    FROM tbl_invoice_Header_ap iv
	                    LEFT JOIN TB_Dealer dl ON iv.supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON iv.invoice_id = i.invoice_id
	                    LEFT JOIN TB_Project pj ON iv.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON iv.h_id = h.H_ID
	                    OUTER APPLY (
		                    SELECT TOP 1 ph.payment_number, ph.payment_status
		                    FROM tbl_payment_item pmi
		                    INNER JOIN tbl_payment_header ph ON pmi.payment_id = ph.payment_id
		                    WHERE pmi.invoice_id = iv.invoice_id
		                    ORDER BY CASE WHEN ph.payment_status = N'ชำระแล้ว' THEN 0 ELSE 1 END, ph.payment_id DESC
	                    ) pm
	                    WHERE {whereClause}
                    ),

                    MonthlySummary AS (
	                    SELECT 
		                    FORMAT(MIN(invoice_date), 'MMM yy', 'TH') AS invoice_dateTH,
		                    NULL AS PJ_Name,
		                    NULL AS H_Name,
		                    NULL AS invoice_id,
		                    NULL AS po_id,
		                    NULL AS invoice_number,
                            NULL AS invoice_no,
		                    MIN(invoice_date) AS invoice_date, -- ใช้สำหรับ ORDER BY
		                    NULL AS created_by,
		                    NULL AS supplier_id,
		                    NULL AS remark,
		                    NULL AS due_dateTH,
                            NULL AS days_remaining,
		                    NULL AS created_at,
		                    NULL AS DL_Name,
		                    NULL AS DL_Phone,
		                    SUM(total_Qty) AS total_Qty,
		                    SUM(total_price) AS total_price,
		                    SUM(total_priceS) AS total_priceS,
		                    SUM(total_before_discount) AS total_before_discount,
		                    SUM(discount_item) AS discount_item,
		                    SUM(discount_header) AS discount_header,
		                    SUM(total_discount) AS total_discount,
		                    SUM(amount_after_discount) AS amount_after_discount,
		                    NULL AS vat_type,
		                    NULL AS vat_percent,
		                    SUM(vat_amount) AS vat_amount,
		                    SUM(grand_total) AS grand_total,
		                    NULL AS payment_number,
	                        NULL AS payment_status,
		                    CAST(FORMAT(MIN(invoice_date), 'yyyy-MM-01') AS DATE) AS group_month,
		                    2 AS Rows_order
	                    FROM BillMain
	                    GROUP BY YEAR(invoice_date), MONTH(invoice_date)
                    ),

                    TotalSummary AS (
	                    SELECT 
		                    NULL AS invoice_dateTH,
		                    NULL AS PJ_Name,
		                    NULL AS H_Name,
		                    NULL AS invoice_id,
		                    NULL AS po_id,
		                    NULL AS invoice_number,
                            NULL AS invoice_no,
		                    NULL AS invoice_date,
		                    NULL AS created_by,
		                    NULL AS supplier_id,
		                    NULL AS remark,
		                    NULL AS due_dateTH,
                            NULL AS days_remaining,
		                    NULL AS created_at,
		                    NULL AS DL_Name,
		                    NULL AS DL_Phone,
		                    ISNULL(SUM(total_Qty), 0) AS total_Qty,
		                    ISNULL(SUM(total_price), 0) AS total_price,
		                    ISNULL(SUM(total_priceS), 0) AS total_priceS,
		                    ISNULL(SUM(total_before_discount), 0) AS total_before_discount,
		                    ISNULL(SUM(discount_item), 0) AS discount_item,
		                    ISNULL(SUM(discount_header), 0) AS discount_header,
		                    ISNULL(SUM(total_discount), 0) AS total_discount,
		                    ISNULL(SUM(amount_after_discount), 0) AS amount_after_discount,
		                    NULL AS vat_type,
		                    NULL AS vat_percent,
		                    ISNULL(SUM(vat_amount), 0) AS vat_amount,
		                    ISNULL(SUM(grand_total), 0) AS grand_total,
		                    NULL AS payment_number,
	                        NULL AS payment_status,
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
                    ORDER BY
	                    ISNULL(group_month, '9999-12-31'),
	                    Rows_order,
	                    invoice_id
                    "


            ' The query sums items per invoice, then BillMain derives each invoice's totals: with
            ' items 1,000.00, service 200.00, item discount 50.00 and header discount 30.00,
            ' total_before_discount is 1,200.00, total_discount 80.00 and amount_after_discount
            ' 1,120.00. The OUTER APPLY picks one payment per invoice, a paid one first, otherwise
            ' the highest payment_id. Ordering by group_month, then Rows_order, puts each month's
            ' invoices before its subtotal, and the grand total's NULL month becomes 9999-12-31 so
            ' it sorts last.
            Dim tb As DataTable = cmd_excuteTeDataTable()

            ' TotalSummary aggregates without GROUP BY, so it yields one row even when no invoice
            ' matches, and the grid then holds just a zero grand-total row.
            .Rows.Clear()
            ' Grid row a and result row a stay in step because exactly one grid row is added per
            ' result row, in order.
            If tb.Rows.Count > 0 Then
                Dim i As Integer = 0
                For a As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(a).Height = 35

                    ' Only invoice rows get a Tag, which is how the click handler and
                    ' Btn_confirm_Click tell invoices apart from summary rows.
                    If tb.Rows(a)("Rows_order") = 1 Then

                        ' เก็บเลข invoice_id ใส่ Tag ของ Row
                        .Rows(a).Tag = Tuple.Create(tb.Rows(a)("invoice_id").ToString(), tb.Rows(a)("invoice_number").ToString(), tb.Rows(a)("payment_number").ToString())

                        ' The running number counts invoice rows only, so it skips the subtotal
                        ' rows; three invoices in one month show 1, 2, 3 above that month's
                        ' subtotal.
                        i += 1
                        .Rows(a).Cells(1).Value = i
                        .Rows(a).Cells(2).Value = tb.Rows(a)("invoice_dateTH").ToString()
                        .Rows(a).Cells(3).Value = tb.Rows(a)("PJ_Name").ToString()
                        .Rows(a).Cells(4).Value = tb.Rows(a)("H_Name").ToString()
                        .Rows(a).Cells(5).Value = tb.Rows(a)("invoice_number").ToString()
                        .Rows(a).Cells(6).Value = tb.Rows(a)("DL_Name").ToString()

                        .Rows(a).Cells(17).Value = tb.Rows(a)("remark").ToString()
                        .Rows(a).Cells(18).Value = tb.Rows(a)("due_dateTH").ToString()
                        .Rows(a).Cells(20).Value = tb.Rows(a)("invoice_no").ToString() ' ตัวเอียงเลขเอกสารอ้างอิง

                        ' One shared italic font is created the first time and then reused for
                        ' every invoice row.
                        If italicCellFont Is Nothing Then italicCellFont = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                        .Rows(a).Cells(20).Style.Font = italicCellFont

                        ' A row counts as paid only when it has a payment number and that
                        ' payment's status is 'ชำระแล้ว'; a payment with any other status leads to
                        ' the unpaid branch.
                        If Not String.IsNullOrEmpty(tb.Rows(a)("payment_number").ToString()) And tb.Rows(a)("payment_status").ToString() = "ชำระแล้ว" Then
                            '----ถ้าชำระแล้ว
                            For c As Integer = 1 To .Columns.Count - 1
                                ' The loop greys every column but 0; the green colours set next
                                ' then override columns 5 and 19.
                                .Rows(a).Cells(c).Style.ForeColor = Color.Gray

                            Next

                            .Rows(a).Cells(5).Style.ForeColor = Color.Green
                            .Rows(a).Cells(19).Style.ForeColor = Color.Green
                            .Rows(a).Cells(19).Value = "ชำระแล้ว"
                            ' Column 21 shows the payment number only for paid rows.
                            .Rows(a).Cells(21).Value = tb.Rows(a)("payment_number").ToString()

                            Dim disabledCell As New DataGridViewTextBoxCell()
                            disabledCell.Value = ""

                            ' Swapping in an empty text cell removes the tick box, so paid
                            ' invoices cannot be ticked and Btn_confirm_Click's type check skips
                            ' them. The guard removes the cell at 23 only when the row then holds
                            ' more cells than the grid has columns.
                            .Rows(a).Cells(22) = disabledCell : If .Rows(a).Cells.Count > .Rows(a).DataGridView.ColumnCount Then .Rows(a).Cells.RemoveAt(23)
                        Else
                            ' Unpaid rows show the invoice number and status in red and may get a
                            ' due-date colour below.
                            .Rows(a).Cells(5).Style.ForeColor = Color.Red
                            .Rows(a).Cells(19).Style.ForeColor = Color.Red

                            .Rows(a).Cells(19).Value = "ยังไม่ชำระ"


                            ' days_remaining is the whole-day DATEDIFF from now to the due date: 3
                            ' gives yellow, 2 orange, and 1, 0 or a negative (overdue) value
                            ' orange-red; 4 or more leaves the cell uncoloured.
                            If tb.Rows(a)("days_remaining") = 3 Then
                                .Rows(a).Cells(18).Style.BackColor = Color.Yellow ' ใกล้ถึงกำหนดใน 3 วัน

                            ElseIf tb.Rows(a)("days_remaining") = 2 Then
                                .Rows(a).Cells(18).Style.BackColor = Color.Orange ' ใกล้ถึงกำหนดใน 2 วัน

                            ElseIf tb.Rows(a)("days_remaining") <= 1 Then
                                .Rows(a).Cells(18).Style.BackColor = Color.OrangeRed ' ถึงกำหนดหรือเกินกำหนด

                            End If
                        End If

                    ElseIf tb.Rows(a)("Rows_order") = 2 Then
                        '---------------รวมเดือนนั้นๆ
                        .Rows(a).Height = 24
                        ' Each replaced position gets its own new cell object; one cell cannot sit
                        ' in two places in a row.
                        Dim disabledCell As New DataGridViewTextBoxCell()
                        Dim disabledCell2 As New DataGridViewTextBoxCell()
                        disabledCell.Value = ""
                        disabledCell2.Value = ""

                        ' On subtotal rows the cells at 0 and 22 become empty text cells, the same
                        ' swap and guard used for paid rows.
                        .Rows(a).Cells(0) = disabledCell : If .Rows(a).Cells.Count > .Rows(a).DataGridView.ColumnCount Then .Rows(a).Cells.RemoveAt(1)
                        .Rows(a).Cells(22) = disabledCell2 : If .Rows(a).Cells.Count > .Rows(a).DataGridView.ColumnCount Then .Rows(a).Cells.RemoveAt(23)


                        ' The label sits in the dealer column and takes the month text built from
                        ' the earliest invoice date in that month.
                        .Rows(a).Cells(6).Value = "รวม " & tb.Rows(a)("invoice_dateTH").ToString()
                        .Rows(a).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        For c As Integer = 0 To .Columns.Count - 1
                            ' The grey background covers column 0 too, unlike the paid-row
                            ' greying.
                            .Rows(a).Cells(c).Style.BackColor = Color.LightGray

                        Next
                    ElseIf tb.Rows(a)("Rows_order") = 3 Then
                        '-----------------รวมทั้งหมด
                        .Rows(a).Height = 24
                        Dim disabledCell As New DataGridViewTextBoxCell()
                        Dim disabledCell2 As New DataGridViewTextBoxCell()
                        disabledCell.Value = ""
                        disabledCell2.Value = ""

                        ' The grand-total row gets the same cell swaps as the subtotal rows, plus
                        ' a bold font on every cell.
                        .Rows(a).Cells(0) = disabledCell : If .Rows(a).Cells.Count > .Rows(a).DataGridView.ColumnCount Then .Rows(a).Cells.RemoveAt(1)
                        .Rows(a).Cells(22) = disabledCell2 : If .Rows(a).Cells.Count > .Rows(a).DataGridView.ColumnCount Then .Rows(a).Cells.RemoveAt(23)
                        .Rows(a).Cells(6).Value = "รวมทั้งหมด "
                        .Rows(a).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        For c As Integer = 0 To .Columns.Count - 1
                            .Rows(a).Cells(c).Style.BackColor = Color.LightGray
                            .Rows(a).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                        Next

                    End If

                    '-----------------สี
                    .Rows(a).Cells(10).Style.ForeColor = Color.Blue
                    ' Set after the per-kind styling, so columns 10 and 16 show blue text on every
                    ' row, paid ones included.
                    .Rows(a).Cells(16).Style.ForeColor = Color.Blue
                    '--------------------ใส่ข้อมูลลงตาราง
                    .Rows(a).Cells(7).Value = CDbl(tb.Rows(a)("total_Qty")).ToString("#,##0")
                    .Rows(a).Cells(8).Value = SafeToDoubleString(tb.Rows(a)("total_price"), "#,##0.00")
                    .Rows(a).Cells(9).Value = SafeToDoubleString(tb.Rows(a)("total_priceS"), "#,##0.00")
                    .Rows(a).Cells(10).Value = SafeToDoubleString(tb.Rows(a)("total_before_discount"), "#,##0.00")
                    .Rows(a).Cells(11).Value = SafeToDoubleString(tb.Rows(a)("discount_item"), "#,##0.00")
                    .Rows(a).Cells(12).Value = SafeToDoubleString(tb.Rows(a)("discount_header"), "#,##0.00")
                    .Rows(a).Cells(13).Value = SafeToDoubleString(tb.Rows(a)("total_discount"), "#,##0.00")
                    .Rows(a).Cells(14).Value = SafeToDoubleString(tb.Rows(a)("amount_after_discount"), "#,##0.00")
                    .Rows(a).Cells(15).Value = SafeToDoubleString(tb.Rows(a)("vat_amount"), "#,##0.00")
                    .Rows(a).Cells(16).Value = SafeToDoubleString(tb.Rows(a)("grand_total"), "#,##0.00")

                Next
            End If
        End With
        ' Reached only after the grid is filled, which lets the Activated handler reload again
        ' next time.
        LoadErrorShown = False

        ' Restores the cursor set to wait at the start of the search.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Records which invoice was clicked for the context-menu actions, and opens the menu when the
    ''' click lands in the column headed '...'.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' ตรวจสอบว่าคลิกไม่ใช่ในส่วนหัว
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)

                ' ตรวจสอบ Tag
                If Not row.Tag Is Nothing Then
                    ' Every Tag set by Search_Data_To_DataGridView1 is this three-string tuple:
                    ' invoice id, invoice number, payment number.
                    Dim tupleData = CType(row.Tag, Tuple(Of String, String, String))

                    invoice_id = tupleData.Item1
                    invoice_number = tupleData.Item2
                    payment_number = tupleData.Item3

                    ' ตรวจสอบว่าเป็น Column ของปุ่ม "..." หรือไม่
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        ' แสดงตำแหน่ง ContextMenuStrip1 ใกล้ตำแหน่ง Mouse Click
                        Dim clickPosition As Point = New Point(MousePosition.X, MousePosition.Y)

                        ' The menu opens at the mouse position in screen coordinates, after the
                        ' three fields are set, so its Opening handler sees this row.
                        ContextMenuStrip1.Show(clickPosition)
                    End If
                Else
                    ' Clearing the fields on summary rows keeps the menu actions from using a
                    ' previously clicked invoice.
                    invoice_id = Nothing  ' ไม่มีข้อมูล Tag
                    invoice_number = Nothing
                    payment_number = Nothing
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Decides which menu actions the clicked invoice allows; later checks override earlier ones,
    ''' so the payment check comes last.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Both actions start disabled with the restricted label, so a user without the permission
        ' sees them greyed.
        Btn_po_Edit.Enabled = False
        btn_po_cancle.Enabled = False

        Btn_po_Edit.Text = "2. แก้ใขใบแจ้งหนี้(จำกัดสิทธิ์)"
        btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล(จำกัดสิทธิ์)"

        ' Permission 'chk_64' unlocks editing and 'chk_65' unlocks cancelling.
        If HasPermission("chk_64") Then
            Btn_po_Edit.Text = "2. แก้ใขใบแจ้งหนี้"
            Btn_po_Edit.Enabled = True
        End If

        If HasPermission("chk_65") Then
            btn_po_cancle.Enabled = True
            btn_po_cancle.Text = "3. ยกเลิก/ลบบิล"
        End If

        ' Any payment number on the invoice locks both actions even with permission; the number
        ' comes from the chosen payment whatever its status.
        If Not String.IsNullOrEmpty(payment_number) Then
            Btn_po_Edit.Enabled = False
            btn_po_cancle.Enabled = False

            Btn_po_Edit.Text = "2. แก้ใขใบแจ้งหนี้(ชำระหนี้แล้ว)"
            btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล(ชำระหนี้แล้ว)"
        End If
    End Sub

    ''' <summary>
    ''' Prints the invoice recorded by the last row click.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_po_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' The id is copied to a local before the call, so the print works on the value current at
        ' the click.
        Dim invoice_id_temp As String = invoice_id

        Fuc_Print_Preview_bill_invoice_AP(invoice_id_temp)
    End Sub

    ''' <summary>
    ''' Loads one saved invoice's header and items into frm_invoice_AP_create_bill and opens it in
    ''' edit mode.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_po_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_invoice_AP_create_bill

            Sql = $"
            SELECT 	         
		         pj.PJ_Name,
		         h.H_Name,
				 po.po_number,
		         dl.DL_Name,
		         dl.DL_Phone,
                 iv.invoice_id,
                 iv.invoice_number,
				 invoice_date,
		         iv.pj_id,
                 iv.h_id,
                 iv.po_id,
		         iv.invoice_no,
                 iv.due_date,
		         iv.invoice_date,
		         iv.created_by,
		         iv.supplier_id,
		         iv.remark,
                 iv.created_by,
		         iv.created_at,
				 iv.discount_amount,
		         iv.vat_type,
		         iv.vat_percent,
		         iv.vat_amount,
		         iv.total_amount AS grand_total
	        FROM tbl_invoice_Header_ap iv
	        LEFT JOIN TB_Dealer dl ON iv.supplier_id = dl.DL_ID
	        LEFT JOIN TB_Project pj ON iv.pj_id = pj.PJ_ID
	        LEFT JOIN TB_Home h ON iv.h_id = h.H_ID
			LEFT JOIN tbl_PO_Header po ON iv.po_id=po.po_id
            Where invoice_id='{invoice_id}'"

            ' The query selects by invoice_id, so at most the first returned row is used.
            Dim tb As DataTable = cmd_excuteTeDataTable()
            If tb.Rows.Count > 0 Then
                ' header_id is the only value converted to a number; the other ids pass to the
                ' form as text.
                .header_id = CInt(tb.Rows(0)("invoice_id").ToString)

                .pj_id = tb.Rows(0)("pj_id").ToString
                .h_id = tb.Rows(0)("h_id").ToString
                .supplier_id = tb.Rows(0)("supplier_id").ToString
                .ref_po_id = tb.Rows(0)("po_id").ToString

                .Txt_bill_Number.Text = tb.Rows(0)("invoice_number").ToString
                .DateTimePicker1_invoice.Value = CDate(tb.Rows(0)("invoice_date").ToString)

                ' invoice_no is stored twice, once in a field kept apart from the text box the
                ' user can change.
                .invoice_no_memo = tb.Rows(0)("invoice_no").ToString
                .txt_DL_invoice_no.Text = tb.Rows(0)("invoice_no").ToString
                .DateTimePicker2_due_date.Value = CDate(tb.Rows(0)("due_date").ToString)
                .txt_ref_po_number.Text = tb.Rows(0)("po_number").ToString

                .txt_discountAmount.Text = tb.Rows(0)("discount_amount").ToString
                .Txt_Remark.Text = tb.Rows(0)("remark").ToString


                ' Called after pj_id and h_id are set on the form.
                .ShowName_project_home()

                Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                cmd_excuteComboBoxAndListBox(.Combo_create_by)
                .Combo_create_by.Items.Add(Login_Fullname)
                .Combo_create_by.Text = Login_Fullname

                ' The logged-in user is selected first, then replaced by the creator saved with
                ' the invoice.
                .Combo_create_by.Text = tb.Rows(0)("created_by").ToString

                Sql = $"
                SELECT 
					iv.invoice_id,
					po_item_id,
	                product_id,
	                quantity, 
	                unit_price,
                    unit_service_cost,
	                i.discount_amount,
				    p.P_Name,
                    p.P_Unit
                FROM tbl_invoice_Header_ap iv
                INNER JOIN tbl_invoice_item_ap i ON iv.invoice_id=i.invoice_id
			    LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                Where iv.invoice_id='{invoice_id}'"

                ' The INNER JOIN returns only invoices that have items, so an invoice without
                ' items opens with an empty item grid.
                Dim tb_item As DataTable = cmd_excuteTeDataTable()

                With .DataGridView1_insert_invoice
                    .Rows.Clear()
                    If tb_item.Rows.Count > 0 Then

                        For r As Integer = 0 To tb_item.Rows.Count - 1

                            .Rows.Add()
                            .Rows(r).Height = 28
                            .Rows(r).Cells(0).Value = tb_item.Rows(r)("po_item_id").ToString
                            ' Column 1 numbers the item rows from 1 in query order.
                            .Rows(r).Cells(1).Value = r + 1
                            .Rows(r).Cells(2).Value = tb_item.Rows(r)("product_id").ToString
                            .Rows(r).Cells(3).Value = tb_item.Rows(r)("P_Name").ToString
                            .Rows(r).Cells(4).Value = tb_item.Rows(r)("P_Unit").ToString
                            .Rows(r).Cells(5).Value = CDbl(tb_item.Rows(r)("quantity")).ToString("#,##0")
                            .Rows(r).Cells(6).Value = SafeToDoubleString(tb_item.Rows(r)("unit_price"), "#,##0.00")
                            .Rows(r).Cells(7).Value = SafeToDoubleString(tb_item.Rows(r)("unit_service_cost"), "#,##0.00")
                            .Rows(r).Cells(8).Value = SafeToDoubleString(tb_item.Rows(r)("discount_amount"), "#,##0.00")

                        Next
                    End If
                End With

                ' The bill number is locked in edit mode, unlike in the create path.
                .Txt_bill_Number.Enabled = False

                ' Totals are recalculated from the item rows just loaded, before the dialog opens.
                .CalculateTotal()

                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                ' Closing the modal dialog reactivates this form, which reloads the list.
                .ShowDialog()
            Else
                ' Shown when the invoice id matches no header, including when no row has been
                ' clicked.
                msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If

        End With
    End Sub

    ''' <summary>
    ''' Collects the ticked unpaid invoices into frm_Payment_create_bill for one payment, requiring
    ''' them all to share a supplier, and opens that form.
    ''' </summary>
    Private Sub Btn_confirm_Click(sender As Object, e As EventArgs) Handles Btn_confirm.Click
        ' A dealer must be chosen first, which narrows the ticked rows toward one supplier.
        If combo_dealer_Name.Text = "ทั้งหมด" Then
            msg_confirm("กรุณากรองชื่อเจ้าหนี้ !", "แจ้งเตือน")
            Return
        End If


        ' First pass only counts ticks, so the confirm box can show the number before anything is
        ' loaded.
        Dim beatList As Integer = 0

        With DataGridView1

            For i As Integer = 0 To .Rows.Count - 1
                Dim cell = .Rows(i).Cells(22)
                ' Paid and summary rows hold a text cell at 22, so only rows that still have a
                ' tick box are counted.
                If TypeOf cell Is DataGridViewCheckBoxCell Then
                    Dim isChecked As Boolean = Convert.ToBoolean(cell.Value)
                    If isChecked Then
                        beatList = beatList + 1

                    End If
                End If
            Next

            If beatList = 0 Then
                msg_confirm("ยังไม่มีการเช็คเลือก !", "แจ้งเตือน")
                Return
            End If

            ' Raised before the confirm box, whose closing reactivates this form; lowered again on
            ' the No path.
            skipActivatedReload = True
            If confirm("คุณต้องการยืนยันรายการ ( " & beatList & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                skipActivatedReload = False
                Return
            End If

            ' Rows are appended to the payment form's grid; supplier_id on that form holds the
            ' supplier of the first invoice added.
            With frm_Payment_create_bill

                ' Clear_TextBox runs once before the loop, so the checks below compare the ticked
                ' invoices against each other.
                .Clear_TextBox()

                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    ' TryCast gives Nothing for untagged summary rows, so they are passed over.
                    Dim rowTag = TryCast(DataGridView1.Rows(i).Tag, Tuple(Of String, String, String))
                    If rowTag IsNot Nothing Then

                        Dim rowTagInvoice_id As String = rowTag.Item1
                        Dim rowTagInvoice_number As String = rowTag.Item2

                        Dim cell = DataGridView1.Rows(i).Cells(22)
                        If TypeOf cell Is DataGridViewCheckBoxCell Then
                            Dim isChecked As Boolean = Convert.ToBoolean(cell.Value)

                            If isChecked Then
                                Sql = $"
	                    SELECT 
		                    FORMAT(iv.invoice_date, 'dd MMM yy', 'TH') AS invoice_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
                            iv.invoice_id,
							iv.pj_id,
							iv.h_id,
		                    iv.invoice_number,
		                    iv.supplier_id,
							iv.invoice_no,
							FORMAT(due_date, 'dd MMM yy', 'TH') AS due_dateTH,
							iv.amount_due,
		                    iv.total_amount AS grand_total
	                    FROM tbl_invoice_Header_ap iv
	                    LEFT JOIN TB_Dealer dl ON iv.supplier_id = dl.DL_ID
	                    LEFT JOIN TB_Project pj ON iv.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON iv.h_id = h.H_ID
                        WHERE iv.invoice_id='{rowTagInvoice_id}'"

                                Dim tb As DataTable = cmd_excuteTeDataTable()

                                If tb.Rows.Count > 0 Then

                                    ' An empty supplier_id means no invoice has been added yet;
                                    ' after that, a different supplier clears the payment grid and
                                    ' stops without showing the form, because the dealer prefix
                                    ' filter can list more than one supplier.
                                    If Not String.IsNullOrEmpty(.supplier_id) Then
                                        If .supplier_id <> tb.Rows(0)("supplier_id").ToString Then

                                            .DataGridView1_payment.Rows.Clear()

                                            msg_confirm("คุณสามารถเลือชำระตามชื่อเจ้าหนี้ได้ 1 ชื่อ ต่อ 1 ใบชำระหนี้ !", "แจ้งเตือน")
                                            skipActivatedReload = False
                                            Return
                                        End If
                                    End If

                                    ' A ticked invoice already in the payment grid stops the whole
                                    ' process; column 0 holds the invoice id.
                                    For a As Integer = .DataGridView1_payment.Rows.Count - 1 To 0 Step -1
                                        ' ใส่รายการเช็คซ้ำ
                                        If .DataGridView1_payment.Rows(a).Cells(0).Value?.ToString = rowTagInvoice_id Then
                                            msg_confirm("รายการ ( " & rowTagInvoice_number & " ) คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                                            skipActivatedReload = False
                                            Return

                                        End If
                                    Next

                                    ' ตรวจสอบว่าแถวสุดท้ายว่างหรือไม่
                                    If .DataGridView1_payment.Rows.Count > 0 Then
                                        ' An empty last row, such as a grid's placeholder for new
                                        ' rows, is removed so the new row is appended after real
                                        ' data.
                                        Dim lastIndex As Integer = .DataGridView1_payment.Rows.Count - 1
                                        If .DataGridView1_payment.Rows(lastIndex).Cells(0).Value Is Nothing OrElse
                                         String.IsNullOrWhiteSpace(.DataGridView1_payment.Rows(lastIndex).Cells(0).Value.ToString()) Then
                                            ' ลบแถวที่ว่างเปล่า
                                            .DataGridView1_payment.Rows.RemoveAt(lastIndex)
                                        End If
                                    End If


                                    ' เพิ่มแถวใหม่
                                    .DataGridView1_payment.Rows.Add()
                                    ' The new row is the last one, so its index is the row count
                                    ' minus one; column 3 numbers it from 1.
                                    Dim KK As Integer = .DataGridView1_payment.Rows.Count - 1
                                    .DataGridView1_payment.Rows(KK).Height = 28
                                    .DataGridView1_payment.Rows(KK).Cells(0).Value = rowTagInvoice_id.ToString
                                    .DataGridView1_payment.Rows(KK).Cells(1).Value = tb.Rows(0)("pj_id").ToString
                                    .DataGridView1_payment.Rows(KK).Cells(2).Value = tb.Rows(0)("h_id").ToString
                                    .DataGridView1_payment.Rows(KK).Cells(3).Value = KK + 1
                                    .DataGridView1_payment.Rows(KK).Cells(4).Value = tb.Rows(0)("invoice_dateTH").ToString
                                    .DataGridView1_payment.Rows(KK).Cells(5).Value = tb.Rows(0)("invoice_number").ToString
                                    .DataGridView1_payment.Rows(KK).Cells(6).Value = tb.Rows(0)("invoice_no").ToString
                                    .DataGridView1_payment.Rows(KK).Cells(7).Value = tb.Rows(0)("due_dateTH").ToString

                                    .DataGridView1_payment.Rows(KK).Cells(8).Value = SafeToDoubleString(tb.Rows(0)("grand_total"), "#,##0.00")
                                    ' Recorded after the first invoice is added, so later ticked
                                    ' invoices are checked against it.
                                    .supplier_id = tb.Rows(0)("supplier_id").ToString

                                Else
                                    ' The loop carries on to the next ticked row after this
                                    ' message, so the payment form can open without that invoice.
                                    msg_confirm("ไม่พบรายการแจ้งหนี้ที่เลือก ! (" & rowTagInvoice_number & ")", "แจ้งเตือน")
                                End If

                            End If

                        End If


                    End If


                Next

                ' โหลดข้อมูลที่เกี่ยวข้อง
                .Show_supplierName()
                ' Run after the loop, once supplier_id holds the supplier of the collected
                ' invoices.
                .Show_supplierBookbank()
                ' Totals come from the rows just added.
                .CalculateTotal()

                .Txt_bill_Number.Enabled = True

                Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                cmd_excuteComboBoxAndListBox(.Combo_create_by)
                .Combo_create_by.Items.Add(Login_Fullname)
                .Combo_create_by.Text = Login_Fullname
                ' The method and status lists are rebuilt each time, defaulting to 'เงินโอน' and
                ' 'ชำระแล้ว'.
                .Combo_payment_method.Items.Clear()
                .Combo_payment_method.Items.Add("เงินสด")
                .Combo_payment_method.Items.Add("เงินโอน")
                .Combo_payment_method.Items.Add("เช็ค")
                .Combo_payment_method.Text = "เงินโอน"

                .Combo_status.Items.Clear()
                .Combo_status.Items.Add("รออนุมัติ")
                .Combo_status.Items.Add("อนุมัติ")
                .Combo_status.Items.Add("ชำระแล้ว")
                .Combo_status.Text = "ชำระแล้ว"

                ' Only accounts with status 'เปิดใช้' and Activate5 = '1' are offered.
                Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
                cmd_excuteComboBoxAndListBox(.Combo_MybookName)
                .txt_supplier_id.Enabled = True

                ' แสดงฟอร์ม
                skipActivatedReload = False
                ' The flag is lowered before the modal dialog, so closing it lets the Activated
                ' reload show the new payment status.
                .ShowDialog()

            End With
        End With
    End Sub

    ''' <summary>
    ''' Deletes the clicked invoice's items and header after confirmation, then reloads the list; it
    ''' reads the invoice fields set by the last row click.
    ''' </summary>
    Private Sub btn_po_cancle_Click(sender As Object, e As EventArgs) Handles btn_po_cancle.Click
        If confirm("การลบจะทำให้เลขที่บิลไม่ต่อเนื่อง" & vbCrLf & "คุณต้องการยกเลิกรายการของบิลนี้ (" & invoice_number & ")" & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Return
        End If

        ' Item rows are deleted before their header, so no item rows remain that point to a
        ' removed header.
        Sql = "select count (*) from tbl_invoice_item_ap Where invoice_id='" & invoice_id & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete from tbl_invoice_item_ap Where invoice_id='" & invoice_id & "'"
            cmd_excuteNonquery()
        End If

        ' When no header matches the id, nothing is deleted and no message is shown.
        Sql = "select count (*) from tbl_invoice_Header_ap Where invoice_id='" & invoice_id & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete from tbl_invoice_Header_ap Where invoice_id='" & invoice_id & "'"
            ' Zero affected rows means the header was not deleted; the message appears even though
            ' the items were removed just before.
            If cmd_excuteNonquery() = 0 Then
                msg_confirm("ยกเลิกรายการ ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

            '----------------------------
            Search_Data_To_DataGridView1()
            ' The grid is reloaded before this message, so the removed bill is already gone from
            ' the list when it appears.
            msg_ok("ยกเลิกรายการสำเร็จ", "สำเร็จ")
        End If
    End Sub

End Class
