' Lists credit purchase orders in DataGridView1. Each order gets filters for date range, project,
' house, dealer and payment status, with a total row after each day and one grand total row at the
' end. Load fills the filter combo boxes. Activation, user changes to a filter, the column
' checkbox and the search button all call Search_Data_To_DataGridView1, which builds one WHERE
' clause, runs a single CTE query and draws each row by its Rows_order. Clicking a data row copies
' the identifiers in its Tag into the form fields, and the print, edit and cancel handlers act on
' those fields. Edit fills frm_PO_Create_bill and opens it modally; cancel clears the order's
' items and resets its header.
Imports System.ComponentModel

Public Class frm_PO_bill_credit
    ''' <summary>
    ''' po_id, po_number, po_status and invoice_number are written only by DataGridView1_CellClick_1
    ''' from the clicked row's Tag. The print, edit and cancel handlers act on whichever data row
    ''' was clicked last, and until one is clicked these fields are Nothing.
    ''' </summary>
    Private po_id As String
    Private po_number As String
    Private po_status As String
    Private invoice_number As String
    ''' <summary>
    ''' Written in three places: set True in the Activated handler before it loads, set False at the
    ''' end of a successful search, and set True again in the search's Catch block.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    '//KEY EVENT
    Private Sub frm_PO_bill_credit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cursor.Current = Cursors.WaitCursor

        ' The three fixed entries must match the values the query produces. "ชำระแล้ว" comes from
        ' invoice_header, and "ค้างชำระ" is BillMain's ISNULL default. "ทั้งหมด" is the value that
        ' makes Search_Data_To_DataGridView1 skip the payment filter.
        Combo_payment_status.Items.Clear()
        Combo_payment_status.Items.Add("ค้างชำระ")
        Combo_payment_status.Items.Add("ชำระแล้ว")
        Combo_payment_status.Items.Add("ทั้งหมด")
        Combo_payment_status.Text = "ทั้งหมด"

        ' The query set in M_cd.Sql is the one run by the M_cd call that follows it, so each Sql
        ' assignment must come directly before its execute call.
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        ' "ทั้งหมด" is added after the database names, so it is the last item. Setting Text
        ' selects it, and every filter in the search treats that value as "no filter".
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        M_cd.Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' The default range is the first to the last day of the current month. Both ends pass
        ' through M_gn.GetdateStart when the search builds its BETWEEN clause.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay fixed at the left during horizontal scrolling. Column 1 holds
            ' the running number that the search writes only on order rows.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With
    End Sub

    '//AUTO
    Private Sub frm_PO_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' This runs each time the form is activated, including when the edit dialog closes. The
        ' grid reloads, and get_combo_homeName sets the house filter back to "ทั้งหมด". Skipped while
        ' a load runs or after one failed, so closing its error box does not load again; the next
        ' load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        get_combo_homeName()
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged

        ' The Focused check lets only a user's choice reload the grid. When Load or
        ' get_combo_homeName set Text in code, this handler also fires, but the combo is not
        ' focused then. A project change refills the house list first, so a house from the
        ' previous project is never left as a filter.
        If combo_PJ_Name.Focused = True Then
            get_combo_homeName()
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        'ล็อคการเลือก Selected Index  ถ้าเท่ากับTrue ให้ Run คำสั่ง
        If combo_H_Home.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_status.SelectedIndexChanged
        'ล็อคการเลือก Selected Index  ถ้าเท่ากับTrue ให้ Run คำสั่ง
        If Combo_payment_status.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        'ล็อคการเลือก Selected Index  ถ้าเท่ากับTrue ให้ Run คำสั่ง
        If combo_dealer_Name.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' This reloads on every change, focused or not, because Search_Data_To_DataGridView1 is where
    ''' columns 11 to 16 are shown or hidden.
    ''' </summary>
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        Search_Data_To_DataGridView1()
    End Sub

    '//CONTROL
    Private Sub get_combo_homeName()
        ' For a chosen project, the houses are fetched by joining TB_Home to TB_Project on the
        ' project's name, with single quotes doubled. For "ทั้งหมด" the list holds only that one
        ' entry. Either way the house filter ends on "ทั้งหมด".
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Declared Friend, so code outside this form in the same assembly can trigger a reload. It
    ''' clears the grid and rebuilds it completely on each call.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Columns 11 to 16 receive discount_item, discount_header, total_discount,
                ' amount_after_discount, vat_amount and grand_total below. The checkbox shows or
                ' hides all six together.
                If CheckEdit_ex_colum.Checked = True Then
                    .Columns(11).Visible = True
                    .Columns(12).Visible = True
                    .Columns(13).Visible = True
                    .Columns(14).Visible = True
                    .Columns(15).Visible = True
                    .Columns(16).Visible = True
                Else
                    .Columns(11).Visible = False
                    .Columns(12).Visible = False
                    .Columns(13).Visible = False
                    .Columns(14).Visible = False
                    .Columns(15).Visible = False
                    .Columns(16).Visible = False
                End If

                ' "1=1" lets every filter start with AND. The filters form one WHERE on the BillMain
                ' rows, before the daily and grand sums are taken, so any column named here must
                ' exist in BillMain. Keep the CTE column lists in the same order, because UNION ALL matches
                ' columns by position and takes its names from BillMain.
                Dim Sql_search As String = "1=1"
                ' กรองวันที่
                Sql_search &= " AND po_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
                ' เงื่อนไขหลัก: เฉพาะประเภทเครดิต
                Sql_search &= " AND type_payment = 'เครดิต'"
                ' ตัวกรองเพิ่มเติม
                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    ' The N prefix keeps Thai names as Unicode literals. Doubling single quotes
                    ' keeps a name such as O'Neil from ending the string early.
                    Sql_search &= " AND PJ_Name = N'" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If
                If combo_H_Home.Text <> "ทั้งหมด" Then
                    Sql_search &= " AND H_Name = N'" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If
                If combo_dealer_Name.Text <> "ทั้งหมด" Then
                    Sql_search &= " AND DL_Name = N'" & combo_dealer_Name.Text.Replace("'", "''") & "'"
                End If
                If Combo_payment_status.Text <> "ทั้งหมด" Then
                    Sql_search &= " AND payment_status = N'" & Combo_payment_status.Text.Replace("'", "''") & "'"
                End If
                ' invoice_header gives one row per PO. A PO counts as "ชำระแล้ว" only when every
                ' joined payment row is paid. An invoice with no payment row adds 1 to the SUM,
                ' and MIN then skips its NULL status. Example: one paid invoice and one unpaid one
                ' with no payment give SUM=1 and MIN=NULL, which BillMain's ISNULL turns into
                ' "ค้างชำระ". BillMain computes total_before_discount = price + service. Example:
                ' 2×100 with 2×10 service gives 220; minus item discount 5 and header discount 15
                ' gives amount_after_discount 200. grand_total is the stored total_amount, not
                ' this sum. TotalSummary has no GROUP BY, so it returns exactly one row even when
                ' nothing matches. The ORDER BY maps a NULL date to 99999999 so the grand total
                ' comes last, and Rows_order puts each day's "รวม" row after that day's orders.
                M_cd.Sql = String.Format("
                    WITH 
                    invoice_header AS (
                        SELECT 
                            ih.po_id,
                            MIN(ih.invoice_number) AS invoice_number,
                            MIN(pmi.payment_id) AS payment_id,
                            CASE WHEN SUM(CASE WHEN pmh.payment_status = N'ชำระแล้ว' THEN 0 ELSE 1 END) = 0 THEN N'ชำระแล้ว'
                                ELSE MIN(CASE WHEN pmh.payment_status <> N'ชำระแล้ว' THEN pmh.payment_status END) END AS payment_status
                        FROM tbl_invoice_Header_ap ih
                        LEFT JOIN tbl_payment_item pmi ON ih.invoice_id=pmi.invoice_id
                        LEFT JOIN tbl_payment_header pmh ON pmi.payment_id=pmh.payment_id
                        GROUP BY ih.po_id
                    ),
                    BillItemTotal AS ( 
	                    SELECT 
		                    po_id,
		                    SUM(quantity) AS total_Qty,
		                    SUM(quantity * unit_price) AS total_price,
		                    SUM(quantity * unit_service_cost) AS total_priceS,
							SUM(discount_amount) AS discount_item
	                    FROM tbl_PO_item
	                    GROUP BY po_id
                    ),

                    BillMain AS (
	                    SELECT 
		                    FORMAT(po.po_date, 'dd MMM yy', 'TH') AS po_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
		                    po.po_id,
		                    po.po_number,
                            po.quotaion_number,
		                    po.po_date,
		                    po.po_emName,
		                    po.po_supplier_id,
		                    po.po_remark,
		                    po.po_status,
                            po.type_payment,
		                    po.approved_by,
		                    po.approved_date,
		                    po.po_created_at,
		                    dl.DL_Name,
		                    dl.DL_Phone,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
		                    CAST(ISNULL(i.total_price, 0) AS DECIMAL(18,2)) AS total_price,
		                    CAST(ISNULL(i.total_priceS, 0) AS DECIMAL(18,2)) AS total_priceS,
							-- รวมราคาก่อนส่วนลด
							CAST(
							(ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0))
							AS DECIMAL(18,2)) AS total_before_discount,
							--ส่วนลด
							CAST(ISNULL(i.discount_item, 0) AS DECIMAL(18,2)) AS discount_item,
							CAST(ISNULL(po.discount_amount, 0) AS DECIMAL(18,2)) AS discount_header,
							-- รวมส่วนลดรายการและท้ายบิล
							CAST(
							ISNULL(i.discount_item, 0) + ISNULL(po.discount_amount, 0) 
							AS DECIMAL(18,2)) AS total_discount,
							-- ราคาหลังหักส่วนลด แต่ก่อน VAT
		                    CAST(
							(ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0) - 
							(ISNULL(i.discount_item, 0) + ISNULL(po.discount_amount, 0)))
							AS DECIMAL(18,2)) AS amount_after_discount,
							-- VAT
							po.vat_type,
							po.vat_percent,
							po.vat_amount,
							-- ราคารวมสุทธิหลัง VAT
							(po.total_amount) AS grand_total,
                            iv.invoice_number,
							iv.payment_id,
							ISNULL(iv.payment_status, N'ค้างชำระ') AS payment_status,
		                    1 AS Rows_order
	                    FROM tbl_PO_Header po
	                    LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON po.po_id = i.po_id
	                    LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON po.h_id = h.H_ID
                        LEFT JOIN invoice_header iv ON po.po_id=iv.po_id
               
                    ),

                    BillFiltered AS (
                        SELECT * FROM BillMain WHERE {0}
                    ),

                    DailySummary AS (
	                    SELECT 
                            FORMAT(po_date, 'dd MMM yy', 'TH') AS po_dateTH,
		                    NULL AS PJ_Name,
		                    NULL AS H_Name,
		                    NULL AS po_id,
		                    NULL AS po_number,
                            NULL AS quotaion_number,
		                    po_date,
		                    NULL AS po_emName,
		                    NULL AS po_supplier_id,
		                    NULL AS po_remark,
		                    NULL AS po_status,
                            NULL AS type_payment,
		                    NULL AS approved_by,
		                    NULL AS approved_date,
		                    NULL AS po_created_at,
		                    N'รวม' AS DL_Name,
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
                            NULL AS invoice_number,
							NULL AS payment_id,
							NULL AS payment_status,
		                    2 AS Rows_order
	                    FROM BillFiltered
	                    GROUP BY po_date
                    ),

                    TotalSummary AS (
	                    SELECT 
		                    NULL AS PJ_Name,
		                    NULL AS H_Name,
		                    NULL AS po_id,
		                    NULL AS po_number,
                            NULL AS quotaion_number,
		                    NULL AS pr_dateTH,
		                    NULL AS po_date,
		                    NULL AS po_emName,
		                    NULL AS po_supplier_id,
		                    NULL AS po_remark,
		                    NULL AS po_status,
                            NULL AS type_payment,
		                    NULL AS approved_by,
		                    NULL AS approved_date,
		                    NULL AS po_created_at,
		                    N'รวมทั้งหมด' AS DL_Name,
		                    NULL AS DL_Phone,
		                    ISNULL(SUM(total_Qty),0) AS total_Qty,
		                    ISNULL(SUM(total_price),0) AS total_price,
		                    ISNULL(SUM(total_priceS),0) AS total_priceS,
                            ISNULL(SUM(total_before_discount),0) AS total_before_discount,
							ISNULL(SUM(discount_item),0) AS discount_item,
							SUM(discount_header) AS discount_header,
							SUM(total_discount) AS total_discount,
							SUM(amount_after_discount) AS amount_after_discount,
							NULL AS vat_type,
							NULL AS vat_percent,
							SUM(vat_amount) AS vat_amount,
							SUM(grand_total) AS grand_total,
                            NULL AS invoice_number,
							NULL AS payment_id,
							NULL AS payment_status,
		                    3 AS Rows_order
	                    FROM BillFiltered
                    )

                    -- รวมทั้งหมด
                    SELECT * FROM (
	                    SELECT * FROM BillFiltered
	                    UNION ALL
	                    SELECT * FROM DailySummary
	                    UNION ALL
	                    SELECT * FROM TotalSummary
                    ) AS AllRows

                    ORDER BY
	                    ISNULL(CONVERT(INT, FORMAT(po_date, 'yyyyMMdd')), 99999999),
	                    Rows_order,
	                    po_id;
                    ", Sql_search)
                ' Because TotalSummary always contributes a row, a successful query returns at
                ' least one row.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Grid rows are added in the same order as dt, so grid index i and dt index i
                ' always refer to the same record.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    Dim Num As Integer = 0
                    For i As Integer = 0 To dt.Rows.Count - 1
                        ' chk is used only for summary rows. It replaces their column-0 cell with
                        ' an empty text cell.
                        Dim chk As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(i).Height = 28
                        If dt.Rows(i).Item("Rows_order") = 1 Then
                            ' The Tag holds, in this order, po_id, po_number, po_status and
                            ' invoice_number, all as strings. DataGridView1_CellClick_1 casts it
                            ' back to the same Tuple type, so a change here must also be made
                            ' there. Summary rows get no Tag.
                            .Rows(i).Tag = Tuple.Create(dt.Rows(i).Item("po_id").ToString, dt.Rows(i).Item("po_number").ToString, dt.Rows(i).Item("po_status").ToString, dt.Rows(i).Item("invoice_number").ToString)
                            ' Num counts only order rows, so numbering runs across summary rows
                            ' without gaps. Example: two orders on the 5th, the 5th's total, then
                            ' one order on the 6th are numbered 1, 2 and 3.
                            Num += 1
                            .Rows(i).Cells(1).Value = Num
                            .Rows(i).Cells(2).Value = dt.Rows(i).Item("po_dateTH").ToString
                            .Rows(i).Cells(3).Value = dt.Rows(i).Item("PJ_Name").ToString
                            .Rows(i).Cells(4).Value = dt.Rows(i).Item("H_Name").ToString
                            .Rows(i).Cells(5).Value = dt.Rows(i).Item("po_number").ToString
                            .Rows(i).Cells(6).Value = dt.Rows(i).Item("DL_Name").ToString
                            .Rows(i).Cells(17).Value = dt.Rows(i).Item("po_status").ToString
                            .Rows(i).Cells(18).Value = dt.Rows(i).Item("po_remark").ToString
                            .Rows(i).Cells(19).Value = dt.Rows(i).Item("quotaion_number").ToString
                            .Rows(i).Cells(20).Value = dt.Rows(i).Item("invoice_number").ToString

                            .Rows(i).Cells(21).Style.ForeColor = Color.Red

                            ' When an invoiced credit order is greyed, the later steps still
                            ' recolour cells 5, 17, 22, 10 and 16. Cell 21 stays grey unless its
                            ' type is "เงินสด", which turns it green.
                            If Not String.IsNullOrEmpty(dt.Rows(i).Item("invoice_number").ToString) AndAlso dt.Rows(i).Item("type_payment").ToString = "เครดิต" Then
                                For gg As Integer = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(gg).Style.ForeColor = Color.Gray
                                Next
                            End If

                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(17).Style.ForeColor = Color.Blue
                            ' Orders still "รออนุมัติ" show their number and status in red instead
                            ' of blue.
                            If dt.Rows(i).Item("po_status").ToString = "รออนุมัติ" Then
                                .Rows(i).Cells(5).Style.ForeColor = Color.Red
                                .Rows(i).Cells(17).Style.ForeColor = Color.Red
                            End If
                            .Rows(i).Cells(19).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            ''//ประเภทการชำระ
                            .Rows(i).Cells(21).Value = dt.Rows(i).Item("type_payment").ToString
                            If dt.Rows(i).Item("type_payment").ToString = "เงินสด" Then
                                .Rows(i).Cells(21).Style.ForeColor = Color.Green
                            End If

                            ''//เงื่อนไขการจ่ายเงิน PR invoice
                            .Rows(i).Cells(22).Value = dt.Rows(i).Item("payment_status").ToString
                            ' The payment status cell is red unless it reads "ชำระแล้ว". This is
                            ' set after the grey pass, so it always shows this colour.
                            .Rows(i).Cells(22).Style.ForeColor = Color.Red
                            If dt.Rows(i).Item("payment_status").ToString = "ชำระแล้ว" Then
                                .Rows(i).Cells(22).Style.ForeColor = Color.Green
                            End If
                        ElseIf dt.Rows(i).Item("Rows_order") = 2 Then
                            .Rows(i).Height = 24
                            chk.Value = ""
                            ' If putting the new cell into column 0 leaves the row with more cells
                            ' than there are columns, one cell is removed so the row's cells line
                            ' up with the columns again.
                            .Rows(i).Cells(0) = chk : If .Rows(i).Cells.Count > .Columns.Count Then .Rows(i).Cells.RemoveAt(1)

                            ' The day label goes in the dealer column, right-aligned so it sits
                            ' beside the numeric totals.
                            .Rows(i).Cells(6).Value = "รวม " & dt.Rows(i).Item("po_dateTH").ToString
                            .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            Next
                        ElseIf dt.Rows(i).Item("Rows_order") = 3 Then
                            .Rows(i).Height = 24
                            chk.Value = ""
                            .Rows(i).Cells(0) = chk : If .Rows(i).Cells.Count > .Columns.Count Then .Rows(i).Cells.RemoveAt(1)

                            .Rows(i).Cells(6).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                                ' Bold is applied only to the grand total row, with a new Font
                                ' created for each cell.
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' This runs for all three row kinds, so the before-discount and grand
                        ' total columns are always blue.
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(16).Style.ForeColor = Color.Blue

                        ' CDbl is safe for total_Qty only because every CTE keeps it non-NULL:
                        ' ISNULL in BillMain and TotalSummary, and a SUM of non-NULL values in
                        ' DailySummary.
                        .Rows(i).Cells(7).Value = CDbl(dt.Rows(i).Item("total_Qty")).ToString("#,##0")
                        ' The money columns go through M_gn.SafeToDoubleString. TotalSummary's
                        ' discount_header, total_discount, amount_after_discount, vat_amount and
                        ' grand_total are SUM without ISNULL, so they are NULL when no order
                        ' matches.
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_price"), "#,##0.00")
                        .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_priceS"), "#,##0.00")
                        .Rows(i).Cells(10).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_before_discount"), "#,##0.00")
                        .Rows(i).Cells(11).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("discount_item"), "#,##0.00")
                        .Rows(i).Cells(12).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("discount_header"), "#,##0.00")
                        .Rows(i).Cells(13).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_discount"), "#,##0.00")
                        .Rows(i).Cells(14).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("amount_after_discount"), "#,##0.00")
                        .Rows(i).Cells(15).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("vat_amount"), "#,##0.00")
                        .Rows(i).Cells(16).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("grand_total"), "#,##0.00")
                    Next
                Else
                    'ไม่พบข้อมูล---------------------------
                    .Rows.Add()
                    .Rows(0).Height = 28
                End If
            End With
            ' Reached only after the grid is filled without an exception, and this reopens reloads
            ' on activation.
            LoadErrorShown = False
        Catch ex As Exception
            LoadErrorShown = True
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is restored outside Try, so it runs on both the success and the Catch path,
        ' since Catch does not rethrow.
        Cursor.Current = Cursors.Default ' ลูกศรปกติ
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks are ignored on the header row, the row-header column, summary rows and the empty
        ' row, because none of them carry a Tag.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse DataGridView1.Rows(e.RowIndex).Tag Is Nothing Then Exit Sub
        Dim data = CType(DataGridView1.Rows(e.RowIndex).Tag, Tuple(Of String, String, String, String))
        po_id = data.Item1 : po_number = data.Item2 : po_status = data.Item3 : invoice_number = data.Item4
        ' Any click on an order row updates the stored PO fields. Only a click in the column
        ' headed "..." opens the menu, at the mouse position.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "..." Then ContextMenuStrip1.Show(MousePosition)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' These two items are hidden each time the menu opens, so of the three actions only print
        ' is shown from this menu.
        Btn_po_Edit.Visible = False
        btn_po_cancle.Visible = False
    End Sub

    Private Sub Btn_po_Print_Click(sender As Object, e As EventArgs) Handles Btn_po_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Print acts on the po_id stored by the last row click.
        M_bill_document.Fuc_Print_Preview_bill_PO(po_id)
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_po_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        ' Using the form's type name as a value gives its Visual Basic default instance. The
        ' values set below go onto that shared instance before it is shown.
        Dim frm As frm_PO_Create_bill = frm_PO_Create_bill
        ' The query loads the PO header with its dealer. The PR number is joined through
        ' ref_mr_id, and the PO is matched on po_id with single quotes doubled.
        M_cd.Sql = String.Format("
            SELECT
                -- ข้อมูล PO Header
                po.po_id,
                po.po_number,
                po.po_date,
                po.po_supplier_id,
                po.po_status,
                po.po_emName,
                po.po_remark,
                po.quotaion_number,
                po.delivery_date,
                po.approved_date,
                po.approved_by,
                po.pj_id,
                po.h_id,
                po.ref_mr_id,
                po.type_payment,
                po.discount_type,
                po.discount_amount,
                po.vat_type,
                po.vat_percent,
                po.vat_amount,
                po.total_amount,
                po.po_created_at,
                po.po_updated_at,
                po.po_supplier_id,
                -- ข้อมูล Dealer (Supplier)
                dl.DL_Name,
                dl.DL_Phone,
                dl.DL_Email,
                dl.DL_ad1,
                dl.DL_ad2,
                dl.DL_ad3,
                dl.DL_ad4,
                dl.DL_ad5,
                dl.DL_ad6,
                dl.DL_ad7,
                dl.DL_Post_ID,
                dl.DL_Taxid,
				pr.pr_number
            FROM dbo.tbl_PO_Header AS po
            LEFT OUTER JOIN dbo.TB_Dealer AS dl ON po.po_supplier_id = dl.DL_ID
			LEFT JOIN tbl_PR_Header pr ON po.ref_mr_id=pr.pr_id
            Where po.po_id='" & Replace(po_id, "'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count > 0 Then
            ' The remaining fields must be set in frm before ShowDialog, which is the last step of
            ' this method.
            frm.header_id = Convert.ToInt32(dt.Rows(0).Item("po_id"))
            frm.pj_id = dt.Rows(0).Item("pj_id").ToString
            frm.h_id = dt.Rows(0).Item("h_id").ToString
            frm.supplier_id = dt.Rows(0).Item("po_supplier_id").ToString
            frm.ref_mr_id = dt.Rows(0).Item("ref_mr_id").ToString
            frm.Txt_bill_Number.Text = dt.Rows(0).Item("po_number").ToString
            ' Each DateTimePicker value is assigned a String, which Visual Basic converts to Date
            ' implicitly.
            frm.DateTimePicker1.Value = dt.Rows(0).Item("po_date").ToString
            frm.DateTimePicker2_delivery.Value = dt.Rows(0).Item("delivery_date").ToString
            frm.DateTimePicker3_approved_date.Value = dt.Rows(0).Item("approved_date").ToString
            frm.Txt_Bil_DL_ID.Text = dt.Rows(0).Item("pr_number").ToString
            frm.quotaion_number_memo = dt.Rows(0).Item("quotaion_number").ToString
            frm.txt_dl_quotaion_number.Text = dt.Rows(0).Item("quotaion_number").ToString
            frm.Txt_Remark.Text = dt.Rows(0).Item("po_remark").ToString
            frm.txt_discountAmount.Text = dt.Rows(0).Item("discount_amount").ToString
            ' The text of vat_type is converted implicitly to Boolean to set the VAT-included
            ' checkbox.
            frm.chk_vatType_include.Checked = dt.Rows(0).Item("vat_type").ToString
            frm.ShowName_project_home()
            'สถานะใบสั่งซื้อ + ผู้ทำรายการ

            'GET ชื่อพนักงาน -----------------------------------
            M_cd.Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tb_User_Account ORDER BY FullName"
            M_cd.cmd_excuteComboBoxAndListBox(frm.Combo_EM_Name)
            frm.Combo_EM_Name.Text = dt.Rows(0).Item("po_emName").ToString

            'สถานะ
            frm.combo_Status.Items.Clear()
            frm.combo_Status.Items.Add("รออนุมัติ")
            frm.combo_Status.Items.Add("อนุมัติ")
            frm.combo_Status.Text = dt.Rows(0).Item("po_status").ToString
            'Combo_payment
            frm.Combo_payment.Items.Clear()
            frm.Combo_payment.Items.Add("เงินสด")
            frm.Combo_payment.Items.Add("เครดิต")
            frm.Combo_payment.Text = dt.Rows(0).Item("type_payment").ToString

            'GET ชื่อพนักงาน -----------------------------------
            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Division='โฟร์แมน' Order by FullName"
            ' Combo_EM_Name is filled a second time, with users in the "โฟร์แมน" division plus the
            ' logged-in user's name. po_emName is then applied again so it is the selected name
            ' after this fill.
            M_cd.cmd_excuteComboBoxAndListBox(frm.Combo_EM_Name)
            frm.Combo_EM_Name.Items.Add(M_permiss.Login_Fullname) ' ชื่อล็อกอิน
            frm.Combo_EM_Name.Text = dt.Rows(0).Item("po_emName").ToString

            'ผู้อนุมัติ
            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(frm.combo_approved_by)
            frm.combo_approved_by.Text = dt.Rows(0).Item("approved_by").ToString

            'ให้สถานะพิมพ์ในฟอร์ม
            frm.combo_Status.Enabled = False
            frm.Combo_EM_Name.Enabled = False
            frm.combo_approved_by.Enabled = False
            frm.DateTimePicker3_approved_date.Enabled = False

            If M_permiss.HasPermission("chk_43") = True Then
                frm.combo_Status.Enabled = True
                frm.Combo_EM_Name.Enabled = True
                frm.combo_approved_by.Enabled = True
                frm.DateTimePicker3_approved_date.Enabled = True
            End If

            ' The INNER JOIN returns no rows for a PO without items, which leaves the item grid
            ' empty.
            M_cd.Sql = String.Format("
                SELECT 
					po.po_id,
					material_id,
	                product_id,
	                quantity, 
	                unit_price,
                    unit_service_cost,
	                i.discount_amount,
				    p.P_Name,
                    p.P_Unit
                FROM tbl_PO_Header po
                INNER JOIN tbl_PO_item i ON po.po_id=i.po_id
			    LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                Where po.po_id='" & Replace(po_id, "'", "''") & "'")
            Dim dt_item As DataTable = M_cd.cmd_excuteTeDataTable()

            With frm.DataGridView1_insertPO

                .Rows.Clear()
                If dt_item.Rows.Count > 0 Then
                    For i As Integer = 0 To dt_item.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Column 0 gets material_id, column 2 a line number starting at 1, and
                        ' columns 3 to 9 the product and its amounts. Column 1 is not written.
                        .Rows(i).Cells(0).Value = dt_item.Rows(i).Item("material_id").ToString

                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = dt_item.Rows(i).Item("product_id").ToString
                        .Rows(i).Cells(4).Value = dt_item.Rows(i).Item("P_Name").ToString
                        .Rows(i).Cells(5).Value = dt_item.Rows(i).Item("P_Unit").ToString
                        .Rows(i).Cells(6).Value = CDbl(dt_item.Rows(i).Item("quantity")).ToString("#,##0")
                        .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(dt_item.Rows(i).Item("unit_price"), "#,##0.00") ' ราคาต่อหน่วย
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt_item.Rows(i).Item("unit_service_cost"), "#,##0.00") 'ค่าบริการ
                        .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt_item.Rows(i).Item("discount_amount"), "#,##0.00")
                    Next
                End If
            End With
            frm.Txt_bill_Number.Enabled = False
            ' CalculateTotal runs only after the item rows and txt_discountAmount are filled, so
            ' it works on the loaded values.
            frm.CalculateTotal()

            frm.btn_Save.Text = "แก้ไขข้อมูล"
            frm.btn_Save.ForeColor = Color.Red
            frm.ShowDialog()
        Else
            ' This is reached when no tbl_PO_Header row has the stored po_id.
            M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
        End If

    End Sub

    '//CANCLE
    Private Sub btn_po_cancle_Click(sender As Object, e As EventArgs) Handles btn_po_cancle.Click
        ' Nothing changes when the user answers No.
        If M_cd.confirm("คุณต้องการยกเลิกรายการของบิลนี้ (" & po_number & ")   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        'check มีข้อมูลในตาราง ใบงานมั้ย
        M_cd.Sql = "select count (*) from tbl_PO_item Where po_id='" & Replace(po_id, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_PO_item Where po_id='" & Replace(po_id, "'", "''") & "'"
            M_cd.cmd_excuteNonquery()
        End If
        ' The UPDATE runs on a SqlCommand built directly on M_cd.Cn when
        ' My.Settings.Swicht_ConnectionString_Control is empty, and on M_cd.Cn2 otherwise.
        M_cd.connect()
        ' The header row is kept, not deleted. Its supplier, quotation, project, house, PR link
        ' and amounts are reset, its status goes back to "รออนุมัติ", and po_id is passed as a
        ' parameter.
        M_cd.Sql = "UPDATE tbl_PO_Header SET
            po_supplier_id = '',
            po_status = 'รออนุมัติ',
            quotaion_number='',
            pj_id = '',
            h_id = '',
            ref_mr_id = 0,
            discount_amount = 0,
            vat_amount = 0,
            total_amount = 0,
            po_updated_at=CURRENT_TIMESTAMP
        WHERE po_id = @po_id"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@po_id", po_id)
        ' Zero affected rows means no header matched po_id, so the failure message is shown and
        ' the grid is not reloaded.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("ยกเลิกรายการ ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' The grid reloads before the success message, so the reset order is already shown
            ' behind the dialog.
            Search_Data_To_DataGridView1()
            M_cd.msg_ok("ยกเลิกรายการสำเร็จ", "สำเร็จ")
        End If
    End Sub

End Class
