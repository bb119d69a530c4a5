' Shows purchase-order lines in a grid, filtered by date range, search text, project, home,
' payment type and product group. Load fills the filter combos. Each filter change, Enter in the
' search box, the search button or form activation calls Get_Data_To_GridView1. That method builds
' one SQL statement, reads it through M_cd and repaints DataGridView1 row by row. Clicking a row
' stores its PO id, number and status in the private fields, and the print button passes that
' stored id to M_bill_document. get_combo_homeName must run after the project combo changes,
' because the home list depends on the selected project.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class frm_PO_prd_list
    ''' <summary>
    ''' Set only by DataGridView1_CellClick_1 from the clicked row's Tag. It stays Nothing until a
    ''' row is clicked, and btn_print_Click sends whatever value it holds.
    ''' </summary>
    Private po_id As String
    Private po_number As String
    Private po_status As String
    ''' <summary>
    ''' Set to True in the Activated handler just before a reload and reset to False only at the end
    ''' of Get_Data_To_GridView1. If a load stops before that line, later activations skip the
    ''' reload.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_PO_prd_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' The literal "ทั้งหมด" entry is the sentinel that Get_Data_To_GridView1 and
        ' get_combo_homeName treat as "no filter". The other two entries are compared directly
        ' with tbl_PO_Header.type_payment, so they must match the stored values exactly.
        Combo_payment.Items.Clear()
        Combo_payment.Items.Add("เงินสด")
        Combo_payment.Items.Add("เครดิต")
        Combo_payment.Items.Add("ทั้งหมด")
        Combo_payment.Text = "ทั้งหมด"


        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        ' The sentinel is added after the query fills the list, so it sits below the project names
        ' and is then made the current text.
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"
        get_combo_homeName()

        ' TOP(500) is applied after DISTINCT and ordering, so only the first 500 group names
        ' alphabetically can be chosen as a filter.
        M_cd.Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"

        ' The default range covers the month containing Today, using the first-day and last-day
        ' helpers of M_gn.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 are frozen, and summary rows later rely on column 0 being
            ' replaceable by a plain text cell.
            .Columns(0).Frozen = True  'ตายตัวไม่ให้เลื่อน
            .Columns(1).Frozen = True
        End With

    End Sub
    Private Sub frm_PR_prd_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The flag stops a second reload while the previous one has not reached its reset line.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' get_combo_homeName resets the home combo to the sentinel, so the current choice is saved
        ' first and restored only if the rebuilt list still contains it.
        Dim selHome As String = combo_H_Home.Text
        get_combo_homeName()
        If combo_H_Home.Items.Contains(selHome) Then combo_H_Home.Text = selHome
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused checks make these handlers react only to user picks. Code that sets the
        ' Text, such as get_combo_homeName resetting the home combo, then triggers no extra query.
        If combo_PJ_Name.Focused = True Then
            get_combo_homeName()
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment.SelectedIndexChanged
        If Combo_payment.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other filter handlers, this one has no Focused check, so it queries on every
    ''' selection change, including changes made in code.
    ''' </summary>
    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        Get_Data_To_GridView1()
    End Sub

    Private Sub get_combo_homeName()
        ' With a real project chosen, only homes joined to that project name are listed. Quotes
        ' are doubled so the name stays a valid T-SQL string literal.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            ' For the sentinel, the list is cleared explicitly and left with the sentinel as its
            ' only entry.
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If

    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is the Enter key. Marking the event handled keeps the TextBox from processing
        ' that key itself before the reload.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            Dim Str_Search = M_gn.CleanTextinput(txt_Search.Text)
            Dim whereClause As String
            ' The cleaned search text is matched as a substring of the product id, product name or
            ' PO number. An empty search gives LIKE '%%', which matches any non-null value in
            ' those columns.
            whereClause = "po_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) &
                        "' 
            AND (product_id LIKE '%" & Str_Search & "%' OR P_Name LIKE '%" & Str_Search & "%' OR po_number LIKE '%" & Str_Search & "%')"
            ' Each optional filter is appended only when its combo is not on the sentinel, and
            ' single quotes are doubled before the value goes into the literal.
            If combo_PJ_Name.Text <> "ทั้งหมด" Then
                whereClause &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            End If
            If combo_H_Home.Text <> "ทั้งหมด" Then
                whereClause &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
            End If
            If Combo_payment.Text <> "ทั้งหมด" Then
                whereClause &= " AND type_payment = '" & Combo_payment.Text.Replace("'", "''") & "'"
            End If
            If Combo_category.Text <> "ทั้งหมด" Then
                whereClause &= " AND P_GrName = '" & Combo_category.Text.Replace("'", "''") & "'"
            End If

            ' PO_Main yields one row per PO item. Its LEFT JOINs keep a PO that has no items, with
            ' ISNULL turning its amounts into 0. invoice_Header keeps only the smallest invoice
            ' number per po_id, so a PO with several invoices does not multiply its item rows.
            ' Example: quantity 3, unit_price 100, unit_service_cost 10 and discount 20 give
            ' total_price 300, total_service_cost 30, total_price_item 330 and
            ' total_price_itemNext 310. Daily_Summary sums PO_Main per po_date value, and
            ' Total_Summary sums all of PO_Main into one row whose po_date is NULL.
            M_cd.Sql = $"
            WITH 
                invoice_Header AS (
                SELECT 
                      po_id,
                      MIN(invoice_number) AS invoice_number 
                      FROM tbl_invoice_Header_ap
                      GROUP BY po_id
                    ),
                PO_Main AS (
                SELECT
                    FORMAT(po.po_date, 'dd MMM yy', 'TH') AS po_dateTH,
                    FORMAT(po.delivery_date, 'dd MMM yy', 'TH') AS delivery_dateTH,
                    FORMAT(po.approved_date, 'dd MMM yy', 'TH') AS approved_dateTH,
                    pj.PJ_ID,
                    pj.PJ_Name,
                    pj.PJ_FM_Name,
                    pj.PJ_FM_Phone,
                    h.H_ID,
                    h.H_Name,
                    po.po_id,
                    po.po_number,
                    po.po_emName,
                    po.po_supplier_id,
                    po.po_remark,
                    po.po_status,
					po.type_payment,
                    po.approved_by,
                    po.quotaion_number,
                    dl.DL_Name,
                    i.product_id,
                    p.P_Bran,
                    p.P_GrName,
                    p.P_Name,
                    p.P_Unit,
		               -- ราคาต่อหน่วยและจำนวน
                    ISNULL(i.quantity, 0) AS quantity,
                    ISNULL(i.unit_price, 0) AS unit_price,
                    CAST(ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0) AS DECIMAL(18, 2)) AS total_price,

                    ISNULL(i.unit_service_cost, 0) AS unit_service_cost,
                    CAST(ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0) AS DECIMAL(18, 2)) AS total_service_cost,
		            -- รวมราคาสินค้า+บริการ
                    CAST(
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) +
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0))
                    AS DECIMAL(18, 2)) AS total_price_item,
		             -- ส่วนลดรายการ
                    ISNULL(i.discount_amount, 0) AS discount_amount_item,
		               -- รวมราคาสินค้า+บริการ หักส่วนลดรายการ
                    CAST(
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) +
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0)) -
                        ISNULL(i.discount_amount, 0)
                    AS DECIMAL(18, 2)) AS total_price_itemNext,
                    po.po_date,
                    iv.invoice_number,
                    1 AS Rows_order
                FROM tbl_PO_Header po
                LEFT JOIN tbl_PO_item i ON po.po_id = i.po_id
                LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
                LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
                LEFT JOIN TB_Home h ON po.h_id = h.H_ID
                LEFT JOIN invoice_Header iv ON po.po_id=iv.po_id
                WHERE {whereClause}
            ),

            Daily_Summary AS (
                SELECT 
                    NULL AS PJ_ID,
                    NULL AS PJ_Name,
                    NULL AS PJ_FM_Name,
                    NULL AS PJ_FM_Phone,
                    NULL AS H_ID,
                    NULL AS H_Name,
                    NULL AS po_id,
                    NULL AS po_number,
                    NULL AS po_emName,
                    NULL AS po_supplier_id,
                    NULL AS po_remark,
                    NULL AS po_status,
					NULL AS type_payment,
                    NULL AS approved_by,
                    NULL AS quotaion_number,
                    NULL AS product_id,
                    NULL AS P_Bran,
                    NULL AS P_GrName,
                    NULL AS P_Name,
                    NULL AS P_Unit,
                    NULL AS delivery_dateTH,
                    NULL AS approved_dateTH,
                    N'รวม '+ FORMAT(po_date, 'dd MMM yy', 'TH') AS DL_Name,
                    NULL AS po_dateTH,
                    SUM(quantity) AS quantity,
                    NULL AS unit_price,
                    SUM(total_price) AS total_price,
                    NULL AS unit_service_cost,
                    SUM(total_service_cost) AS total_service_cost,
		            SUM(total_price_item) AS total_price_item,
                    SUM(discount_amount_item) AS discount_amount_item,
                    SUM(total_price_itemNext) AS total_price_itemNext,
                    po_date,
                    NULL AS invoice_number,
                    2 AS Rows_order
                FROM PO_Main
                GROUP BY po_date
            ),

            Total_Summary AS (
                SELECT 
                    NULL AS PJ_ID,
                    NULL AS PJ_Name,
                    NULL AS PJ_FM_Name,
                    NULL AS PJ_FM_Phone,
                    NULL AS H_ID,
                    NULL AS H_Name,
                    NULL AS po_id,
                    NULL AS po_number,
                    NULL AS po_emName,
                    NULL AS po_supplier_id,
                    NULL AS po_remark,
                    NULL AS po_status,
					NULL AS type_payment,
                    NULL AS approved_by,
                    NULL AS quotaion_number,
                    NULL AS product_id,
                    NULL AS P_Bran,
                    NULL AS P_GrName,
                    NULL AS P_Name,
                    NULL AS P_Unit,
                    NULL AS delivery_dateTH,
                    NULL AS approved_dateTH,
                    N'รวมทั้งหมด' AS DL_Name,
                    NULL AS po_dateTH,
                    ISNULL(SUM(quantity),0) AS quantity,
                    NULL AS unit_price,
                    ISNULL(SUM(total_price),0) AS total_price,
                    NULL AS unit_service_cost,
                    ISNULL(SUM(total_service_cost),0) AS total_service_cost,
		            ISNULL(SUM(total_price_item),0) AS total_price_item,
                    ISNULL(SUM(discount_amount_item),0) AS discount_amount_item,
		            ISNULL(SUM(total_price_itemNext),0) AS total_price_itemNext,
                    NULL AS po_date,
                    NULL AS invoice_number,
                    3 AS Rows_order
                FROM PO_Main
            )

            SELECT * FROM (
                SELECT * FROM PO_Main
                UNION ALL
                SELECT * FROM Daily_Summary
                UNION ALL
                SELECT * FROM Total_Summary
            ) AS Combined
            ORDER BY 
                ISNULL(CONVERT(INT, FORMAT(po_date, 'yyyyMMdd')), 99999999),
                Rows_order,
                po_id;
            "

            'หมายเหตุ:
            'Rows_order = 1 → แถวข้อมูลปกติ(Main)
            'Rows_order = 2 → แถวสรุปยอดรายวัน(Daily Summary)
            'Rows_order = 3 → แถวสรุปยอดรวมทั้งหมด(Total Summary)

            'วินาม = แถวสรุปยอดรายวันจะแสดงก่อนทุกครั้งที่เปลี่ยนวัน
            '       แถวสรุปยอดรวมทั้งหมดจะอยู่ท้ายสุดเสมอ

            Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
            ' The grid is cleared and refilled in query order, so grid row J always matches DT row
            ' J.
            .Rows.Clear()
            ' i numbers only item rows (Rows_order 1). Summary rows leave column 1 untouched, so
            ' the numbering continues across days without gaps.
            Dim i As Integer = 0
            For J As Integer = 0 To DT.Rows.Count - 1

                .Rows.Add()
                .Rows(J).Height = 28
                ' Every row added here gets a Tag. Summary rows have NULL po_id, po_number and
                ' po_status, which ToString turns into empty strings.
                .Rows(J).Tag = Tuple.Create(DT.Rows(J)("po_id").ToString(), DT.Rows(J)("po_number").ToString(), DT.Rows(J)("po_status").ToString())
                .Rows(J).Cells(2).Value = DT.Rows(J)("po_dateTH").ToString()
                .Rows(J).Cells(3).Value = DT.Rows(J)("PJ_Name").ToString()
                .Rows(J).Cells(4).Value = DT.Rows(J)("H_Name").ToString()
                .Rows(J).Cells(5).Value = DT.Rows(J)("po_number").ToString()
                .Rows(J).Cells(6).Value = DT.Rows(J)("P_GrName").ToString()
                .Rows(J).Cells(7).Value = DT.Rows(J)("product_id").ToString()
                .Rows(J).Cells(8).Value = DT.Rows(J)("P_Name").ToString()
                .Rows(J).Cells(9).Value = DT.Rows(J)("P_Unit").ToString()
                ' The quantity cell is formatted without decimals, and the money cells go through
                ' M_gn.SafeToDoubleString with two decimals.
                .Rows(J).Cells(10).Value = CDbl(DT.Rows(J)("quantity")).ToString("#,##0")
                .Rows(J).Cells(11).Value = M_gn.SafeToDoubleString(DT.Rows(J)("total_price"), "#,##0.00")
                .Rows(J).Cells(12).Value = M_gn.SafeToDoubleString(DT.Rows(J)("total_service_cost"), "#,##0.00")
                .Rows(J).Cells(13).Value = M_gn.SafeToDoubleString(DT.Rows(J)("total_price_item"), "#,##0.00")
                .Rows(J).Cells(14).Value = M_gn.SafeToDoubleString(DT.Rows(J)("discount_amount_item"), "#,##0.00")
                .Rows(J).Cells(15).Value = M_gn.SafeToDoubleString(DT.Rows(J)("total_price_itemNext"), "#,##0.00")
                .Rows(J).Cells(16).Value = DT.Rows(J)("po_status").ToString()
                .Rows(J).Cells(17).Value = DT.Rows(J)("invoice_number").ToString()
                .Rows(J).Cells(18).Value = DT.Rows(J)("type_payment").ToString()
                .Rows(J).Cells(13).Style.ForeColor = Color.Blue

                ' Rows_order tells apart the three kinds of rows that the SQL sort interleaves:
                ' item rows first, then each day's summary, and the grand total last.
                If DT.Rows(J)("Rows_order") = 1 Then

                    'นับลำดับ เป็น รายการ
                    i = i + 1
                    .Rows(J).Cells(1).Value = i
                    .Rows(J).Cells(16).Style.ForeColor = Color.Blue
                    'ใบแจ้งหนี้(API)

                    'ถ้ามีข้อมูลฝั่งขวา ให้เปลี่ยนสีอักษรทั้งแถว
                    If Not String.IsNullOrEmpty(DT.Rows(J)("invoice_number").ToString()) Then
                        For c As Integer = 0 To .Columns.Count - 1
                            .Rows(J).Cells(c).Style.ForeColor = Color.Gray
                        Next
                    End If
                    .Rows(J).Cells(5).Style.ForeColor = Color.Blue


                    '-----------------------------2-สถานะ เสร็จสิ้น...รออนุมัติ....อนุมัติแล้ว....ยกเลิก-----------------------------
                    If DT.Rows(J)("po_status").ToString() = "รออนุมัติ" Then
                        .Rows(J).Cells(5).Style.ForeColor = Color.Red
                        .Rows(J).Cells(16).Style.ForeColor = Color.Red
                    End If

                    '-----------------------------3-การชำระ เงินสด....เครดิต-----------------------------
                    .Rows(J).Cells(18).Style.ForeColor = Color.Red
                    If DT.Rows(J)("type_payment").ToString() = "เงินสด" Then
                        .Rows(J).Cells(18).Style.ForeColor = Color.Green
                    End If

                ElseIf DT.Rows(J)("Rows_order") = 2 Then

                    .Rows(J).Height = 24
                    ' Column 0's cell is replaced by a plain text cell so the summary row can show
                    ' an empty value there. If the replacement leaves more cells than columns, the
                    ' cell at index 1 is removed to bring the count back in line.
                    .Rows(J).Cells(0) = New DataGridViewTextBoxCell() : If .Rows(J).Cells.Count > .Rows(J).DataGridView.ColumnCount Then .Rows(J).Cells.RemoveAt(1)
                    .Rows(J).Cells(0).Value = ""
                    ' Column 8 is right-aligned on summary rows only.
                    .Rows(J).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    For C = 0 To .Columns.Count - 1
                        .Rows(J).Cells(C).Style.BackColor = Color.LightGray
                    Next
                ElseIf DT.Rows(J)("Rows_order") = 3 Then
                    .Rows(J).Height = 24
                    ' The grand-total row is styled like a daily summary, and its loop
                    ' additionally sets every cell in bold.
                    .Rows(J).Cells(0) = New DataGridViewTextBoxCell() : If .Rows(J).Cells.Count > .Rows(J).DataGridView.ColumnCount Then .Rows(J).Cells.RemoveAt(1)
                    .Rows(J).Cells(0).Value = ""
                    .Rows(J).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    For C = 0 To .Columns.Count - 1
                        .Rows(J).Cells(C).Style.BackColor = Color.LightGray
                        .Rows(J).Cells(C).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                End If
            Next
        End With
        ' Reaching this line means the grid was filled, so the next form activation may reload.
        LoadErrorShown = False

        Cursor.Current = Cursors.Default

    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                ' Rows filled by Get_Data_To_GridView1 always carry a Tuple of three strings, so
                ' this cast matches them. A row with no Tag clears the stored selection instead.
                If row.Tag IsNot Nothing Then
                    Dim data As Tuple(Of String, String, String) = DirectCast(row.Tag, Tuple(Of String, String, String))
                    po_id = data.Item1
                    po_number = data.Item2
                    po_status = data.Item3
                    ' The menu opens only from the "..." column and only for item rows, because
                    ' summary rows have an empty po_id. It is placed at the current screen cursor
                    ' position.
                    If .Columns(e.ColumnIndex).HeaderText = "..." AndAlso Not String.IsNullOrEmpty(po_id) Then
                        Dim mousePos As New Point(MousePosition.X, MousePosition.Y)
                        'ContextMenuStrip1 อยู่ใน"ฟอร์ม"แล้ว เรียกใช้โดยตรงได้เลย
                        ContextMenuStrip1.Show(mousePos)
                    End If
                Else
                    po_id = Nothing
                    po_number = Nothing
                    po_status = Nothing
                End If
            End If
        End With
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click

        ' The print preview uses the po_id from the last row click. It can be Nothing or empty if
        ' no item row has been clicked since the form opened.
        M_bill_document.Fuc_Print_Preview_bill_PO(po_id)

    End Sub

End Class
