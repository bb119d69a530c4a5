' Lists purchase-order bills in a grid, filtered by date range, project, home, payment type and
' dealer, with one row per order, a subtotal row per date and a final grand-total row. Each query
' is built into the shared Sql variable and then run by a cmd_excute* helper, so Sql must be set
' right before each helper call. The search stores each order's id, number, status and invoice in
' its grid row's Tag. A cell click copies those into the form fields. The context-menu print, edit
' and cancel handlers then act on that stored order.
Imports DevExpress.Utils

Public Class frm_PO_bill_cash
    ''' <summary>
    ''' Selected-order state, filled from a detail row's Tag on cell click and cleared when a row
    ''' without a Tag is clicked; print, edit and cancel all read these.
    ''' </summary>
    Dim po_id As String
    Dim po_number As String
    Dim po_status As String
    Dim invoice_number As String
    ''' <summary>
    ''' Set True before each activation reload and reset to False only when a search completes
    ''' without an exception, so after a failed search later activations skip reloading until a
    ''' search succeeds again.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_PO_bill_cash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' The payment filter starts with only the cash entry, so the search's type_payment
        ' condition is applied with that value unless the text is changed.
        Combo_payment.Items.Clear()
        Combo_payment.Items.Add("เงินสด")
        Combo_payment.Text = "เงินสด"

        ' Each combo gets its query results plus a trailing "ทั้งหมด" entry; the search treats
        ' that exact text as "no filter" for the field.
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' Default range is the whole current month, from its first day to its last.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'จัดกึ่งกลางแนวนอน
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells 'ปรับความกว้างชื่อคอลัมน์ อัตโนมัติ
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'คลิกที่ใดก็ได้ในแถวข้อมูล เพื่อเลือกทั้งแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'จัดให้สามารถตัดคำได้ และขึ้นบรรทัดใหม่ในเซลล์
            ' Columns 0 and 1 stay in view while scrolling horizontally; column 20 holds the
            ' invoice number, which is filled per row but never shown.
            .Columns(0).Frozen = True : .Columns(1).Frozen = True 'ตรีงคอลัมน์
            .Columns(20).Visible = False
        End With
    End Sub
    Private Sub frm_PO_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Every activation, including returning from the edit dialog, reloads the home list and
        ' the grid, unless the previous search failed.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call get_combo_homeName()
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused checks here and below make only user interaction trigger a search, not the
        ' Text assignments made while filling combos in code.
        If combo_PJ_Name.Focused = True Then
            Call get_combo_homeName()
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused = True Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment.SelectedIndexChanged
        If Combo_payment.Focused = True Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused = True Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        If CheckEdit_ex_colum.Focused = True Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the home list for the chosen project; with "ทั้งหมด" as project the list holds only
    ''' "ทั้งหมด", so the home filter is also dropped.
    ''' </summary>
    Private Sub get_combo_homeName()
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            cmd_excuteComboBoxAndListBox(combo_H_Home)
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
    ''' Runs the bill query, then rebuilds DataGridView1 row by row, formatting detail, daily
    ''' subtotal and grand-total rows differently by their Rows_order value of 1, 2 or 3.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' Columns 11 to 16 are the discount, after-discount, VAT and grand-total
                ' breakdown, shown only when the checkbox is ticked.
                If CheckEdit_ex_colum.Checked = True Then
                    .Columns(11).Visible = True : .Columns(12).Visible = True : .Columns(13).Visible = True : .Columns(14).Visible = True : .Columns(15).Visible = True : .Columns(16).Visible = True
                Else
                    .Columns(11).Visible = False : .Columns(12).Visible = False : .Columns(13).Visible = False : .Columns(14).Visible = False : .Columns(15).Visible = False : .Columns(16).Visible = False
                End If


                ' Both date bounds go through GetdateStart. The filter is applied inside BillMain,
                ' so daily and overall totals cover only the matching orders.
                Dim whereClause As String = "po_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & _
                        "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

                ' Each filter is added only when its combo is not on "ทั้งหมด"; quotes are doubled
                ' so names containing an apostrophe still form a valid literal.
                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    whereClause &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If
                If combo_H_Home.Text <> "ทั้งหมด" Then
                    whereClause &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If
                If Combo_payment.Text <> "ทั้งหมด" Then
                    whereClause &= " AND type_payment = '" & Combo_payment.Text.Replace("'", "''") & "'"
                End If
                If combo_dealer_Name.Text <> "ทั้งหมด" Then
                    whereClause &= " AND DL_Name = '" & combo_dealer_Name.Text.Replace("'", "''") & "'"
                End If


                ' invoice_header takes MIN per po_id so each order joins to at most one invoice;
                ' BillItemTotal sums items per order. For example, items 2×100 plus service 2×10,
                ' item discount 5 and header discount 15 give before-discount 220, total discount
                ' 20 and after-discount 200. grand_total is the stored po.total_amount, not
                ' recomputed. The sort key yyyyMMdd, with 99999999 when the date is null, puts
                ' each date's orders before that date's subtotal (Rows_order 1 then 2) and pushes
                ' the total row last.
                Sql = $"
                    WITH 
                    invoice_header AS (
                        SELECT 
                            po_id,
                            MIN(invoice_number) AS invoice_number 
                        FROM tbl_invoice_Header_ap
                        GROUP BY po_id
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
		                    1 AS Rows_order
	                    FROM tbl_PO_Header po
	                    LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON po.po_id = i.po_id
	                    LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON po.h_id = h.H_ID
                        LEFT JOIN invoice_header iv ON po.po_id=iv.po_id
                        WHERE {whereClause}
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
		                    2 AS Rows_order
	                    FROM BillMain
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
		                    3 AS Rows_order
	                    FROM BillMain
                    )

                    -- รวมทั้งหมด
                    SELECT * FROM (
	                    SELECT * FROM BillMain
	                    UNION ALL
	                    SELECT * FROM DailySummary
	                    UNION ALL
	                    SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY
	                    ISNULL(CONVERT(INT, FORMAT(po_date, 'yyyyMMdd')), 99999999),
	                    Rows_order,
	                    po_id;
                    "

                ' The grid is cleared after the query, so grid row i always corresponds to result
                ' row i while one grid row is added per result row.
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()

                ' TotalSummary aggregates without GROUP BY and so returns one row even when no
                ' order matches; its ISNULL-wrapped sums read 0 in that case.
                If dt1.Rows.Count > 0 Then
                    ' No counts only detail rows, so subtotal and total rows do not consume
                    ' running numbers.
                    Dim No As Integer = 0
                    For i As Integer = 0 To dt1.Rows.Count - 1
                        Dim cellUns As DataGridViewTextBoxCell = New DataGridViewTextBoxCell

                        .Rows.Add()
                        .Rows(i).Height = 28
                        If dt1.Rows(i)("Rows_order") = 1 Then
                            ' Only detail rows get a Tag; the tuple order (id, number, status,
                            ' invoice) must match the unpacking in DataGridView1_CellClick_1.
                            .Rows(i).Tag = Tuple.Create(dt1.Rows(i)("po_id").ToString(), dt1.Rows(i)("po_number").ToString(), dt1.Rows(i)("po_status").ToString(), dt1.Rows(i)("invoice_number").ToString())

                            No += 1
                            .Rows(i).Cells(1).Value = No
                            .Rows(i).Cells(2).Value = dt1.Rows(i)("po_dateTH").ToString
                            .Rows(i).Cells(3).Value = dt1.Rows(i)("PJ_Name").ToString
                            .Rows(i).Cells(4).Value = dt1.Rows(i)("H_Name").ToString
                            .Rows(i).Cells(5).Value = dt1.Rows(i)("po_number").ToString
                            .Rows(i).Cells(6).Value = dt1.Rows(i)("DL_Name").ToString
                            .Rows(i).Cells(17).Value = dt1.Rows(i)("po_status").ToString
                            .Rows(i).Cells(18).Value = dt1.Rows(i)("po_remark").ToString
                            .Rows(i).Cells(19).Value = dt1.Rows(i)("quotaion_number").ToString
                            .Rows(i).Cells(20).Value = dt1.Rows(i)("invoice_number").ToString
                            .Rows(i).Cells(21).Value = dt1.Rows(i)("type_payment").ToString

                            .Rows(i).Cells(19).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)

                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(17).Style.ForeColor = Color.Blue
                            ' Order number and status show red for the "รออนุมัติ" status, blue
                            ' for any other.
                            If dt1.Rows(i)("po_status").ToString = "รออนุมัติ" Then
                                .Rows(i).Cells(5).Style.ForeColor = Color.Red
                                .Rows(i).Cells(17).Style.ForeColor = Color.Red
                            End If

                            ' Payment column defaults to red and turns green only for cash.
                            .Rows(i).Cells(21).Style.ForeColor = Color.Red
                            ' A credit bill that already has an invoice is greyed across every
                            ' cell. This runs before the cash check, which can only recolour
                            ' column 21.
                            If Not String.IsNullOrEmpty(dt1.Rows(i)("invoice_number").ToString) AndAlso dt1.Rows(i)("type_payment").ToString = "เครดิต" Then
                                For j As Integer = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                                Next
                            End If
                            If dt1.Rows(i)("type_payment").ToString = "เงินสด" Then
                                .Rows(i).Cells(21).Style.ForeColor = Color.Green
                            End If

                        ElseIf dt1.Rows(i)("Rows_order") = 2 Then
                            .Rows(i).Height = 24
                            ' Column 0 of summary rows gets a fresh empty text cell; the guard
                            ' drops an extra cell if the row now has more cells than the grid has
                            ' columns.
                            cellUns.Value = "" : .Rows(i).Cells(0) = cellUns : If .Rows(i).Cells.Count > .Columns.Count Then .Rows(i).Cells.RemoveAt(1)
                            .Rows(i).Cells(6).Value = "รวม " & dt1.Rows(i)("po_dateTH").ToString
                            .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            Next
                        ElseIf dt1.Rows(i)("Rows_order") = 3 Then
                            .Rows(i).Height = 24
                            cellUns.Value = "" : .Rows(i).Cells(0) = cellUns : If .Rows(i).Cells.Count > .Columns.Count Then .Rows(i).Cells.RemoveAt(1)
                            .Rows(i).Cells(6).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                                ' The grand-total row is bold across every column, unlike the
                                ' daily subtotal rows.
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' The amount cells below are filled for all three row kinds. total_Qty is
                        ' ISNULL-wrapped in BillMain and summed over it elsewhere, so CDbl gets a
                        ' number for detail and daily rows.
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(16).Style.ForeColor = Color.Blue

                        .Rows(i).Cells(7).Value = CDbl(dt1.Rows(i)("total_Qty")).ToString("#,##0")
                        .Rows(i).Cells(8).Value = SafeToDoubleString(dt1.Rows(i)("total_price"), "#,##0.00")
                        .Rows(i).Cells(9).Value = SafeToDoubleString(dt1.Rows(i)("total_priceS"), "#,##0.00")
                        .Rows(i).Cells(10).Value = SafeToDoubleString(dt1.Rows(i)("total_before_discount"), "#,##0.00")
                        .Rows(i).Cells(11).Value = SafeToDoubleString(dt1.Rows(i)("discount_item"), "#,##0.00")
                        .Rows(i).Cells(12).Value = SafeToDoubleString(dt1.Rows(i)("discount_header"), "#,##0.00")
                        .Rows(i).Cells(13).Value = SafeToDoubleString(dt1.Rows(i)("total_discount"), "#,##0.00")
                        .Rows(i).Cells(14).Value = SafeToDoubleString(dt1.Rows(i)("amount_after_discount"), "#,##0.00")
                        .Rows(i).Cells(15).Value = SafeToDoubleString(dt1.Rows(i)("vat_amount"), "#,##0.00")
                        .Rows(i).Cells(16).Value = SafeToDoubleString(dt1.Rows(i)("grand_total"), "#,##0.00")
                    Next
                Else
                    ' Leaves a single blank row when the result is empty.
                    .Rows.Add()
                    .Rows(0).Height = 28
                End If

            End With
            ' Reached only after the grid is fully built, which re-enables the Activated reload.
            LoadErrorShown = False
        Catch ex As Exception
            ' Any failure in building the query, reading data or filling cells ends here with a
            ' message; the grid keeps whatever rows were added before the error.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects the clicked order; the context menu opens at the mouse only when the click is on the
    ''' "..." column of a detail row.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)

                ' Summary rows have no Tag, so clicking one clears the selection rather than
                ' keeping the previous order.
                If row.Tag IsNot Nothing Then
                    Dim data = CType(row.Tag, Tuple(Of String, String, String, String))
                    po_id = data.Item1
                    po_number = data.Item2
                    po_status = data.Item3
                    invoice_number = data.Item4

                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim CursorLocation As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(CursorLocation)
                    End If

                Else
                    po_id = Nothing
                    po_number = Nothing
                    po_status = Nothing
                    invoice_number = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' The edit and cancel items are hidden each time the menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_po_Edit.Visible = False
        btn_po_cancle.Visible = False
    End Sub

    Private Sub Btn_po_Print_Click(sender As Object, e As EventArgs) Handles Btn_po_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Uses po_id from the last clicked detail row.
        Call Fuc_Print_Preview_bill_PO(po_id)
    End Sub

    ''' <summary>
    ''' Fills frm_PO_Create_bill with the selected order's header, supplier, referenced PR number
    ''' and items, locks the approval fields unless the user has permission, then shows it modally
    ''' for editing.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_po_Edit.Click
        Cursor.Current = Cursors.WaitCursor

        With frm_PO_Create_bill

            ' The id is quote-doubled inside the literal; the dealer and PR joins are LEFT, so an
            ' order without a dealer or PR reference still returns its header.
            Sql = $"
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
            Where po.po_id='{Replace(po_id, "'", "''")}'"
            ' Zero rows means the selected order no longer exists, handled by the message at the
            ' end.
            Dim dt0 As DataTable = cmd_excuteTeDataTable()
            If dt0.Rows.Count > 0 Then


                ' Ids are passed to the edit form before its controls are filled, since
                ' ShowName_project_home and CalculateTotal below run on that form's state.
                .header_id = Convert.ToInt32(dt0.Rows(0)("po_id"))
                .pj_id = dt0.Rows(0)("pj_id").ToString()
                .h_id = dt0.Rows(0)("h_id").ToString
                .supplier_id = dt0.Rows(0)("po_supplier_id").ToString
                .ref_mr_id = dt0.Rows(0)("ref_mr_id").ToString

                .Txt_bill_Number.Text = dt0.Rows(0)("po_number").ToString
                ' Dates are read by converting the column to text and back with CDate, so a null
                ' delivery or approval date yields an empty string for CDate.
                .DateTimePicker1.Value = CDate(dt0.Rows(0)("po_date").ToString)
                .DateTimePicker2_delivery.Value = CDate(dt0.Rows(0)("delivery_date").ToString)
                .DateTimePicker3_approved_date.Value = CDate(dt0.Rows(0)("approved_date").ToString)
                .Txt_Bil_DL_ID.Text = dt0.Rows(0)("pr_number").ToString
                .quotaion_number_memo = dt0.Rows(0)("quotaion_number").ToString
                .txt_dl_quotaion_number.Text = dt0.Rows(0)("quotaion_number").ToString
                .Txt_Remark.Text = dt0.Rows(0)("po_remark").ToString
                .txt_discountAmount.Text = dt0.Rows(0)("discount_amount").ToString

                ' vat_type text is converted with CBool, so it must read as a Boolean, such as
                ' True/False or a number.
                .chk_vatType_include.Checked = CBool(dt0.Rows(0)("vat_type").ToString)

                .ShowName_project_home()


                Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tb_User_Account ORDER BY FullName"
                cmd_excuteComboBoxAndListBox(.Combo_EM_Name) : .Combo_EM_Name.Text = dt0.Rows(0)("po_emName").ToString

                .combo_Status.Items.Clear()
                .combo_Status.Items.Add("รออนุมัติ") : .combo_Status.Items.Add("อนุมัติ")
                .combo_Status.Text = dt0.Rows(0)("po_status").ToString

                .Combo_payment.Items.Clear()
                .Combo_payment.Items.Add("เงินสด") : .Combo_payment.Items.Add("เครดิต")
                .Combo_payment.Text = dt0.Rows(0)("type_payment").ToString

                Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Division='โฟร์แมน' Order by FullName"
                cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
                ' Appends the logged-in user's name so it can be chosen even when not in the
                ' foreman list.
                .Combo_EM_Name.Items.Add(Login_Fullname)
                .Combo_EM_Name.Text = dt0.Rows(0)("po_emName").ToString

                Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
                cmd_excuteComboBoxAndListBox(.combo_approved_by)
                .combo_approved_by.Text = dt0.Rows(0)("approved_by").ToString

                ' Status, employee, approver and approval date start disabled and are re-enabled
                ' only when HasPermission("chk_43") is true.
                .combo_Status.Enabled = False
                .Combo_EM_Name.Enabled = False
                .combo_approved_by.Enabled = False
                .DateTimePicker3_approved_date.Enabled = False

                If HasPermission("chk_43") Then
                    .combo_Status.Enabled = True
                    .Combo_EM_Name.Enabled = True
                    .combo_approved_by.Enabled = True
                    .DateTimePicker3_approved_date.Enabled = True
                End If

                ' Item lines are joined through the header with an INNER JOIN, so only items whose
                ' order header exists are loaded; product details come from a LEFT JOIN.
                Sql = $"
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
                Where po.po_id='{Replace(po_id, "'", "''")}'"
                Dim dt2 As DataTable = cmd_excuteTeDataTable()

                With .DataGridView1_insertPO : .Rows.Clear()
                    If dt2.Rows.Count > 0 Then
                        For i = 0 To dt2.Rows.Count - 1

                            .Rows.Add()
                            .Rows(i).Height = 28
                            .Rows(i).Cells(0).Value = dt2.Rows(i)("material_id").ToString
                            ' Column 2 is a 1-based line number; column 0 keeps material_id for
                            ' later saving.
                            .Rows(i).Cells(2).Value = i + 1
                            .Rows(i).Cells(3).Value = dt2.Rows(i)("product_id").ToString
                            .Rows(i).Cells(4).Value = dt2.Rows(i)("P_Name").ToString
                            .Rows(i).Cells(5).Value = dt2.Rows(i)("P_Unit").ToString
                            .Rows(i).Cells(6).Value = CDbl(dt2.Rows(i)("quantity")).ToString("#,##0")
                            .Rows(i).Cells(7).Value = SafeToDoubleString(dt2.Rows(i)("unit_price"), "#,##0.00")
                            .Rows(i).Cells(8).Value = SafeToDoubleString(dt2.Rows(i)("unit_service_cost"), "#,##0.00")
                            .Rows(i).Cells(9).Value = SafeToDoubleString(dt2.Rows(i)("discount_amount"), "#,##0.00")
                        Next
                    End If
                End With

                ' The bill number cannot be changed while editing an existing order.
                .Txt_bill_Number.Enabled = False
                ' Totals are recalculated from the grid just filled, so the form shows values
                ' derived from the items, not the stored total_amount.
                .CalculateTotal()

                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red


                ' Modal; when the dialog closes this form is activated again, which reloads the
                ' list.
                .ShowDialog()
            Else
                msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")

            End If

        End With
    End Sub

    ''' <summary>
    ''' Cancelling keeps the header row but empties it: all item lines are deleted, then supplier,
    ''' project, home and references are blanked, amounts zeroed and status reset to "รออนุมัติ".
    ''' </summary>
    Private Sub btn_po_cancle_Click(sender As Object, e As EventArgs) Handles btn_po_cancle.Click
        Dim result = confirm("คุณต้องการยกเลิกรายการของบิลนี้ (" & po_number & ")   ใช่หรือไม่ ?", "ยืนยัน")
        If result = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Items are deleted only after the count query confirms at least one exists for this
        ' po_id.
        Sql = "select count (*) from tbl_PO_item Where po_id='" & Replace(po_id, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete from tbl_PO_item Where po_id='" & Replace(po_id, "'", "''") & "'"
            cmd_excuteNonquery()
        End If

        ' connect() runs first because the command below is built directly on Cn or Cn2 rather
        ' than through a helper.
        connect()
        Sql = "UPDATE tbl_PO_Header SET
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
        ' The connection is Cn when the switch setting is empty, otherwise Cn2; the id is passed
        ' as a parameter, not concatenated.
        cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@po_id", po_id)

        ' Zero affected rows means no header has this po_id, so failure is reported and the grid
        ' is not refreshed.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("ยกเลิกรายการ ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' The grid is refreshed before the success message so the cancelled bill already shows
            ' zero totals.
            Search_Data_To_DataGridView1()
            msg_ok("ยกเลิกรายการสำเร็จ", "สำเร็จ")
        End If
    End Sub
End Class
