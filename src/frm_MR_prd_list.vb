''' <summary>
''' Lists material-request items in a grid, filtered by a date range, a search text, and project,
''' house, status and category combo boxes. Every filter change, the search button, Enter in the
''' search box and form activation funnel into Get_Data_To_GridView1, which builds one WHERE clause
''' and runs a three-part query. The query returns item rows, a subtotal row per request date and a
''' grand-total row. Each item row's Tag carries the request id, PO number and status. A cell click
''' copies that Tag into the mr_id, po_number and status fields, and the print button later reads
''' mr_id.
''' </summary>
Public Class frm_MR_prd_list
    ''' <summary>
    ''' Re-entry guard for the Activated handler: set True before loading and reset to False only at
    ''' the end of Get_Data_To_GridView1, so an activation raised while a load is running does
    ''' nothing; if a load throws before its end, later activations stay skipped until another load
    ''' completes.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_CheckStatus_Bil_PR_Forman_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        '---------COMBO STATUS-------------------*
        combo_Status.Items.Clear()
        ' Items are matched by exact text in Get_Data_To_GridView1; the third item is the
        ' catch-all value, and every combo box that has it skips its own filter when it is
        ' selected.
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        ' Setting Text here does not trigger a query, because the SelectedIndexChanged handlers
        ' act only when their combo box has focus.
        combo_Status.Text = "ทั้งหมด"
        '------PJ_Name-----------------*
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)

        ' The catch-all item is appended after the loaded project names, so it sits at the end of
        ' the list.
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"
        '------ H_Home-----------------*
        get_combo_homeName()

        ' TOP(300) caps the category list at 300 distinct group names, so a category past that
        ' point cannot be chosen as a filter.
        M_cd.Sql = "select Distinct TOP(300) P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)

        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"
        '-----------วันที่----------
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        With DataGridView1
            'Fonts 
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            'Resize 
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Freezing columns 0 and 1 keeps the action cell and the running number visible while
            ' the wide grid scrolls horizontally.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
            'permission 
            For i As Integer = 0 To .Columns.Count - 1
                If Not M_permiss.HasPermission("chk_40") Then
                    If i >= 11 And i <= 13 Then
                        .Columns(i).Visible = False
                    End If
                End If
            Next

        End With
    End Sub
    Private Sub frm_MR_prd_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' Rebuilds the house list before querying so the house filter matches the currently
        ' selected project.
        get_combo_homeName()
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub get_combo_homeName()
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
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused check limits this to user selections, so filling or resetting the combo from
        ' code does not start extra queries.
        If combo_PJ_Name.Focused Then
            ' The house list is rebuilt and reset to the catch-all first, so a house from the
            ' previous project is not applied as a filter on the new one.
            get_combo_homeName()
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused Then

            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        If Combo_category.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled consumes Enter so the text box does not process it after the
            ' search runs.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' searchText is matched as a substring (LIKE '%text%') against product id, product
            ' name and request number; an empty box therefore matches every row in the date range.
            Dim searchText = M_gn.CleanTextinput(txt_Search.Text).Replace("'", "''")
            ' Both picker values pass through M_gn.GetdateStart, and the two values become the
            ' inclusive BETWEEN bounds on mr_date.
            Dim whereClause As String = "mr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' 
            AND (product_id LIKE '%" & searchText & "%' OR P_Name LIKE '%" & searchText & "%' OR mr_number LIKE '%" & searchText & "%')"

            If combo_PJ_Name.Text <> "ทั้งหมด" Then
                ' The filters use the aliases m, pj, th, d and p, and each of the three SELECT
                ' blocks below joins with those same aliases, so this single clause is valid in
                ' all three; a new filter must use a column reachable through them.
                whereClause &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            End If

            If combo_H_Home.Text <> "ทั้งหมด" Then
                whereClause &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
            End If

            If combo_Status.Text <> "ทั้งหมด" Then
                whereClause &= " AND m.mr_status = '" & combo_Status.Text.Replace("'", "''") & "'"
            End If

            If Combo_category.Text <> "ทั้งหมด" Then
                whereClause &= " AND P_GrName = '" & Combo_category.Text.Replace("'", "''") & "'"
            End If

            ' The left join on cte_po_number matches by material_id alone, so an item whose
            ' material appears on several POs returns once per PO and is counted once per PO in
            ' the totals. Rows_order_date is the request date as a yyyyMMdd integer, so it sorts
            ' in date order, and 99999999 exceeds any such value, so the grand total sorts last.
            ' Within a date, Rows_order 1, 2, 3 puts items before their subtotal. HAVING drops
            ' empty groups, and with no matching rows the ungrouped total yields a NULL sum and is
            ' dropped too.
            M_cd.Sql = String.Format("
            WITH 
cte_po_number AS (
                SELECT 
                    i.material_id, 
                    h.po_number
                FROM tbl_PO_Header h
				INNER JOIN tbl_PO_item i ON h.po_id=i.po_id
            ),

            cte_Main AS (
                SELECT 
                    CAST(FORMAT(m.mr_date,'yyyyMMdd','EN') AS INT) AS Rows_order_date, 
                    FORMAT(m.mr_date,'dd MMM yy','TH') AS mr_dateTH,  
                    FORMAT(m.request_date,'dd MMM yy','TH') AS request_dateTH,
                    pj.PJ_Name,
                    pj.pj_id,
                    m.h_id, 
                    th.H_Name,
                    m.mr_id,
                    m.mr_number,
                    m.mr_status,
                    d.material_id,
                    d.quantity, 
                    d.unit_price,
                    d.unit_service_cost, 
                    CAST(d.quantity * d.unit_price AS DECIMAL(18,2)) AS total_price,
                    CAST(d.quantity * d.unit_service_cost AS DECIMAL(18,2)) AS total_service_cost,
                    CAST((d.quantity * d.unit_price) + (d.quantity * d.unit_service_cost) AS DECIMAL(18,2)) AS total_priceNext,
                    d.product_id,
                    p.P_GrName,
                    p.P_Name, 
                    p.P_Unit,
                    po.po_number,
                    1 AS Rows_order -- รายการหลัก
                FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                INNER JOIN tbl_MR_item d ON m.mr_id = d.mr_id  
                LEFT JOIN TB_Product p ON d.product_id = p.P_ID
                LEFT JOIN cte_po_number po ON d.material_id = po.material_id
                WHERE {0}
            )

            SELECT * FROM cte_Main

            UNION ALL

            -- แถวผลรวมประจำวัน
            SELECT 
                CAST(FORMAT(m.mr_date,'yyyyMMdd','EN') AS INT) AS Rows_order_date, 
                NULL AS mr_dateTH,  
                NULL AS request_dateTH,
                NULL AS PJ_Name,
                NULL AS pj_id,
                NULL AS h_id, 
                NULL AS H_Name,
                NULL AS mr_id,
                NULL AS mr_number,
                NULL AS mr_status,
                NULL AS material_id,
                SUM(d.quantity) AS quantity,
                NULL AS unit_price,
                NULL AS unit_service_cost,
                CAST(SUM(d.quantity * d.unit_price) AS DECIMAL(18,2)) AS total_price,
                CAST(SUM(d.quantity * d.unit_service_cost) AS DECIMAL(18,2)) AS total_service_cost,
                CAST(SUM((d.quantity * d.unit_price) + (d.quantity * d.unit_service_cost)) AS DECIMAL(18,2)) AS total_priceNext,
                NULL AS product_id,
                NULL AS P_GrName,
                (N'รวม ' + FORMAT(m.mr_date,'dd MMM yy','TH')) AS P_Name,  
                NULL AS P_Unit,
                NULL AS po_number,
                2 AS Rows_order -- ผลรวมประจำวัน
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                INNER JOIN tbl_MR_item d ON m.mr_id = d.mr_id  
                LEFT JOIN TB_Product p ON d.product_id = p.P_ID
                LEFT JOIN cte_po_number po ON d.material_id = po.material_id
            WHERE {0} 
            GROUP BY m.mr_date
            HAVING SUM(d.quantity) > 0 -- ป้องกันการแสดงแถวที่ไม่มีข้อมูล

            UNION ALL

            -- แถวผลรวมสุทธิ
            SELECT 
                99999999 AS Rows_order_date, 
                NULL AS mr_dateTH,  
                NULL AS request_dateTH,
                NULL AS PJ_Name,
                NULL AS pj_id,
                NULL AS h_id, 
                NULL AS H_Name,
                NULL AS mr_id,
                NULL AS mr_number,
                NULL AS mr_status,
                NULL AS material_id,
                SUM(d.quantity) AS quantity,
                NULL AS unit_price,
                NULL AS unit_service_cost,
                CAST(SUM(d.quantity * d.unit_price) AS DECIMAL(18,2)) AS total_price,
                CAST(SUM(d.quantity * d.unit_service_cost) AS DECIMAL(18,2)) AS total_service_cost,
                CAST(SUM((d.quantity * d.unit_price) + (d.quantity * d.unit_service_cost)) AS DECIMAL(18,2)) AS total_priceNext,
                NULL AS product_id,
                NULL AS P_GrName,
                N'รวมสุทธิ ' AS P_Name, 
                NULL AS P_Unit,
                NULL AS po_number,
                3 AS Rows_order -- ผลรวมสุทธิ
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                INNER JOIN tbl_MR_item d ON m.mr_id = d.mr_id  
                LEFT JOIN TB_Product p ON d.product_id = p.P_ID
                LEFT JOIN cte_po_number po ON d.material_id = po.material_id
            WHERE {0} 
            HAVING SUM(d.quantity) > 0 -- ป้องกันการแสดงแถวที่ไม่มีข้อมูล
            ORDER BY Rows_order_date ASC, Rows_order ASC;
            ", whereClause)

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            ' Rows are added in step with dt, so grid row i always mirrors dt row i in the
            ' indexing below.
            .Rows.Clear()
            Dim num = 0

            For i = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                ' For subtotal and total rows the three fields are NULL, so ToString gives empty
                ' strings; the Tag is still set, and the click handler relies on the empty mr_id
                ' to skip the menu.
                .Rows(i).Tag = Tuple.Create(dt.Rows(i)("mr_id").ToString(), dt.Rows(i)("po_number").ToString(), dt.Rows(i)("mr_status").ToString())
                .Rows(i).Cells(2).Value = dt.Rows(i)("mr_dateTH").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("PJ_Name").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("H_Name").ToString
                .Rows(i).Cells(5).Value = dt.Rows(i)("mr_number").ToString
                .Rows(i).Cells(6).Value = dt.Rows(i)("P_GrName").ToString
                .Rows(i).Cells(7).Value = dt.Rows(i)("product_id").ToString
                .Rows(i).Cells(8).Value = dt.Rows(i)("P_Name").ToString
                .Rows(i).Cells(9).Value = dt.Rows(i)("P_Unit").ToString
                ' CDbl is applied directly, unlike the money columns that go through
                ' SafeToDoubleString; subtotal and total rows always have a quantity because
                ' HAVING requires SUM(quantity) > 0.
                .Rows(i).Cells(10).Value = CDbl(dt.Rows(i)("quantity")).ToString("#,##0")
                .Rows(i).Cells(11).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_price"), "#,##0.00")
                .Rows(i).Cells(12).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_service_cost"), "#,##0.00")
                .Rows(i).Cells(13).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_priceNext"), "#,##0.00")
                .Rows(i).Cells(14).Value = dt.Rows(i)("request_dateTH").ToString
                .Rows(i).Cells(15).Value = dt.Rows(i)("mr_status").ToString()
                .Rows(i).Cells(16).Value = dt.Rows(i)("po_number").ToString

                If dt.Rows(i)("Rows_order") = 1 Then
                    ' num counts only item rows, so with three items on one day, a subtotal, and
                    ' two items on the next day, column 1 shows 1, 2, 3, blank, 4, 5.
                    num = num + 1
                    .Rows(i).Cells(1).Value = num
                    .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(15).Style.ForeColor = Color.Blue

                    ' Coloring order matters: blue is applied first, a PO number then turns every
                    ' cell gray, and afterwards status red and PO green are set. An item with a PO
                    ' that is awaiting approval ends up gray apart from a red status cell and a
                    ' green PO cell.
                    If Not String.IsNullOrEmpty(dt.Rows(i)("po_number").ToString()) Then
                        For j As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                        Next
                    End If

                    If dt.Rows(i)("mr_status").ToString() = "รออนุมัติ" Then
                        .Rows(i).Cells(15).Style.ForeColor = Color.Red
                    End If
                    .Rows(i).Cells(16).Style.ForeColor = Color.Green
                ElseIf dt.Rows(i)("Rows_order") = 2 Then
                    .Rows(i).Height = 24
                    ' Cell 0 is swapped for a plain text cell and blanked so subtotal rows show an
                    ' empty action column instead of that column's own cell type; the count check
                    ' removes index 1 when the row holds more cells than the grid has columns.
                    .Rows(i).Cells(0) = New DataGridViewTextBoxCell() : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)
                    .Rows(i).Cells(0).Value = ""
                    ' Right-aligning column 8 places the subtotal label, carried in P_Name,
                    ' against the numeric columns beside it.
                    .Rows(i).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    For j As Integer = 0 To .Columns.Count - 1
                        .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                    Next
                ElseIf dt.Rows(i)("Rows_order") = 3 Then
                    .Rows(i).Height = 24
                    ' Same cell-0 swap as for subtotal rows; the grand total is further set apart
                    ' by bold text on every cell.
                    .Rows(i).Cells(0) = New DataGridViewTextBoxCell() : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)
                    .Rows(i).Cells(0).Value = ""
                    .Rows(i).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    For j As Integer = 0 To .Columns.Count - 1
                        .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                        .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                End If

            Next

        End With
        ' Clearing the flag here lets the next activation reload the grid.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                ' Every row filled by Get_Data_To_GridView1 carries a Tag, so the Else branch only
                ' clears the selection for rows without one.
                If row.Tag IsNot Nothing Then
                    Dim info = CType(row.Tag, Tuple(Of String, String, String))
                    mr_id = info.Item1
                    po_number = info.Item2
                    status = info.Item3

                    ' The menu opens only in the "..." column and only for item rows; subtotal and
                    ' total rows carry an empty mr_id and are skipped.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        If Not String.IsNullOrEmpty(mr_id) Then
                            Dim point As Point = New Point(MousePosition.X, MousePosition.Y)
                            ContextMenuStrip1.Show(point)
                        End If
                    End If
                Else
                    mr_id = Nothing
                    po_number = Nothing
                    status = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Last clicked row's request id, PO number and status, set by the cell click handler and read
    ''' by the print button; they hold Nothing until a row is clicked.
    ''' </summary>
    Dim mr_id As String
    Dim po_number As String
    Dim status As String
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        ' Prints whichever request was clicked last; after a click on a total row this passes an
        ' empty string, and before any click it passes Nothing.
        M_bill_document.Fuc_Print_Preview_bill_MR(mr_id)
    End Sub
End Class
