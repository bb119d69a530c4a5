''' <summary>
''' Shows material-request bills in a grid, filtered by date range, project, home and status, with a
''' subtotal row per day and a final grand-total row, all built by one SQL query. Load, activation,
''' the search button and user changes to the filter combos all lead to Get_Data_To_GridView1, which
''' rebuilds the grid from scratch. Each row keeps its mr_id, PO numbers and status in its Tag. A
''' cell click copies these into the form's fields, which the context menu, the print button and the
''' edit button then read. Editing fills frm_MR_Create_bill and shows it as a modal dialog.
''' </summary>
Public Class frm_MR_bill_list
    ''' <summary>
    ''' These three fields are set only by DataGridView1_CellClick_1 from the clicked row's Tag.
    ''' They become empty strings for summary rows and Nothing for rows without a Tag.
    ''' </summary>
    Dim mr_id As String
    Dim po_numbers As String
    Dim mr_status As String
    ''' <summary>
    ''' Guards Activated against starting a reload while one is already running.
    ''' Get_Data_To_GridView1 clears the flag only when it reaches its last steps. So if a reload
    ''' throws, later activations stop reloading until a search or filter change completes one.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_MR_bill_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        'status
        combo_Status.Items.Clear()
        ' The status combo lists the two stored statuses plus the sentinel entry. Every filter
        ' check compares against that entry to mean "no filter".
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        combo_Status.Text = "ทั้งหมด"

        'โครงการ
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' cmd_excuteComboBoxAndListBox takes no query argument, so M_cd.Sql must be assigned right
        ' before each call. The sentinel is appended after the project names, and setting Text to
        ' it makes the first load unfiltered by project.
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        ' The project is on the sentinel at this point, so this leaves only the sentinel entry in
        ' the home combo.
        get_combo_homeName()

        ' Both pickers start at today, so the first load lists only bills dated today.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        With DataGridView1

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            .DefaultCellStyle.WrapMode = DataGridViewTriState.True


            ' Columns 0 and 1 stay in place during horizontal scrolling; column 1 receives the
            ' running bill number.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            .Columns(5).Width = 110

            ' ควบคุมการแสดงผลของ DataGridView
            For i As Integer = 0 To .Columns.Count - 1
                ' Without chk_40, columns 7 to 9 are hidden; they are later filled from
                ' total_price, total_service_cost and total_priceNext. The permission is asked
                ' once per column, but the answer does not depend on i.
                If Not M_permiss.HasPermission("chk_40") Then
                    If i >= 7 AndAlso i <= 9 Then
                        .Columns(i).Visible = False
                    End If
                End If
            Next

        End With

    End Sub


    Private Sub frm_MR_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, so each activation reloads the home
        ' list and the grid. As a result, the home filter returns to the sentinel every time.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        get_combo_homeName()
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' Focused is true only while the user works this combo. Programmatic Text changes in Load
        ' and get_combo_homeName happen with focus elsewhere, so they do not start extra queries.
        If combo_PJ_Name.Focused = True Then
            ' The home list is rebuilt first, so the grid query runs with the home reset to the
            ' sentinel rather than a home from the previous project.
            get_combo_homeName()
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        ' Same focus check as the project combo, so get_combo_homeName setting Text here does not
        ' reload the grid.
        If combo_H_Home.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub get_combo_homeName()
        ' Both branches end with the sentinel selected, so a home from another project never stays
        ' selected as a filter.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            'ชื่อบ้าน 
            M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID " _
                     & "Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            ' The project name had its single quotes doubled, so a name containing an apostrophe
            ' still forms one SQL literal.
            M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)

            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub
    ''' <summary>
    ''' Builds one WHERE clause from the filters, substitutes it into all three parts of a UNION ALL
    ''' query, and repaints the grid row by row. Because the same clause sits at every {0}
    ''' placeholder, detail rows, daily subtotals and the grand total always cover the same set of
    ''' bills.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        ' ตั้ง Cursor เป็น WaitCursor เพื่อบ่งบอกว่ากำลังโหลดข้อมูล
        Cursor.Current = Cursors.WaitCursor

        ' Each extra filter is added only when its combo is off the sentinel, with single quotes
        ' doubled. PO numbers are linked through a shared material_id, made unique by the GROUP BY
        ' and joined per mr_id with CHAR(13). One cell can therefore hold several POs on separate
        ' lines, shown thanks to the wrap mode set in Load.
        With DataGridView1
            ' เริ่มต้น WHERE clause ด้วยเงื่อนไขวันที่
            Dim whereClause As String = "mr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

            ' เพิ่มเงื่อนไขถ้าเลือกโครงการ
            If combo_PJ_Name.Text <> "ทั้งหมด" Then whereClause &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            ' เพิ่มเงื่อนไขถ้าเลือกบ้าน
            If combo_H_Home.Text <> "ทั้งหมด" Then whereClause &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
            ' เพิ่มเงื่อนไขถ้าเลือกสถานะ
            If combo_Status.Text <> "ทั้งหมด" Then whereClause &= " AND mr_status = '" & combo_Status.Text.Replace("'", "''") & "'"

            ' คำสั่ง SQL ที่เชื่อม PO items เพื่อคำนวณรวมค่าแรงและของ
            M_cd.Sql = String.Format("
            WITH cte_PO_number AS (
                SELECT 
                    mi.mr_id, 
                    h.po_number
                FROM tbl_PO_item d
                INNER JOIN tbl_PO_Header h ON d.po_id = h.po_id
                INNER JOIN tbl_MR_item mi ON d.material_id = mi.material_id
                GROUP BY mi.mr_id, h.po_number
            ),

            cte_PO_numberAGG AS (
                SELECT 
                    mr_id, 
                    STRING_AGG(po_number, CHAR(13)) WITHIN GROUP (ORDER BY po_number ASC) AS po_numbers
                FROM cte_PO_number
                GROUP BY mr_id
            ),

            cte_MR_item_total AS (
				SELECT 
					mr_id,
					SUM(quantity) AS quantity, 
					SUM(quantity * unit_price) AS total_price,
					SUM(quantity * unit_service_cost) AS total_service_cost, 
					SUM(quantity * unit_price) + SUM(quantity * unit_service_cost) AS total_priceNext -- นำสองค่ามาบวกกัน
				FROM tbl_MR_item
				GROUP BY mr_id
            ),

            cte_Main AS (
                SELECT 
                    CAST(FORMAT(m.mr_date,'yyyyMMdd','EN') AS INT) AS Rows_order_date, -- เปลี่ยนเป็นตัวเลข
                    FORMAT(m.mr_date,'dd MMM yy','TH') AS mr_dateTH,  
                    FORMAT(m.request_date,'dd MMM yy','TH') AS request_dateTH,
                    pj.PJ_Name,
                    pj.pj_id,
                    m.h_id, 
                    th.H_Name,
                    m.mr_id,
                    m.mr_number,
                    m.mr_status,
                    m.mr_remark,
                    m.request_by,
                    pon.po_numbers,
                    t.quantity,
                    t.total_price,
                    t.total_service_cost,
                    t.total_priceNext,
                    1 AS Rows_order -- ให้รายการหลักอยู่ลำดับที่ 1
                FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                LEFT JOIN cte_PO_numberAGG pon ON m.mr_id = pon.mr_id  
                LEFT JOIN cte_MR_item_total t ON m.mr_id = t.mr_id
                WHERE {0}
            )

            SELECT * FROM cte_Main

            UNION ALL

            -- แถวผลรวมประจำวัน
            SELECT 
                CAST(FORMAT(m.mr_date,'yyyyMMdd','EN') AS INT) AS Rows_order_date, -- ใช้ค่าเดียวกับรายการหลัก
                FORMAT(m.mr_date,'dd MMM yy','TH') AS mr_dateTH,  
                NULL AS request_dateTH,
                NULL AS PJ_Name,
                NULL AS pj_id,
                NULL AS h_id, 
                NULL AS H_Name,
                NULL AS mr_id,
                (N'รวม ' + ' '+ FORMAT(m.mr_date,'dd MMM yy','TH')) AS mr_number,
                NULL AS mr_status,
                NULL AS mr_remark,
                NULL AS request_by,
                NULL AS po_numbers,
                SUM(t.quantity) AS quantity,
                SUM(t.total_price) AS total_price,
                SUM(t.total_service_cost) AS total_service_cost,
                SUM(t.total_priceNext) AS total_priceNext,
                2 AS Rows_order -- ให้ผลรวมประจำวันอยู่ลำดับที่ 2
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                LEFT JOIN cte_PO_numberAGG pon ON m.mr_id = pon.mr_id  
                LEFT JOIN cte_MR_item_total t ON m.mr_id = t.mr_id
                WHERE {0}
            GROUP BY m.mr_date

            UNION ALL

            -- แถวผลรวมสุทธิ
            SELECT 
                99999999 AS Rows_order_date, -- ให้เป็นค่าตัวเลขสูงสุดเพื่อให้อยู่ล่างสุด
                NULL AS mr_dateTH,  
                NULL AS request_dateTH,
                NULL AS PJ_Name,
                NULL AS pj_id,
                NULL AS h_id, 
                NULL AS H_Name,
                NULL AS mr_id,
                N'ผลรวมสุทธิ' AS mr_number, -- เปลี่ยนเป็น NVARCHAR
                NULL AS mr_status,
                NULL AS mr_remark,
                NULL AS request_by,
                NULL AS po_numbers,
                ISNULL(SUM(t.quantity),0) AS quantity,
                ISNULL(SUM(t.total_price),0) AS total_price,
                ISNULL(SUM(t.total_service_cost),0) AS total_service_cost,
                ISNULL(SUM(t.total_priceNext),0) AS total_priceNext,
                3 AS Rows_order -- ให้ผลรวมสุทธิอยู่ลำดับสุดท้าย
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                LEFT JOIN cte_PO_numberAGG pon ON m.mr_id = pon.mr_id  
                LEFT JOIN cte_MR_item_total t ON m.mr_id = t.mr_id
                WHERE {0}
            ORDER BY Rows_order_date, Rows_order, mr_number ASC;
            ", whereClause)

            ' เรียกใช้ DataTable เพื่อเก็บข้อมูลที่ดึงมา
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            ' ลบข้อมูลเก่าใน DataGridView ก่อนเพิ่มใหม่
            .Rows.Clear()

            ' Rows sort by the date as a yyyyMMdd integer, then by Rows_order. So each day's bills
            ' (1) precede that day's subtotal (2), and the grand total's 99999999 exceeds any
            ' eight-digit date, putting it last. The grand-total SELECT has no GROUP BY, so it
            ' returns one row even when nothing matches, and ISNULL shows zeros. i counts detail
            ' rows only.
            Dim i As Integer = 0

            For ix As Integer = 0 To dt.Rows.Count - 1
                ' Rows are appended in query order, so grid row ix always matches dt row ix.
                ' Summary rows have NULL mr_id, po_numbers and mr_status, which ToString turns
                ' into empty strings in the Tag.
                .Rows.Add()
                .Rows(ix).Height = 28

                ' กำหนด Tag เป็น Tuple ที่เก็บทั้ง mr_id, po_numbers และ mr_status
                .Rows(ix).Tag = Tuple.Create(dt.Rows(ix)("mr_id").ToString(), dt.Rows(ix)("po_numbers").ToString(), dt.Rows(ix)("mr_status").ToString())

                ' วนลูปเพิ่มข้อมูลใน DataGridView แยกแต่ละแถว
                .Rows(ix).Cells(2).Value = dt.Rows(ix)("mr_dateTH").ToString()
                .Rows(ix).Cells(3).Value = dt.Rows(ix)("PJ_Name").ToString()
                .Rows(ix).Cells(4).Value = dt.Rows(ix)("H_Name").ToString()
                .Rows(ix).Cells(5).Value = dt.Rows(ix)("mr_number").ToString()
                ' The LEFT JOIN to the item totals gives DBNull here for a bill without items, and
                ' that value is passed to SafeToDoubleString as is.
                .Rows(ix).Cells(6).Value = M_gn.SafeToDoubleString(dt.Rows(ix)("quantity"), "#,##0")

                ' Columns 7 to 9 are filled even when Load hid them, so the values still exist in
                ' the row.
                .Rows(ix).Cells(7).Value = M_gn.SafeToDoubleString(dt.Rows(ix)("total_price"), "#,##0.00")
                .Rows(ix).Cells(8).Value = M_gn.SafeToDoubleString(dt.Rows(ix)("total_service_cost"), "#,##0.00")
                .Rows(ix).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(ix)("total_priceNext"), "#,##0.00")

                .Rows(ix).Cells(10).Value = dt.Rows(ix)("request_dateTH").ToString()
                .Rows(ix).Cells(11).Value = dt.Rows(ix)("request_by").ToString()
                .Rows(ix).Cells(12).Value = dt.Rows(ix)("mr_status").ToString()
                .Rows(ix).Cells(13).Value = dt.Rows(ix)("mr_remark").ToString()
                .Rows(ix).Cells(14).Value = dt.Rows(ix)("po_numbers").ToString()

                ' ตรวจสอบว่ามี po_numbers หรือไม่ ถ้ามีให้ทำสีตัวอักษรในแถวเป็นสีเทา
                If Not String.IsNullOrEmpty(dt.Rows(ix)("po_numbers").ToString()) Then
                    ' A bill with any linked PO turns gray in every cell. For detail rows, cells 5
                    ' and 12 are recolored just below, so only they lose the gray.
                    For Index As Integer = 0 To .Columns.Count - 1
                        .Rows(ix).Cells(Index).Style.ForeColor = Color.Gray
                    Next
                End If

                ' Rows_order is compared to decide the row kind: 1 is a bill, 2 is a day's
                ' subtotal, and 3 is the grand total.
                If dt.Rows(ix)("Rows_order") = 1 Then ' รายการรายบิล
                    i += 1
                    .Rows(ix).Cells(1).Value = i
                    .Rows(ix).Cells(5).Style.ForeColor = Color.Blue
                    .Rows(ix).Cells(12).Style.ForeColor = Color.Blue
                    ' Red replaces blue for pending bills. The literal must match the stored
                    ' mr_status text exactly, or the bill stays blue.
                    If dt.Rows(ix)("mr_status").ToString = "รออนุมัติ" Then
                        .Rows(ix).Cells(5).Style.ForeColor = Color.Red
                        .Rows(ix).Cells(12).Style.ForeColor = Color.Red
                    End If

                ElseIf dt.Rows(ix)("Rows_order") = 2 Then ' แถวผลรวมประจำวัน

                    ' In a daily subtotal row, column 0's cell is replaced by a plain text cell
                    ' with an empty value. If the row then has more cells than the grid has
                    ' columns, the cell at position 1 is removed.
                    .Rows(ix).Height = 24
                    .Rows(ix).Cells(0) = New DataGridViewTextBoxCell : If .Rows(ix).Cells.Count > .Rows(ix).DataGridView.ColumnCount Then .Rows(ix).Cells.RemoveAt(1)
                    .Rows(ix).Cells(0).Value = ""

                    ' Cell 5 holds the subtotal label that the query puts in mr_number; it is
                    ' right-aligned next to the figures.
                    .Rows(ix).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                    ' ลูปเพื่อเปลี่ยนสีของเซลล์ในแถว
                    For Index As Integer = 0 To .Columns.Count - 1
                        .Rows(ix).Cells(Index).Style.BackColor = Color.LightGray
                    Next

                ElseIf dt.Rows(ix)("Rows_order") = 3 Then
                    ' The grand-total row gets the same cell replacement and gray background as a
                    ' daily subtotal, plus bold text in every cell.
                    .Rows(ix).Height = 24
                    .Rows(ix).Cells(0) = New DataGridViewTextBoxCell : If .Rows(ix).Cells.Count > .Rows(ix).DataGridView.ColumnCount Then .Rows(ix).Cells.RemoveAt(1)
                    .Rows(ix).Cells(0).Value = ""
                    .Rows(ix).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' ลูปเพื่อเปลี่ยนสีของเซลล์ในแถว
                    For Index As Integer = 0 To .Columns.Count - 1
                        .Rows(ix).Cells(Index).Style.BackColor = Color.LightGray
                        .Rows(ix).Cells(Index).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next

                End If
            Next

        End With
        ' Reached only when the whole reload has finished, which lets the next activation reload
        ' again.
        LoadErrorShown = False

        ' คืนค่า Cursor กลับเป็น Default
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks give a RowIndex of -1 and are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim selectedRow As DataGridViewRow = .Rows(e.RowIndex)

                ' เข้าถึง Tag และ Cast เป็น Tuple ประกอบด้วย mr_id, po_numbers และ mr_status
                If selectedRow.Tag IsNot Nothing Then
                    ' This cast works because Get_Data_To_GridView1 stores exactly a Tuple(Of
                    ' String, String, String) in every row it adds. Any click on such a row
                    ' overwrites all three fields, even outside the button column.
                    Dim selectedData As Tuple(Of String, String, String) = CType(selectedRow.Tag, Tuple(Of String, String, String))

                    ' แยกค่า mr_id, po_numbers และ mr_status
                    mr_id = selectedData.Item1
                    po_numbers = selectedData.Item2 ' จะเป็นค่าว่างถ้าไม่มี PO ที่เชื่อมโยง
                    mr_status = selectedData.Item3

                    ' ตรวจสอบว่าเป็นคอลัมน์ปุ่ม "..."
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then

                        ' ตรวจสอบว่ามีค่า mr_id หรือไม่ก่อนเปิดเมนู
                        If Not String.IsNullOrEmpty(mr_id) Then
                            ' The menu opens at the mouse's screen position, and only on the
                            ' column headed "..." for a non-empty mr_id. That rule excludes both
                            ' kinds of summary row.
                            Dim contextMenuLocation As New Point(Control.MousePosition.X, Control.MousePosition.Y)
                            ContextMenuStrip1.Show(contextMenuLocation)
                        End If

                    End If
                Else
                    ' Clearing the fields makes later actions see no bill instead of the
                    ' previously clicked one.
                    mr_id = Nothing
                    po_numbers = Nothing
                    mr_status = Nothing
                End If
            End If
        End With
    End Sub


    Private Sub ContextMenuStrip1_Opening_1(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' ตั้งค่า Btn_Open_Edit ให้เป็นค่า default ก่อน
        Btn_Open_Edit.Enabled = False
        Btn_Open_Edit.Text = "2. แก้ไขใบเบิกวัสดุ(จำกัดสิทธิ์)"

        ' เปิดการใช้งาน Btn_Open_Edit ถ้ามีสิทธิ์ chk_64
        If M_permiss.HasPermission("chk_64") Then
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "2. แก้ไขใบเบิก"
        End If

        ' ตรวจสอบว่ามีการเชื่อม PO หรือไม่ ถ้ามี ให้ปิดการใช้งาน Btn_Open_Edit
        If Not String.IsNullOrEmpty(po_numbers) Then
            Btn_Open_Edit.Enabled = False
            Btn_Open_Edit.Text = "2. แก้ไขใบเบิกวัสดุ(ออกใบขอซื้อแล้ว)"
        End If

    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        ' Passes the mr_id stored by the most recent row click.
        M_bill_document.Fuc_Print_Preview_bill_MR(mr_id)
    End Sub


    Private Sub Btn_Open1_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Open_frm_Purchase()
    End Sub

    ''' <summary>
    ''' Fills the default instance frm_MR_Create_bill with the selected bill's header, people lists
    ''' and items, switches it to edit mode and shows it modally. This method therefore returns only
    ''' after that form closes.
    ''' </summary>
    Private Sub Open_frm_Purchase()
        ' ตั้งค่าเคอร์เซอร์เป็นแบบหมุน (Wait Cursor) เพื่อบ่งบอกว่าโปรแกรมกำลังทำงาน
        Cursor.Current = Cursors.WaitCursor
        With frm_MR_Create_bill
            ' ค้นหาข้อมูลหัวใบเบิกจาก tbl_MR_Header
            M_cd.Sql = String.Format("SELECT 
                m.mr_id,
                m.mr_date,  
                m.request_date,
				m.h_id, 
                m.mr_number,
				m.mr_status,
				m.pj_id,
				m.mr_remark,
				m.request_by,
				m.approved_by,
				m.approved_date,
                pj.PJ_Name,  
                th.H_Name  
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID
            Where m.mr_id='" & mr_id.Replace("'", "''") & "'")

            ' The code reads dt.Rows(0) directly, so the header query must return a row for mr_id.
            ' header_id receives mr_id converted with CInt.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            .header_id = CInt(dt.Rows(0)("mr_id").ToString())
            .Txt_Project_ID.Text = dt.Rows(0)("pj_id").ToString()
            .Txt_Project_Name.Text = dt.Rows(0)("PJ_Name").ToString()

            .Txt_Home_ID.Text = dt.Rows(0)("h_id").ToString()
            .Txt_bill_number.Text = dt.Rows(0)("mr_number").ToString()
            .Txt_Home_Name.Text = dt.Rows(0)("H_Name").ToString()
            .Txt_Remark.Text = dt.Rows(0)("mr_remark").ToString()

            ' Each date goes through ToString and then CDate, so each needs a non-null value that
            ' parses in the current culture.
            .DateTimePicker1_bill.Value = CDate(dt.Rows(0)("mr_date").ToString())
            .DateTimePicker3_approved_date.Value = CDate(dt.Rows(0)("approved_date").ToString())
            .DateTimePicker2_request_date.Value = CDate(dt.Rows(0)("request_date").ToString())


            'status
            .combo_Status.Items.Clear()
            ' This list has no sentinel entry, so the edit form can hold only one of the two real
            ' statuses.
            .combo_Status.Items.Add("รออนุมัติ")
            .combo_Status.Items.Add("อนุมัติ")

            .combo_Status.Text = dt.Rows(0)("mr_status").ToString()

            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Division='โฟร์แมน' Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_request_by)
            ' The logged-in user's full name is appended after the queried names, so it can be
            ' picked as requester even when the query does not return it. Text is then set to the
            ' stored requester.
            .combo_request_by.Items.Add(M_permiss.Login_Fullname)
            .combo_request_by.Text = dt.Rows(0)("request_by").ToString()


            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_approved_by)
            .combo_approved_by.Text = dt.Rows(0)("approved_by").ToString()

            ' The status, requester, approver and approval date controls start disabled. They are
            ' enabled together only with chk_40, the same permission that shows the money columns
            ' in the list.
            .combo_Status.Enabled = False
            .combo_request_by.Enabled = False
            .combo_approved_by.Enabled = False
            .DateTimePicker3_approved_date.Enabled = False

            If M_permiss.HasPermission("chk_40") Then
                .combo_Status.Enabled = True
                .combo_request_by.Enabled = True
                .combo_approved_by.Enabled = True
                .DateTimePicker3_approved_date.Enabled = True
            End If

            M_cd.Sql = String.Format("
            SELECT 
                m.mr_number,
				product_id,
                quantity, 
                unit_price,  
				unit_service_cost,
                P_GrName,
                P_Name, 
                P_Unit  
            FROM tbl_MR_Header m    
                INNER JOIN tbl_MR_item d ON m.mr_id = d.mr_id  
                LEFT JOIN TB_Product p ON d.product_id = p.P_ID
            Where m.mr_id='" & mr_id.Replace("'", "''") & "'")

            ' เรียกใช้ DataTable เพื่อเก็บข้อมูลที่ดึงมา
            Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable()


            ' เคลียร์ DataGridView ก่อนเพิ่มข้อมูลใหม่
            With .DataGridView1

                .Rows.Clear()
                ' Item rows are numbered from 1 in column 1. CDbl needs non-null quantity and
                ' prices, while P_Name and P_Unit can be empty because the product join is a LEFT
                ' JOIN.
                For i As Integer = 0 To dt1.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt1.Rows(i)("product_id").ToString()
                    .Rows(i).Cells(3).Value = dt1.Rows(i)("P_Name").ToString()
                    .Rows(i).Cells(4).Value = CDbl(dt1.Rows(i)("quantity")).ToString("#,##0.##")
                    .Rows(i).Cells(5).Value = dt1.Rows(i)("P_Unit").ToString()
                    .Rows(i).Cells(6).Value = CDbl(dt1.Rows(i)("unit_price")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CDbl(dt1.Rows(i)("unit_service_cost")).ToString("#,##0.00")

                Next

            End With

            ' คำนวณยอดรวมหลังจากเพิ่มข้อมูลเสร็จแล้ว

            .Calcultor_Total()

            ' Calcultor_Total has already run over the complete item grid. The bill number is then
            ' locked, and the save button is relabeled in red for editing before the dialog opens.
            .Txt_bill_number.Enabled = False

            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            ' แสดงฟอร์ม frm_MR_Create_bill
            .ShowDialog()

        End With

    End Sub

End Class
