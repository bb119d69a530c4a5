' Shows goods-received lines for a date range in DataGridView1, filtered by free text, supplier,
' division and expense category, with a subtotal row per division and a grand total row. Load
' fills the two filter combos, sets the default dates and configures the grid. The search button,
' Enter in the search box, user picks in either combo, the reset button and form activation all
' end in Search_Data_To_DataGridView1. That method builds one SQL batch, reads it into a DataTable
' and paints each grid row by its Rows_order value, while skipNextActivatedSearch links activation
' to the result of the last search.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Public Class frm_GRN_detail
    ''' <summary>
    ''' Set True before an activation-triggered search and on any failed search, and False only
    ''' after a search completes without an exception.
    ''' </summary>
    Private skipNextActivatedSearch As Boolean = False

    Private Sub frm_GRN_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        '--------------------------------------------
        Call SetSearchPlaceholder(txt_search, "ค้นหา")

        '--------------------------------------------
        Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        ' The call takes no query argument, so the shared Sql variable is assigned immediately
        ' before each combo is filled.
        cmd_excuteComboBoxAndListBox(combo_division_name)
        ' ทั้งหมด is appended after the database rows and acts as the "no filter" value that
        ' Search_Data_To_DataGridView1 checks before adding a division condition.
        combo_division_name.Items.Add("ทั้งหมด")
        ' Setting Text here does not start a search, because the SelectedIndexChanged handler only
        ' reacts while the combo has focus.
        combo_division_name.Text = "ทั้งหมด"
        '-----------------------------
        Sql = "select TOP(100) category_name from tbl_expense_category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(combo_category)
        combo_category.Items.Add("ทั้งหมด")
        combo_category.Text = "ทั้งหมด"

        ' The pickers start bounded by GetFirstDayOfMonth and GetLastDayOfMonth of today's date;
        ' the search uses only their date parts.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = GetLastDayOfMonth(Today())


        ' The grid's columns must already exist at this point, because columns 0 and 1 are
        ' addressed directly and the search writes cells up to index 16.
        With DataGridView1
            ' ตั้งค่าฟอนต์สำหรับ DataGridView
            .Font = New Font("Tahoma", 10, FontStyle.Regular) ' เปลี่ยนฟอนต์เป็น Tahoma ขนาด 10 ปกติ

            ' ตั้งค่าฟอนต์สำหรับ Header (หัวตาราง)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) ' เปลี่ยนฟอนต์ของ Header
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' ตั้งค่าคอลัมน์ให้ขยายตามข้อมูล
            'ปรับความกว้างอัตโนมัติตามข้อมูลในเซลล์
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' อนุญาตเฉพาะการเลือกทั้งแถว
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Wrapping lets long item names and remarks grow row height instead of being cut off.
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            'ซ่อน ค่า
            .Columns(0).Visible = False

            ' แช่แข็งคอลัมน์ที่เลือก
            .Columns(1).Frozen = True
            ' ปิดการเรียงลำดับโดยการคลิกที่ Header ทุกคอลัมน์
            For Each column As DataGridViewColumn In .Columns
                ' Sorting is disabled so subtotal and grand total rows stay in the order the query
                ' returns, each beneath its division's detail rows.
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            ' Columns can still be dragged into a new order, but the search addresses cells by
            ' index, so the data stays tied to each column.
            .AllowUserToOrderColumns = True
        End With

        With txt_suppiler_Name
            ' The supplier box cannot be typed into; in this class its text changes only through
            ' btn_reset, and its button opens the supplier dialog.
            .ReadOnly = True
        End With
    End Sub
    ''' <summary>
    ''' The search reruns every time the form is activated, including when it regains focus after
    ''' the supplier dialog closes, except after a failed search until one succeeds.
    ''' </summary>
    Private Sub frm_PO_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' While the flag is True an activation does nothing, so a failed query is not rerun each
        ' time the form regains focus.
        If skipNextActivatedSearch Then Exit Sub
        ' The flag is raised before searching, so an activation that happens while the search runs
        ' returns at once instead of starting a second search.
        skipNextActivatedSearch = True
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick

        ' ShowDialog blocks until the dialog closes; the form's next activation then reruns the
        ' search if the flag allows it.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอียดรับเข้า"
            .ShowDialog()
        End With

    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Putting back the ทั้งหมด sentinel removes the supplier condition from the next query.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' The Focused check limits searches to user selections and ignores the Text assignments
        ' made in Load.
        If combo_division_name.Focused Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        ' Same focus rule as the division combo: only a user pick while the combo has focus starts
        ' a search.
        If combo_category.Focused Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' ตรวจสอบว่าปุ่ม Enter ถูกกด
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True ' ป้องกันการเกิดเสียงบี๊บ
            ' เรียกฟังก์ชันค้นหาข้อมูล
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' ถ้าข้อความใน TextBox ตอนนี้เป็น placeholder ให้ลบข้อความ
        If txt_search.Text = "ค้นหา" Then
            ' Clearing the placeholder on entry keeps it from being typed around or sent as a
            ' search term.
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' ถ้า TextBox ว่างเมื่อเสียโฟกัส ให้กำหนด placeholder กลับ
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            ' An empty or whitespace-only box gets its placeholder back, which GetSearchText is
            ' given so it can tell the placeholder from real input.
            Call SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data_To_DataGridView1()
    End Sub
    '------------------------------------------------------
    Friend Sub Search_Data_To_DataGridView1()
        ' Any exception from building, running or painting the query is caught below, so the
        ' cursor reset after End Try runs on both paths.
        Try
            Cursor.Current = Cursors.WaitCursor
            '----------------------------------------
            Dim txt_sch As String = Replace(GetSearchText(txt_search, "ค้นหา"), "'", "''")
            ' Only the date part is kept, and BETWEEN includes both ends, so a one-day range from
            ' 1 to 1 returns rows whose grn_date is that date.
            Dim monStartDate As Date = DateTimePicker1.Value.Date
            Dim monEndDate As Date = DateTimePicker2.Value.Date

            ' ใช้ GetdateStart() เพื่อแปลงค่าวันที่เป็นรูปแบบ SQL String
            ' สร้าง SQL Query ด้วยรูปแบบที่สมเหตุสมผล
            Dim whereClause As String = $"grn_date BETWEEN '{GetdateStart(monStartDate)}' AND '{GetdateStart(monEndDate)}' AND
            (grn_number LIKE '%{txt_sch}%'
            OR supplier_name LIKE '%{txt_sch}%'
            OR division_name LIKE '%{txt_sch}%'
            OR i.item_code LIKE '%{txt_sch}%'
            OR ei.item_name LIKE '%{txt_sch}%')"

            ' Each non-ทั้งหมด filter adds an AND outside the parenthesised OR group, so every
            ' text match must also satisfy the supplier, division and category filters.
            If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                whereClause &= " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
            End If
            '---------------------------
            If combo_division_name.Text <> "ทั้งหมด" Then
                whereClause &= " AND division_name = '" & combo_division_name.Text.Replace("'", "''") & "'"
            End If
            '---------------------------
            If combo_category.Text <> "ทั้งหมด" Then
                whereClause &= " AND category_name = '" & combo_category.Text.Replace("'", "''") & "'"
            End If

            ' One batch runs three SELECTs joined by UNION ALL: detail rows with Rows_order 1
            ' stored in #MainDetails, one subtotal per division_id with Rows_order 2, and a grand
            ' total with division_id 9999 and Rows_order 3. Ordering by division_id then
            ' Rows_order places each subtotal after its details. With no matching rows, the grand
            ' total SELECT still returns one row, whose ISNULL sums are 0.
            Sql = $"
            -- สร้าง Temporary Table #MainDetails
            SELECT 
                FORMAT(grn.grn_date, 'dd MMM yy', 'TH') AS grn_dateTH,
                grn.division_id,
                di.division_name,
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
                sp.supplier_name,
                ISNULL(i.qty_ordered, 0) AS qty_ordered,
                ISNULL(i.qty_received, 0) AS qty_received,
                pr.pr_number,
                FORMAT(pr.required_date, 'dd MMM yy', 'TH') AS required_dateTH,
                po.po_number,
                iv.invoice_number,
                cat.category_name,
                i.item_code,
                ei.item_name,
                ei.item_unit,
                1 AS Rows_order
            INTO #MainDetails
            FROM tbl_GRN_Header grn
            LEFT JOIN tbl_PO_Header po ON grn.po_id = po.po_id
            LEFT JOIN tbl_supplier sp ON po.po_supplier_id = sp.supplier_id
            LEFT JOIN tbl_division di ON grn.division_id = di.division_id
            LEFT JOIN tbl_PR_Header pr ON po.ref_pr_id = pr.pr_id
            LEFT JOIN tbl_GRN_item i ON grn.grn_id = i.grn_id
            LEFT JOIN tbl_invoice_item_ap iv_i ON grn.grn_id = iv_i.grn_id
            LEFT JOIN tbl_invoice_Header_ap iv ON iv_i.invoice_id = iv.invoice_id
            LEFT JOIN tbl_expense_category_item ei ON i.item_id = ei.item_id
            LEFT JOIN tbl_expense_category cat ON ei.category_id = cat.category_id
            WHERE {whereClause};

            -- รวม Summary
            SELECT * FROM #MainDetails
            UNION ALL
            SELECT 
                CAST(NULL AS nvarchar(20)) AS grn_dateTH,
                division_id,
                CAST(MAX(division_name) AS nvarchar(50)) AS division_name,
                CAST(NULL AS int) AS grn_id,
                CAST(NULL AS nvarchar(50)) AS grn_number,
                CAST(NULL AS nvarchar(50)) AS delivery_no,
                CAST(NULL AS datetime) AS grn_date,
                CAST(NULL AS nvarchar(50)) AS received_by,
                CAST(NULL AS nvarchar(50)) AS created_by,
                CAST(NULL AS nvarchar(255)) AS grn_remark,
                CAST(NULL AS nvarchar(50)) AS supplier_name,
                SUM(qty_ordered) AS qty_ordered,
                SUM(qty_received) AS qty_received,
                CAST(NULL AS nvarchar(50)) AS pr_number,
                CAST(NULL AS nvarchar(20)) AS required_dateTH,
                CAST(NULL AS nvarchar(50)) AS po_number,
                CAST(NULL AS nvarchar(50)) AS invoice_number,
                CAST(NULL AS nvarchar(50)) AS category_name,
                CAST(NULL AS nvarchar(50)) AS item_code,
                CAST(NULL AS nvarchar(255)) AS item_name,
                CAST(NULL AS nvarchar(20)) AS item_unit,
                2 AS Rows_order
            FROM #MainDetails
            GROUP BY division_id
            UNION ALL
            SELECT
                CAST(NULL AS nvarchar(20)),
                9999,
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS int),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS datetime),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(255)),
                CAST(NULL AS nvarchar(50)),
                ISNULL(SUM(qty_ordered),0),
                ISNULL(SUM(qty_received),0),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(20)),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(50)),
                CAST(NULL AS nvarchar(255)),
                CAST(NULL AS nvarchar(20)),
                3
            FROM #MainDetails
            ORDER BY division_id, Rows_order, grn_number DESC, grn_id DESC, item_code ASC;

            DROP TABLE #MainDetails;
        "

            ' นำผลลัพธ์ไปใส่ใน DataGridView1
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' เริ่มเพิ่มข้อมูลเข้าไปใน DataGridView1
            With DataGridView1
                ' Rows are cleared before filling, so grid row i always matches DataTable row i in
                ' the loop below.
                .Rows.Clear() ' ล้างข้อมูลในตารางก่อน
                Dim cellColSpan As New Integer()
                ' Column 13 holds the label of the summary rows, placing it just left of the unit
                ' and quantity columns.
                cellColSpan = 13
                Dim sumTotalWh As Double
                Dim sumTotalFh As Double
                If dt.Rows.Count > 0 Then
                    Dim num As Integer = 0 ' ตัวแปรสำหรับเลขที่นับเอง
                    For i As Integer = 0 To dt.Rows.Count - 1 ' เริ่มต้นที่ 0
                        Dim cell As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(i).Height = 28


                        ' Detail rows get a running number in column 1 that counts only Rows_order
                        ' 1 rows, so subtotal rows do not shift the numbering.
                        If dt.Rows(i)("Rows_order") = 1 Then

                            ' The Tag keeps grn_id, grn_number and invoice_number with the row for
                            ' code that needs the record behind a selected line.
                            .Rows(i).Tag = Tuple.Create(dt.Rows(i)("grn_id").ToString(), dt.Rows(i)("grn_number").ToString(), dt.Rows(i)("invoice_number").ToString())
                            num += 1
                            .Rows(i).Cells(1).Value = num  ' ลำดับที่นับเอง
                            .Rows(i).Cells(2).Value = dt.Rows(i)("supplier_name").ToString
                            .Rows(i).Cells(3).Value = dt.Rows(i)("division_name").ToString
                            .Rows(i).Cells(4).Value = dt.Rows(i)("grn_dateTH").ToString
                            .Rows(i).Cells(5).Value = dt.Rows(i)("grn_number").ToString
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                            If String.IsNullOrEmpty(dt.Rows(i)("division_name").ToString) Then
                                ' A GRN number highlighted in light green marks a detail row whose
                                ' division did not join.
                                .Rows(i).Cells(5).Style.BackColor = Color.LightGreen
                            End If
                            .Rows(i).Cells(6).Value = dt.Rows(i)("pr_number").ToString
                            .Rows(i).Cells(7).Value = dt.Rows(i)("required_dateTH").ToString
                            .Rows(i).Cells(8).Value = dt.Rows(i)("po_number").ToString
                            .Rows(i).Cells(9).Value = dt.Rows(i)("delivery_no").ToString
                            .Rows(i).Cells(9).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            ' ตรวจสอบว่า invoice_number มีค่า ไม่ว่างเปล่า
                            Dim invoiceNumber As String = dt.Rows(i)("invoice_number").ToString()
                            .Rows(i).Cells(10).Value = invoiceNumber

                            ' Rows already tied to an invoice are greyed out, but only when
                            ' M_permiss.HasPermission("chk_34") returns True.
                            If Not String.IsNullOrEmpty(invoiceNumber) Then
                                '---------------------------------------------------
                                If M_permiss.HasPermission("chk_34") Then
                                    ' เปลี่ยนสีเฉพาะถ้าอ่านสิทธิ์ 
                                    For j As Integer = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                                    Next
                                End If
                            End If

                            .Rows(i).Cells(11).Value = dt.Rows(i)("category_name").ToString
                            .Rows(i).Cells(12).Value = dt.Rows(i)("item_code").ToString
                            .Rows(i).Cells(13).Value = dt.Rows(i)("item_name").ToString
                            .Rows(i).Cells(14).Value = dt.Rows(i)("item_unit").ToString

                        ElseIf dt.Rows(i)("Rows_order") = 2 Then
                            .Rows(i).Height = 24
                            cell.Value = ""
                            ' Column 0 gets a fresh empty text cell; the RemoveAt only runs when
                            ' the row holds more cells than the grid has columns.
                            .Rows(i).Cells(0) = cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)
                            ' The division name comes from MAX(division_name) in the subtotal
                            ' SELECT.
                            .Rows(i).Cells(cellColSpan).Value = "รวม (" & dt.Rows(i)("division_name").ToString & ")"
                            .Rows(i).Cells(cellColSpan).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            Next
                        ElseIf dt.Rows(i)("Rows_order") = 3 Then
                            ' The grand total row uses the same layout as a subtotal but with bold
                            ' Tahoma in every cell.
                            .Rows(i).Height = 24
                            cell.Value = ""
                            .Rows(i).Cells(0) = cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(1)
                            .Rows(i).Cells(cellColSpan).Value = "รวมทั้งหมด "
                            .Rows(i).Cells(cellColSpan).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If
                        '---------------------------------------------------------------------------
                        sumTotalWh = dt.Rows(i)("qty_ordered")
                        sumTotalFh = dt.Rows(i)("qty_received")

                        ' The format gives thousands separators and three decimals, for example
                        ' 1234.5 becomes 1,234.500.
                        .Rows(i).Cells(15).Value = sumTotalWh.ToString("#,##0.000")
                        .Rows(i).Cells(16).Value = sumTotalFh.ToString("#,##0.000")

                        ' A received total that differs from the ordered total, such as 10 ordered
                        ' and 8 received, is shown in orange-red; this applies to summary rows
                        ' too.
                        If sumTotalWh <> sumTotalFh Then
                            .Rows(i).Cells(16).Style.BackColor = Color.OrangeRed
                        End If

                    Next
                    ' The last row is the grand total, so the grid scrolls to it and selects it
                    ' after each search.
                    If .Rows.Count > 0 Then
                        '------------------------------
                        .FirstDisplayedScrollingRowIndex = .Rows(.Rows.Count - 1).Index
                        .ClearSelection()  ' ยกเลิกการเลือกแถวเดิม
                        .Rows(.Rows.Count - 1).Selected = True  ' เลือกแถวสุดท้าย
                    End If
                End If
            End With
            ' Success clears the flag, so the next activation of the form runs the search again.
            skipNextActivatedSearch = False
        Catch ex As Exception
            ' After a failure the flag stays True, so reactivation following the error message
            ' does not repeat the failing query until a user-triggered search succeeds.
            skipNextActivatedSearch = True
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after both the success and the failure path, since the Catch block does not
        ' rethrow.
        Cursor.Current = Cursors.Default
    End Sub
End Class
