' Lists goods received notes in a grid, with a subtotal row for each month and a grand total row,
' filtered by date range, search text, supplier and division. Search_Data_To_DataGridView1 builds
' one SQL query from the filter controls and fills DataGridView1 row by row. A cell click stores
' the chosen note's id, number and invoice number in the form fields. The context menu, print,
' edit and cancel handlers then act on those stored values. The form-level fields therefore hold
' whichever note was last clicked, and every action needs a note row to have been clicked first.
Imports System.ComponentModel
Public Class frm_GRN_bill_list

    ''' <summary>
    ''' These three fields are copied from the Tag of the last clicked note row in
    ''' DataGridView1_CellClick_1. The edit, print, cancel and context-menu handlers read them
    ''' instead of reading the grid.
    ''' </summary>
    Dim grn_id As String
    Dim grn_number As String
    Dim invoice_number As String
    ''' <summary>
    ''' Stops repeated searches when the form is activated. Activated sets it to True before
    ''' searching, and only a search that finishes without an exception sets it back to False. So
    ''' the grid refreshes on each activation, such as after a dialog closes. After a failed search,
    ''' the error box closing and reactivating the form does not start another failing search.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Sets up the filters, the default date range and the grid layout. It does not load any data;
    ''' the first search runs from the Activated handler.
    ''' </summary>
    Private Sub frm_GRN_bill_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ''//Set SearchBox
        SetSearchPlaceholder(txt_search, "ค้นหา")

        ' cmd_excuteComboBoxAndListBox takes its query from the shared Sql variable, so Sql must
        ' be set just before each call. That holds for every combo fill in this form.
        Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        cmd_excuteComboBoxAndListBox(combo_division_name)
        ' The show-all entry is added after the query results and selected. While this text is
        ' shown, Search_Data_To_DataGridView1 adds no division condition. Selecting it here does
        ' not start a search, because the combo is not focused during Load.
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"

        ''//Set DateTime
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        ' The default range runs from the first to the last day of the current month, so the first
        ' search covers only this month.
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ''//Set datagriview
        With DataGridView1

            ''//Font and Header
            .Font = New Font("Tahoma", 10, FontStyle.Regular) ''//ตัวอักษรใน DataGridView
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) ''//ตัวอักษรของ Header Dataridview
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ''//Frozen Column
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            ''//DisableSortMode
            For Each column As DataGridViewColumn In .Columns
                ' Sorting is turned off on every column because a sort would scatter the month
                ' subtotal and grand total rows away from their notes. It would also break the
                ' running number in column 1.
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' Columns can still be dragged into a new order. Cells are still written by index, so
            ' the data stays in its original columns.
            .AllowUserToOrderColumns = True

        End With

        ''// Deactivate text box.
        txt_suppiler_Name.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Runs a search on activation only when the previous search succeeded, which also gives the
    ''' first data load after Load.
    ''' </summary>
    Private Sub frm_PO_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' The supplier box is read-only, so its text changes only from code, such as the reset button
    ''' below, and not by typing.
    ''' </summary>
    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการใบรับเข้า"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Puts the supplier filter back to the show-all text and searches again. The division, dates
    ''' and search text keep their current values.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' Searches only on user-driven changes. Programmatic changes, such as the selection set in
        ' Load, happen while the combo is not focused and are ignored.
        If combo_division_name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter (character 13) runs the search. Handled is set so the key press goes no further
        ' into the text box.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' Clears the placeholder on entry so typing starts in an empty box. Any other text the
        ' user typed is left alone.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' Restores the placeholder when the box is left empty or holds only whitespace.
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Opens the create form in new-note mode. It clears the form, lets the bill number be typed,
    ''' fills both people combos and loads the supplier names before showing it as a modal dialog.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With frm_GRN_Create_bill
            .Clear_TextBox()
            .Txt_bill_Number.Enabled = True

            ''// Show Combo box of users.
            Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tbl_account ORDER BY FullName"
            ' The receiver list holds every account's full name. The logged-in user is then
            ' appended and selected, so that name is shown as the default.
            cmd_excuteComboBoxAndListBox(.Combo_received_by)
            .Combo_received_by.Items.Add(Login_Fullname)
            .Combo_received_by.Text = Login_Fullname

            ''// Check user has permission
            Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName 
            FROM tbl_account us INNER JOIN tbl_account_permiss_access ac ON us.user_id=ac.user_id 
            WHERE permiss_code='26'
            ORDER BY FullName"
            ' The creator list holds only accounts with permission code 26. The logged-in user is
            ' appended so they can be selected even when they lack that code.
            cmd_excuteComboBoxAndListBox(.Combo_created_by)
            .Combo_created_by.Items.Add(Login_Fullname)
            .Combo_created_by.Text = Login_Fullname
            .Combo_created_by.Enabled = False
            ' The creator stays locked to the logged-in user unless chk_26 is granted.
            If HasPermission("chk_26") Then
                .Combo_created_by.Enabled = True
            End If

            ''//Show name supplier
            .ShowName_suppiler()
            ' The dialog is modal, so this line returns only after it closes. Closing it
            ' reactivates this form, and the Activated handler then refreshes the grid.
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from the current filters. Any exception is reported in a message box,
    ''' and LoadErrorShown is then left True so the Activated handler does not retry. The other
    ''' handlers in this form call it after each change.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Single quotes are doubled because the text is placed inside quoted SQL literals. For
            ' example, O'Neil becomes O''Neil.
            Dim searchText = Replace(GetSearchText(txt_search, "ค้นหา"), "'", "''")

            ''//Pass Search วันที่รับสินค้า
            Dim passSearch As String = "grn_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "'" &
            " AND '" & GetdateStart(DateTimePicker2.Value) & "'" &
            " AND (grn_number Like '%" & searchText & "%' 
        OR supplier_name Like '%" & searchText & "%'
        OR supplier_phone Like '%" & searchText & "%'
        OR division_name Like '%" & searchText & "%')"

            ''//Pass Search ชื่อของดีลเลอร์
            If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                ' An exact-match supplier condition is added only when a real supplier name is
                ' shown. It is ANDed onto the date and search conditions.
                passSearch += " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
            End If

            ''//PassSearch เพิ่มเติม จากฝ่าย
            If combo_division_name.Text <> "ทั้งหมด" Then
                ' The division condition works the same way, using the combo text. Quotes in the
                ' name are doubled for the same reason.
                passSearch += " AND division_name = '" & combo_division_name.Text.Replace("'", "''") & "'"
            End If

            ''//Execute Query
            Sql = $"
            WITH  
                BillItemTotal AS ( 
                    SELECT 
                        grn_id,
                        SUM(qty_ordered) AS qty_ordered,
                        SUM(qty_received) AS qty_received
                    FROM tbl_GRN_item
                    GROUP BY grn_id
                ),

                FilteredGRN AS (
                    SELECT *
                    FROM (
                        SELECT 
                            grn.*,
                            sp.supplier_name,
                            sp.supplier_phone,
                            di.division_name
                        FROM tbl_GRN_Header grn
                        LEFT JOIN tbl_PO_Header po ON grn.po_id = po.po_id
                        LEFT JOIN tbl_supplier sp ON po.po_supplier_id = sp.supplier_id
                        LEFT JOIN tbl_division di ON grn.division_id = di.division_id
                    ) AS sub
                    WHERE {passSearch}
                ),

			--อ้างอิงเลขที่ใบแจ้งหนี้
			iv_header AS (
					SELECT DISTINCT
					i.grn_id,
					iv.invoice_number
                       FROM tbl_invoice_item_ap i
					   LEFT JOIN tbl_invoice_Header_ap iv ON i.invoice_id = iv.invoice_id
					),

                BillMainWithSummary AS (
                    -- รายการหลัก
                    SELECT 
                        CAST(FORMAT(grn.grn_date, 'yyyy-MM-01') AS DATE) AS group_month,
                        FORMAT(grn.grn_date, 'dd MMM yy', 'TH') AS grn_dateTH,
                        grn.division_name,
                        grn.grn_id,
                        grn.grn_number,
                        CASE 
                            WHEN grn.delivery_no IS NULL OR LTRIM(RTRIM(grn.delivery_no)) = '' THEN 'ไม่มีใบส่งของ'
                            ELSE grn.delivery_no
                        END AS delivery_no,
                        grn.grn_date,
                        grn.received_by,
                        grn.created_by,
                        grn.grn_remark,
                        grn.supplier_name,
                        ISNULL(i.qty_ordered, 0) AS qty_ordered,
                        ISNULL(i.qty_received, 0) AS qty_received,     
                        pr.pr_number,
                        FORMAT(pr.required_date, 'dd MMM yy', 'TH') AS required_dateTH,    
                        po.po_number,
                        iv.invoice_number,
                        1 AS Rows_order
                    FROM FilteredGRN grn
                    LEFT JOIN tbl_PO_Header po ON grn.po_id = po.po_id
                    LEFT JOIN tbl_PR_Header pr ON po.ref_pr_id = pr.pr_id
                    LEFT JOIN iv_header iv ON grn.grn_id = iv.grn_id
                    LEFT JOIN BillItemTotal i ON grn.grn_id = i.grn_id

                    UNION ALL

                    -- สรุปรายเดือน
                    SELECT 
                        CAST(FORMAT(MIN(grn_date), 'yyyy-MM-01') AS DATE) AS group_month,
                        FORMAT(MIN(grn_date), 'MMM yy', 'TH') AS grn_dateTH,
                        NULL AS division_name,
                        NULL AS grn_id,
                        NULL AS grn_number,
                        NULL AS delivery_no,
                        NULL AS grn_date,
                        NULL AS received_by,
                        NULL AS created_by,
                        NULL AS grn_remark,
                        NULL AS supplier_name,
                        SUM(qty_ordered) AS qty_ordered,
                        SUM(qty_received) AS qty_received,   
                        NULL AS pr_number,
                        NULL AS required_dateTH,
                        NULL AS po_number,
                        NULL AS invoice_number,
                        2 AS Rows_order
                    FROM (
                        SELECT 
                            grn.grn_date,
                            ISNULL(i.qty_ordered, 0) AS qty_ordered,
                            ISNULL(i.qty_received, 0) AS qty_received
                        FROM FilteredGRN grn
                        LEFT JOIN BillItemTotal i ON grn.grn_id = i.grn_id
                    ) AS sub
                    GROUP BY YEAR(grn_date), MONTH(grn_date)
                ),

                TotalSummary AS (
                    SELECT 
                        NULL AS group_month,
                        NULL AS grn_dateTH,
                        NULL AS division_name,
                        NULL AS grn_id,
                        NULL AS grn_number,
                        NULL AS delivery_no,
                        NULL AS grn_date,
                        NULL AS received_by,
                        NULL AS created_by,
                        NULL AS grn_remark,
                        NULL AS supplier_name,
                        ISNULL(SUM(qty_ordered), 0) AS qty_ordered,
                        ISNULL(SUM(qty_received), 0) AS qty_received,
                        NULL AS pr_number,
                        NULL AS required_dateTH,
                        NULL AS po_number,
                        NULL AS invoice_number,
                        3 AS Rows_order
                    FROM BillMainWithSummary
                    WHERE Rows_order = 2
                )

            SELECT * FROM (
                SELECT * FROM BillMainWithSummary
                UNION ALL
                SELECT * FROM TotalSummary
            ) AS AllRows
            ORDER BY CASE WHEN Rows_order = 3 THEN 1 ELSE 0 END, group_month DESC, Rows_order, grn_number DESC, grn_id DESC;
                    "

            ' The query returns three kinds of rows, marked by Rows_order: 1 for each note, 2 for
            ' a month subtotal and 3 for the grand total. They come back with the grand total
            ' last, months newest first, and within a month the notes (by grn_number descending)
            ' before that month's subtotal. For example, notes in March and February give: March
            ' notes, March subtotal, February notes, February subtotal, grand total. The grand
            ' total sums only the Rows_order 2 subtotals, so no note is counted twice. A note linked
            ' to two different invoice numbers comes back as two note rows.
            Dim DtSerch As DataTable = cmd_excuteTeDataTable()

            With DataGridView1
                ' The grid is emptied first, so grid row i lines up with DtSerch row i for the
                ' whole loop.
                .Rows.Clear()
                If DtSerch.Rows.Count > 0 Then
                    ' IndexOrder counts only note rows, so subtotal and total rows do not use up a
                    ' number.
                    Dim IndexOrder As Integer = 0
                    ' Column 10 holds the invoice number on note rows and is reused as the label
                    ' cell on summary rows. It sits just left of the quantity columns 11 and 12.
                    Dim colIndexLabel As Integer = 10

                    For i As Integer = 0 To DtSerch.Rows.Count - 1
                        ' A new cell is made on every pass. Only the subtotal and total branches
                        ' use it, to replace cell 0.
                        Dim emptyCell As New DataGridViewTextBoxCell()

                        ''//Data Data
                        .Rows.Add()
                        ' All rows start at 28 pixels; summary rows are later reduced to 24.
                        .Rows(i).Height = 28

                        If DtSerch.Rows(i)("Rows_order") = 1 Then
                            ' Only note rows get a Tag. The Tag holds the id, number and invoice
                            ' number that the click handler later reads. Summary rows have no Tag,
                            ' which is how the click handler tells them apart.
                            .Rows(i).Tag = Tuple.Create(DtSerch.Rows(i)("grn_id").ToString(), DtSerch.Rows(i)("grn_number").ToString(), DtSerch.Rows(i)("invoice_number").ToString()) ''//ใน Tag มี ID หลัก กับ Number บิล
                            IndexOrder += 1
                            ' For example, three March notes, the March subtotal and two February
                            ' notes are numbered 1, 2, 3, then 4 and 5.
                            .Rows(i).Cells(1).Value = IndexOrder                                ''//ลำดับ
                            .Rows(i).Cells(2).Value = DtSerch.Rows(i)("supplier_name").ToString()       ''//ชื่อผู้จำหน่าย
                            .Rows(i).Cells(3).Value = DtSerch.Rows(i)("division_name").ToString()       ''//แผนก
                            .Rows(i).Cells(4).Value = DtSerch.Rows(i)("grn_dateTH").ToString()         ''//วันที่รับเข้า
                            .Rows(i).Cells(5).Value = DtSerch.Rows(i)("grn_number").ToString()         ''//เลขที่ใบรับ
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue                          ''//สีตัวอักษร
                            ' A note with no matching division gets a light green number cell.
                            ' division_name comes from a LEFT JOIN, so a missing division gives an
                            ' empty string here.
                            If String.IsNullOrEmpty(DtSerch.Rows(i)("division_name").ToString()) Then
                                .Rows(i).Cells(5).Style.BackColor = Color.LightGreen
                            End If
                            .Rows(i).Cells(6).Value = DtSerch.Rows(i)("pr_number").ToString()          ''//อ้างอิงใบขอขื้อ
                            .Rows(i).Cells(7).Value = DtSerch.Rows(i)("required_dateTH").ToString()   ''//วันที่ต้องการสินค้า
                            .Rows(i).Cells(8).Value = DtSerch.Rows(i)("po_number").ToString()      ''//อ้างอิง ใบสั่งชื้อ
                            .Rows(i).Cells(9).Value = DtSerch.Rows(i)("delivery_no").ToString()      ''//อ้างอิง ใบส่งของ
                            .Rows(i).Cells(9).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            ''//อ้างอิง ใบแจ้งหนี้ ถ้าเจอให้แสดงสีเทา
                            Dim invoice = DtSerch.Rows(i)("invoice_number").ToString()
                            .Rows(i).Cells(10).Value = invoice
                            ' When an invoice exists and chk_34 is granted, the whole row's text
                            ' turns gray. Without that permission the row keeps its normal
                            ' colours, even though an invoice number is shown.
                            If Not String.IsNullOrEmpty(invoice) Then

                                ''//(ยังปิดใช้งาน chk_34 พิมพ์ใบแจ้งหนี้ APINV ไว้)
                                If HasPermission("chk_34") Then

                                    ''//ระบบจะแสดงตัวอักษร สีเทา สั่งซื้อสินค้าลำดับ
                                    For cc As Integer = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(cc).Style.ForeColor = Color.Gray
                                    Next

                                End If

                            End If

                            ' Column 13 holds the note remark. Columns 11 and 12 are filled after
                            ' this If block, because every kind of row has quantities.
                            .Rows(i).Cells(13).Value = DtSerch.Rows(i)("grn_remark").ToString()      ''//หมายเหตุ ท้ายบิล
                        ElseIf DtSerch.Rows(i)("Rows_order") = 2 Then  ''รวมเป็นเดือน
                            .Rows(i).Height = 24

                            ''//ป้องกัน สกรีนบนสุดสีขาว ด้านหน้าคอลัมนล์ ตอนเรียกมาใหม่
                            emptyCell.Value = ""
                            ' Cell 0 is replaced with a new empty text cell. If the row then holds
                            ' more cells than the grid has columns, the cell at index 1 is removed
                            ' so the count matches again.
                            .Rows(i).Cells(0) = emptyCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)

                            ''//รวม เดือน
                            .Rows(i).Cells(colIndexLabel).Value = "รวม " & DtSerch.Rows(i)("grn_dateTH").ToString()
                            ' The label is right-aligned in column 10 so it sits next to the
                            ' totals in columns 11 and 12. grn_dateTH on these rows is the month
                            ' and year of the group.
                            .Rows(i).Cells(colIndexLabel).Style.Alignment = DataGridViewContentAlignment.MiddleRight  ''ชิดขวา
                            ''//สีพื้นหลัง
                            For cc As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(cc).Style.BackColor = Color.LightGray
                            Next
                        ElseIf DtSerch.Rows(i)("Rows_order") = 3 Then ''//ผลรวมทั้งหมด 
                            .Rows(i).Height = 24

                            ''//ป้องกัน สกรีนบนสุดสีขาว ด้านหน้าคอลัมนล์ ตอนเรียกมาใหม่
                            emptyCell.Value = ""
                            ' The grand total row gets the same cell-0 replacement as a month
                            ' subtotal row.
                            .Rows(i).Cells(0) = emptyCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)

                            ''//รวมทั้งหมด
                            .Rows(i).Cells(colIndexLabel).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(colIndexLabel).Style.Alignment = DataGridViewContentAlignment.MiddleRight  ''ชิดขวา
                            ' The grand total row is set apart from the subtotals by a bold font
                            ' on every cell.
                            For cc As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(cc).Style.BackColor = Color.LightGray

                                ''//ฟอร์มตัวอักษร
                                .Rows(i).Cells(cc).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' Every kind of row gets both quantities with three decimals; for example,
                        ' 1234.5 is shown as 1,234.500. The query wraps these sums in ISNULL, so
                        ' the CDbl calls do not receive nulls.
                        .Rows(i).Cells(11).Value = CDbl(DtSerch.Rows(i)("qty_ordered")).ToString("#,##0.000")   ''//จำนวนที่สั่งทั้งหมด
                        .Rows(i).Cells(12).Value = CDbl(DtSerch.Rows(i)("qty_received")).ToString("#,##0.000")   ''//จำนวนที่รับจริง

                    Next
                End If

                ' Scrolls to and selects the last row, which is the grand total because of the
                ' query's ORDER BY.
                If .Rows.Count > 0 Then
                    ''//เลื่อน DatagridView ลงล่างสุด
                    .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                    .ClearSelection()
                    .Rows(.Rows.Count - 1).Selected = True
                End If

            End With
            ' Reached only when nothing above threw, and allows the next activation to search
            ' again.
            LoadErrorShown = False

        Catch ex As Exception
            ' The exception text is added to the message. The cursor is reset below whether or not
            ' an error occurred.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Records the clicked note for the other actions. It opens the action menu only when the
    ''' clicked cell is in the column whose header is "...".
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim selectedRow = .Rows(e.RowIndex)

                ''//Check Tag คือ สีดำ 
                If selectedRow.Tag IsNot Nothing Then
                    ''//Check Tag คือ สีดำ (Data)
                    Dim data = DirectCast(selectedRow.Tag, Tuple(Of String, String, String))
                    ' These values stay set until another row is clicked. That is why print, edit
                    ' and cancel act on the last clicked note and not on the selected row.
                    grn_id = data.Item1
                    grn_number = data.Item2
                    invoice_number = data.Item3 ''//ใบแจ้งหนี้

                    ''//คลิ๊กขวา 
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        ' The menu opens at the current mouse position on screen, not at the cell.
                        Dim pos As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(pos)
                    End If
                Else
                    ' Clicking a summary row clears the id and number. The invoice number keeps
                    ' its earlier value.
                    grn_id = Nothing
                    grn_number = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets the edit and cancel menu items each time the menu opens, based on the current user's
    ''' rights and the last clicked note.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ''//Check Permissions
        Btn_po_Edit.Enabled = False
        btn_po_cancle.Enabled = False
        Btn_po_Edit.Text = "2. แก้ไขใบรับเข้า(จำกัดสิทธิ์)"
        btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล(จำกัดสิทธิ์)"
        ' chk_27 enables both edit and cancel and removes the restricted-access note from their
        ' text.
        If HasPermission("chk_27") Then
            Btn_po_Edit.Enabled = True
            Btn_po_Edit.Text = "2. แก้ไขใบรับเข้า"
            btn_po_cancle.Enabled = True  ''//อนุมัติ ยกเลิก
            btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล"
        End If

        ''//แก้ไขและยกเลิก ถ้ามีใบแจ้งหนี้ (invoice_number) ให้ เลิกใช้งาน แก้ไข ยกเลิก 
        If Not String.IsNullOrEmpty(invoice_number) Then
            ' This check runs after the permission check, so an invoice locks both items even for
            ' users who have chk_27.
            Btn_po_Edit.Enabled = False
            btn_po_cancle.Enabled = False
            Btn_po_Edit.Text = "2. แก้ไขใบรับเข้า(สร้างใบแจ้งหนี้แล้ว)"
            btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล(สร้างใบแจ้งหนี้แล้ว)"
        End If

    End Sub

    ''' <summary>
    ''' Prints the last clicked note; the wait cursor is shown while the preview is prepared.
    ''' </summary>
    Private Sub Btn_Print_preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_preview.Click
        Cursor.Current = Cursors.WaitCursor
        Fuc_Print_Preview_bill_GRN(grn_id)
    End Sub

    ''' <summary>
    ''' Loads the last clicked note's header and items into the create form and opens it in edit
    ''' mode. If the note no longer exists, it reports that and returns without opening the form.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_po_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_GRN_Create_bill

            ''//Exec Query 
            Sql = $"
            SELECT
                grn.grn_id,
                grn.grn_number,
                grn.grn_date,     
                grn.division_id,
                grn.delivery_no,
                grn.received_by,
                grn.created_by,
                grn.grn_remark,
                grn.po_id,
                -- ข้อมูล Dealer (Supplier)
				po.po_supplier_id,
                po.po_number,
                sp.supplier_name,
                sp.supplier_phone,
                sp.supplier_taxid,
				di.division_name
            FROM dbo.tbl_GRN_Header AS grn
			LEFT JOIN tbl_PO_Header po ON grn.po_id = po.po_id
            LEFT JOIN tbl_supplier sp ON po.po_supplier_id = sp.supplier_id
			LEFT JOIN tbl_division di ON grn.division_id = di.division_id
            Where grn.grn_id='" & Replace(grn_id, "'", "''") & "'"
            ' The header query joins the PO, supplier and division tables to fill the form's id
            ' fields and display text. Only row 0 is used.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows.Count > 0 Then
                ' Convert.ToInt32 requires grn_id to be numeric; a non-numeric value throws here,
                ' and this method has no Try block.
                .header_id = Convert.ToInt32(dt.Rows(0)("grn_id"))
                .division_id = dt.Rows(0)("division_id").ToString()
                .txt_division_name.Text = dt.Rows(0)("division_name").ToString()
                .supplier_id = dt.Rows(0)("po_supplier_id").ToString()
                .ref_po_id = dt.Rows(0)("po_id").ToString()
                .Txt_bill_Number.Text = dt.Rows(0)("grn_number").ToString()
                ' The date is converted to a string and then parsed back with CDate. It therefore
                ' depends on the current culture reading its own date format.
                .DateTimePicker1.Value = CDate(dt.Rows(0)("grn_date").ToString())
                .txt_ref_po_number.Text = dt.Rows(0)("po_number").ToString()
                ' The delivery number is kept in delivery_no_memo and also shown in the text box.
                .delivery_no_memo = dt.Rows(0)("delivery_no").ToString()
                .txt_dl_delivery_note.Text = dt.Rows(0)("delivery_no").ToString()
                .Txt_Remark.Text = dt.Rows(0)("grn_remark").ToString()

                ''//ส่งข้อมูลดีลัลเลอร์
                .ShowName_suppiler()

                ''//วางค่า Combo ผู้รับ/ผู้สร้าง
                Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tbl_account ORDER BY FullName"
                cmd_excuteComboBoxAndListBox(.Combo_received_by)
                ' In edit mode the stored receiver name is set as the combo text and the logged-in
                ' user is not appended, unlike in Btn_Open_Click.
                .Combo_received_by.Text = dt.Rows(0)("received_by").ToString()
                Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName 
                FROM tbl_account us INNER JOIN tbl_account_permiss_access ac ON us.user_id=ac.user_id 
                WHERE permiss_code='26'
                ORDER BY FullName"
                cmd_excuteComboBoxAndListBox(.Combo_created_by)
                .Combo_created_by.Text = dt.Rows(0)("created_by").ToString()
                .Combo_created_by.Enabled = False
                ' Here the creator combo is unlocked by chk_27, not by the chk_26 used when
                ' creating.
                If HasPermission("chk_27") Then
                    .Combo_created_by.Enabled = True
                End If

                ''//Exec Query 
                Sql = $"
                SELECT 
					grn.grn_id,
	                unit_price,
                    unit_service_cost,
					grni.qty_ordered,
					grni.qty_received,
					grni.unit_price,
					grni.unit_service_cost,
	                grni.discount_amount,
                    ei.item_id,
					ei.item_code,
					ei.item_name,
					ei.item_unit,
					grni.qty_ordered,
					grni.qty_received
                FROM tbl_GRN_Header grn
                INNER JOIN tbl_GRN_Item grni ON grn.grn_id=grni.grn_id
			    LEFT JOIN tbl_expense_category_item ei ON grni.item_id = ei.item_id
                Where grn.grn_id='" & Replace(grn_id, "'", "''") & "'"

                ' The items query runs against the same grn_id. Its rows fill the create form's
                ' item grid in the order the database returns them.
                Dim dt_items As DataTable = cmd_excuteTeDataTable()
                With .DataGridView1_insertGRN
                    .Rows.Clear()
                    If dt_items.Rows.Count > 0 Then
                        For i As Integer = 0 To dt_items.Rows.Count - 1

                            .Rows.Add()
                            .Rows(i).Height = 28
                            .Rows(i).Cells(0).Value = dt_items.Rows(i)("item_id").ToString()
                            ' Rows are numbered from 1. Quantities use three decimals, while
                            ' price, service cost and discount use two.
                            .Rows(i).Cells(1).Value = i + 1
                            .Rows(i).Cells(2).Value = dt_items.Rows(i)("item_code").ToString()
                            .Rows(i).Cells(3).Value = dt_items.Rows(i)("item_name").ToString()
                            .Rows(i).Cells(4).Value = dt_items.Rows(i)("item_unit").ToString()
                            .Rows(i).Cells(5).Value = CDbl(dt_items.Rows(i)("qty_ordered")).ToString("#,##0.000")
                            .Rows(i).Cells(6).Value = CDbl(dt_items.Rows(i)("qty_received")).ToString("#,##0.000")
                            .Rows(i).Cells(7).Value = SafeToDoubleString(dt_items.Rows(i)("unit_price"), "#,##0.00")
                            .Rows(i).Cells(8).Value = SafeToDoubleString(dt_items.Rows(i)("unit_service_cost"), "#,##0.00")
                            .Rows(i).Cells(9).Value = SafeToDoubleString(dt_items.Rows(i)("discount_amount"), "#,##0.00")

                        Next
                    End If
                End With

                ' The bill number is locked in edit mode, so the note number cannot change.
                .Txt_bill_Number.Enabled = False
                ' Totals are recalculated from the loaded rows before the form is shown.
                .CalculateTotal()
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                ''//Show frm_GRN_Create_bill
                .ShowDialog()
            Else
                ' Shown when the stored id matches no header, for example after a summary row
                ' click has cleared it or after the note was deleted elsewhere.
                msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
                Return
            End If
        End With
    End Sub

    ''' <summary>
    ''' Deletes the last clicked note after checking that it still exists and the user confirms.
    ''' </summary>
    Private Sub btn_po_cancle_Click(sender As Object, e As EventArgs) Handles btn_po_cancle.Click
        Sql = "select count (*) from tbl_GRN_Header Where grn_id='" & Replace(grn_id, "'", "''") & "'"
        ' The count query ensures the note still exists before the user is asked to confirm.
        If cmd_excuteScalar() > 0 Then
            ' The confirm text warns that deleting a note leaves a gap in that month's document
            ' numbers. Answering No leaves the data unchanged.
            If confirm("ลบ/ยกเลิก (" & grn_number & ")" & vbNewLine & "การลบข้อมูลเป็นผลทำให้เลขที่เอกสารไม่เรียงลำดับในเดือนที่ลบ" & " คุณต้องการลบข้อมูลนี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return

            ''//ลบ Item
            Sql = "delete from tbl_GRN_Item Where grn_id='" & Replace(grn_id, "'", "''") & "'"
            ' Items are deleted before the header, so no item row is left referring to a header
            ' that no longer exists. The result of this item delete is not checked.
            cmd_excuteNonquery()

            ''//ลบ Header
            Sql = "delete from tbl_GRN_Header Where grn_id='" & Replace(grn_id, "'", "''") & "'"
            ' Only the header delete's result decides which message is shown.
            If cmd_excuteNonquery() Then
                msg_ok("ลบ/ยกเลิกข้อมูลสำเร็จ", "สำเร็จ")
                ' The grid is searched again so the deleted note and its totals disappear.
                Search_Data_To_DataGridView1()
            Else
                msg_confirm("ลบข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
            End If
        Else
            msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            Return
        End If
    End Sub

End Class
