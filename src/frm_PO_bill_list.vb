Public Class frm_PO_bill_list
    ''' <summary>
    ''' These four fields hold the keys of the purchase order row the user last clicked.
    ''' DataGridView1_CellClick_1 copies them from the row's Tag tuple. The print, edit and cancel
    ''' handlers and the context menu's Opening handler read them. When a summary row is clicked,
    ''' all four are set to Nothing together.
    ''' </summary>
    Private po_id As String
    Private po_number As String
    Private po_status As String
    Private invoice_number As String
    ''' <summary>
    ''' Guards Activated so the grid does not reload while a load is in progress or after a failed
    ''' load. Activated sets it to True before loading, and Search_Data_To_DataGridView1 sets it
    ''' back to False only when a search finishes without an exception. So every activation after a
    ''' good search reloads the grid. After a failed search, activations stop reloading, and the
    ''' error box does not reappear. This lasts until a later successful search, for example from
    ''' Btn_Search, clears the flag.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Fills the filter combos, sets the default date range and styles the grid, but loads no grid
    ''' data. The first fill happens in Activated, after the form is shown.
    ''' </summary>
    Private Sub frm_PO_bill_list_Load(sender As Object, e As EventArgs) Handles Me.Load

        Cursor.Current = Cursors.WaitCursor

        'Load ค่าสถานะ..
        Combo_payment.Items.Clear()
        ' The first two entries are the payment types stored on a PO. The third entry is the same
        ' value the other filters use as "no filter", and Search_Data_To_DataGridView1 skips a
        ' filter whose text equals it.
        Combo_payment.Items.Add("เงินสด")
        Combo_payment.Items.Add("เครดิต")
        Combo_payment.Items.Add("ทั้งหมด")
        Combo_payment.Text = "ทั้งหมด"

        '===========ชื่อโครงการ  =============
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' The "no filter" entry is added after the query results, so it sits at the end of the
        ' list. Setting Text selects it without the control having focus, so the
        ' SelectedIndexChanged handler returns early and no search runs yet.
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        '================ชื่อผู้จำหน่าย ==============
        M_cd.Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' Defaults the range to the whole current month. Search_Data_To_DataGridView1 turns both
        ' pickers into the BETWEEN bounds on po_date.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            'ตั้งค่าฟอนต์เริ่มต้นของแถวใน DataGridView ตัวเดิม
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            'ตั้งค่าฟอนต์และการวาง header columns
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Columns resize to the cells currently on screen. Together with wrapping, long
            ' project or remark text grows the row rather than a very wide column.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' สำหรับ DataGridView ตัวเดิม
            'กำหนดให้ แถวตัด wrap ย่อบรรทัด เมื่อเนื้อหาข้อความยาว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            '   แช่ไว้ทั้งฝั่ง ซ้าย-ขวา
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With
    End Sub

    Private Sub frm_PO_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' If a load is already marked as started, or the last search failed, skip reloading on
        ' this activation.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True

        ' The home list is rebuilt before searching, so the home filter always matches the
        ' selected project when the first search runs.
        get_combo_homeName()
        Search_Data_To_DataGridView1()

    End Sub

    ''' <summary>
    ''' Each filter handler returns unless its control has focus. Only changes the user makes
    ''' trigger a search, not the Text assignments made in code during Load and get_combo_homeName.
    ''' A project change also rebuilds the home list, which resets the home filter to "no filter"
    ''' before the search runs.
    ''' </summary>
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged

        If combo_PJ_Name.Focused = False Then
            Exit Sub
        End If
        get_combo_homeName()
        Search_Data_To_DataGridView1()

    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged

        If combo_H_Home.Focused = False Then
            Exit Sub
        End If
        Search_Data_To_DataGridView1()

    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment.SelectedIndexChanged

        If Combo_payment.Focused = False Then
            Exit Sub
        End If
        Search_Data_To_DataGridView1()

    End Sub
    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged

        If combo_dealer_Name.Focused = False Then
            Exit Sub
        End If
        Search_Data_To_DataGridView1()

    End Sub
    ''' <summary>
    ''' Toggling the checkbox reruns the search, because the visibility of columns 11 to 16 is set
    ''' at the start of Search_Data_To_DataGridView1.
    ''' </summary>
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged

        If CheckEdit_ex_colum.Focused = False Then
            Exit Sub
        End If
        Search_Data_To_DataGridView1()

    End Sub
    ''' <summary>
    ''' Limits the home combo to homes of the selected project, joined through PJ_ID. Single quotes
    ''' in the project name are doubled, so a name such as O'Neil stays inside the SQL string
    ''' literal. With no project chosen, the list holds only the "no filter" entry.
    ''' </summary>
    Private Sub get_combo_homeName()

        If (combo_PJ_Name.Text <> "ทั้งหมด") Then

            M_cd.Sql = $"SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='{combo_PJ_Name.Text.Replace("'", "''")}'"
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
    ''' Prepares the shared default instance of frm_PO_Create_bill for a new bill. That instance
    ''' keeps its controls between openings, so fields are cleared and combo items are rebuilt each
    ''' time before it is shown.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_OR.Click

        With frm_PO_Create_bill
            .Clear_TextBox()
            .Txt_bill_Number.Enabled = True
            .combo_Status.Items.Clear()
            .combo_Status.Items.Add("รออนุมัติ")
            .combo_Status.Items.Add("อนุมัติ")
            .combo_Status.Text = "รออนุมัติ"

            .Combo_payment.Items.Clear()
            .Combo_payment.Items.Add("เงินสด")
            .Combo_payment.Items.Add("เครดิต")
            ' Payment is left blank, so the user must pick a type for a new bill.
            .Combo_payment.Text = ""

            'โหลด EM_Name  และ start UserLogin
            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
            ' The logged-in user's full name is appended and selected, so the creator field starts
            ' on the current user.
            .Combo_EM_Name.Items.Add(M_permiss.Login_Fullname)
            .Combo_EM_Name.Text = M_permiss.Login_Fullname

            'โหลด approved_by  และ start UserLogin
            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_approved_by)

            'ปิดการใช้
            .combo_Status.Enabled = False
            .Combo_EM_Name.Enabled = False
            .combo_approved_by.Enabled = False
            .DateTimePicker3_approved_date.Enabled = False

            'ผู้ใช้งานโปรแกรมที่กำหนดให้ ปลดล๊อคข้อมูล
            If (M_permiss.HasPermission("chk_43")) Then 'อนุมัติ ใบสั่งซื้อ

                .combo_Status.Text = "อนุมัติ"
                .combo_Status.Enabled = True
                .Combo_EM_Name.Enabled = True
                .combo_approved_by.Enabled = True
                .DateTimePicker3_approved_date.Enabled = True
            End If

            '===========บัญชี  =============
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_MybookName)
            ' The bank account panel starts hidden for a new bill. The edit path shows it only
            ' when the stored payment type is the first payment entry.
            .PanelControl_bookName.Visible = False

            ' ShowDialog blocks until the bill form closes. Closing it reactivates this form, and
            ' Activated then reloads the grid unless the last search failed.
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Friend, so other forms in the project can trigger a reload. It builds a WHERE clause from
    ''' the filters, runs one query that returns detail, daily subtotal and grand total rows, and
    ''' writes them cell by cell into DataGridView1. On success it clears LoadErrorShown.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()

        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' Columns 11 to 16 hold item discount, header discount, total discount, amount
                ' after discount, VAT and grand total. They are shown only while the checkbox is
                ' checked.
                If (CheckEdit_ex_colum.Checked) Then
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

                ' The clause always starts with the date range, so each later filter can simply be
                ' prefixed with " AND ". For example, with project A chosen and every other filter
                ' on "no filter", the result is the date range followed by " AND PJ_Name = 'A'".
                Dim myQuery As String = "po_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

                If (combo_PJ_Name.Text <> "ทั้งหมด") Then
                    myQuery += $" AND PJ_Name = '{combo_PJ_Name.Text.Replace("'", "''")}'"
                End If
                If (combo_H_Home.Text <> "ทั้งหมด") Then
                    myQuery += $" AND H_Name = '{combo_H_Home.Text.Replace("'", "''")}'"
                End If
                If (Combo_payment.Text <> "ทั้งหมด") Then
                    myQuery += $" AND type_payment = '{Combo_payment.Text.Replace("'", "''")}'"
                End If
                If (combo_dealer_Name.Text <> "ทั้งหมด") Then
                    myQuery += $" AND DL_Name = '{combo_dealer_Name.Text.Replace("'", "''")}'"
                End If


                ' invoice_header keeps the smallest invoice number per PO, so the join adds at
                ' most one row per PO. BillItemTotal sums the items per PO. For example, 2 units
                ' at 500 with 100 service cost each and a 50 item discount give a material total
                ' of 1000 and a service total of 200. With a 100 header discount, BillMain then
                ' gives 1200 before discount, 150 total discount and 1050 after discount.
                ' grand_total is the stored total_amount, not recalculated here.
                M_cd.Sql = $"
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
                        WHERE {myQuery}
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

                ' The grid is filled by hand, not bound to the table. Rows are cleared first and
                ' exactly one grid row is added per table row, so grid row i always corresponds to
                ' dt row i. TotalSummary has no GROUP BY, so the query returns its single row even
                ' when no PO matches.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                .Rows.Clear()

                If (dt.Rows.Count > 0) Then
                    Dim num = 0
                    For i = 0 To dt.Rows.Count - 1
                        ' A fresh text cell is made on each pass. Summary rows use it to replace
                        ' whatever cell type column 0 normally holds.
                        Dim S1 As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(i).Height = 28
                        '================ Rows_data =================
                        If (dt.Rows(i).Item("Rows_order") = 1) Then

                            ' Only detail rows get a Tag. DataGridView1_CellClick_1 uses its
                            ' presence to tell PO rows from summary rows and unpacks these four
                            ' strings in this order.
                            .Rows(i).Tag = Tuple.Create(dt.Rows(i).Item("po_id").ToString(), dt.Rows(i).Item("po_number").ToString(), dt.Rows(i).Item("po_status").ToString(), dt.Rows(i).Item("invoice_number").ToString())
                            'เพิ่ม ลำดับ
                            num += 1
                            .Rows(i).Cells(1).Value = num


                            .Rows(i).Cells(2).Value = dt.Rows(i).Item("po_dateTH").ToString() 'วันที่สั่งซื้อ
                            .Rows(i).Cells(3).Value = dt.Rows(i).Item("PJ_Name").ToString()  ' โครงการ
                            .Rows(i).Cells(4).Value = dt.Rows(i).Item("H_Name").ToString()  'บ้าน

                            .Rows(i).Cells(5).Value = dt.Rows(i).Item("po_number").ToString() 'เลขที่ใบสั่งซื้อ
                            .Rows(i).Cells(6).Value = dt.Rows(i).Item("DL_Name").ToString()  'ชื่อผู้ขาย
                            '=========== End ================

                            .Rows(i).Cells(17).Value = dt.Rows(i).Item("po_status").ToString() 'สถานะ
                            .Rows(i).Cells(18).Value = dt.Rows(i).Item("po_remark").ToString() 'หมายเหตุท้ายบิล
                            .Rows(i).Cells(19).Value = dt.Rows(i).Item("quotaion_number").ToString() 'อ้างอิงใบเสนอราคา
                            .Rows(i).Cells(20).Value = dt.Rows(i).Item("invoice_number").ToString() 'ใบแจ้งหนี้
                            .Rows(i).Cells(21).Value = dt.Rows(i).Item("type_payment").ToString() 'การชำระ

                            '============ ส่วนสถานะ สี ========================
                            .Rows(i).Cells(19).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(17).Style.ForeColor = Color.Blue

                            If (dt.Rows(i).Item("po_status").ToString() = "รออนุมัติ") Then
                                .Rows(i).Cells(5).Style.ForeColor = Color.Red
                                .Rows(i).Cells(17).Style.ForeColor = Color.Red
                            End If

                            ' Payment column 21 defaults to red and turns green for the first
                            ' payment entry. When a row has an invoice number and the second
                            ' payment type, every cell is grayed. That gray pass runs after the
                            ' red and blue settings and overrides them.
                            .Rows(i).Cells(21).Style.ForeColor = Color.Red
                            If Not String.IsNullOrEmpty(dt.Rows(i).Item("invoice_number").ToString()) Then
                                If (dt.Rows(i).Item("type_payment").ToString() = "เครดิต") Then
                                    For c = 0 To .Columns.Count - 1
                                        .Rows(i).Cells(c).Style.ForeColor = Color.Gray
                                    Next
                                End If
                            End If
                            If (dt.Rows(i).Item("type_payment").ToString() = "เงินสด") Then
                                .Rows(i).Cells(21).Style.ForeColor = Color.Green

                            End If
                            'End.============ส่วนสถานะ ========================
                        Else
                            ' Summary rows carry no PO keys. They only relabel column 6 and shade
                            ' the row, while the numeric columns are filled below like any other
                            ' row.
                            Dim row = .Rows(i)
                            If (dt.Rows(i).Item("Rows_order") = 2) Then 'สรุปรวม วันที่

                                .Rows(i).Height = 24
                                '=============================

                                S1.Value = ""
                                ' Putting the blank text cell into column 0 replaces that column's
                                ' usual cell on summary rows. If the cell collection ends up
                                ' longer than the column list, the cell at index 1 is removed so
                                ' cells and columns stay aligned.
                                row.Cells(0) = S1 : If row.Cells.Count > .Columns.Count Then row.Cells.RemoveAt(1)

                                '=============================
                                .Rows(i).Cells(6).Value = "รวม " & dt.Rows(i).Item("po_dateTH").ToString() 'ชื่อผู้ขาย'
                                .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                                For C = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(C).Style.BackColor = Color.LightGray
                                Next

                            ElseIf (dt.Rows(i).Item("Rows_order") = 3) Then 'สรุปรวมทั้งหมด

                                .Rows(i).Height = 24
                                '=============================

                                S1.Value = ""
                                row.Cells(0) = S1 : If row.Cells.Count > .Columns.Count Then row.Cells.RemoveAt(1)

                                '=============================
                                .Rows(i).Cells(6).Value = "รวมทั้งหมด " 'ชื่อผู้ขาย'
                                .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                                For C = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(C).Style.BackColor = Color.LightGray
                                    ' The grand total row gets bold text in every cell, which sets
                                    ' it apart from the gray daily subtotals.
                                    .Rows(i).Cells(C).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                Next

                            End If
                        End If
                        '=============================
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(16).Style.ForeColor = Color.Blue
                        '=============================
                        .Rows(i).Cells(7).Value = CDbl(dt.Rows(i).Item("total_Qty")).ToString("#,##0") 'รวมจำนวน
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_price"), "#,##0.00") 'รวมราคาวัสดุ
                        .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_priceS"), "#,##0.00") 'รวมค่าช่าง
                        .Rows(i).Cells(10).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_before_discount"), "#,##0.00") 'รวมราคา
                        .Rows(i).Cells(11).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("discount_item"), "#,##0.00") 'ส่วนลดรายการ
                        .Rows(i).Cells(12).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("discount_header"), "#,##0.00") 'ส่วนลดท้ายบิล
                        .Rows(i).Cells(13).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("total_discount"), "#,##0.00") 'รวมส่วนลด
                        .Rows(i).Cells(14).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("amount_after_discount"), "#,##0.00") 'รวมราคาก่อนภาษี
                        .Rows(i).Cells(15).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("vat_amount"), "#,##0.00") 'ภาษี
                        .Rows(i).Cells(16).Value = M_gn.SafeToDoubleString(dt.Rows(i).Item("grand_total"), "#,##0.00") 'ราคารวมภาษี
                    Next

                Else
                    ' With no result rows, one empty row is still added so the grid is not left
                    ' bare.
                    .Rows.Add()
                    .Rows(0).Height = 28
                End If
            End With
            ' Reached only when nothing above threw. Clearing the flag lets the next activation
            ' reload the grid.
            LoadErrorShown = False

        Catch ex As Exception
            ' Any failure while querying or filling the grid shows the exception text. The cursor
            ' is reset after either outcome.
            M_cd.msg_confirm($"แสดงรายการผิดพลาด !{ex.Message}", "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Any cell of a row selects that row's PO. The context menu opens only on a PO row whose
    ''' clicked column header is "...". MousePosition is in screen coordinates, which is what
    ''' ContextMenuStrip.Show(Point) expects.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1 ' คลิกช่องใดก็ได้ในแถว
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

                Dim row = .Rows(e.RowIndex)
                If (row.Tag IsNot Nothing) Then
                    Dim tag = CType(row.Tag, Tuple(Of String, String, String, String))
                    Me.po_id = tag.Item1
                    Me.po_number = tag.Item2
                    Me.po_status = tag.Item3
                    Me.invoice_number = tag.Item4

                    If (Me.DataGridView1.Columns.Item(e.ColumnIndex).HeaderText = "...") Then

                        Dim mousePos As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(mousePos)

                    End If
                Else
                    ' Clicking a subtotal, total or empty row clears the selection, so the menu
                    ' actions that follow work with no PO.
                    Me.po_id = Nothing
                    Me.po_number = Nothing
                    Me.po_status = Nothing
                    Me.invoice_number = Nothing
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Menu items start disabled with a restricted label. Permission chk_42 enables edit and chk_65
    ''' enables cancel. The invoice check runs last and disables both whatever the permissions. For
    ''' example, a user holding both permissions on a PO that has an invoice still sees both items
    ''' disabled.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        Btn_po_Edit.Enabled = False
        btn_po_cancle.Enabled = False
        Btn_po_Edit.Text = "2. แก้ไขใบสั่งซื้อ(จำกัดสิทธิ์)"
        btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล(จำกัดสิทธิ์)"

        If (M_permiss.HasPermission("chk_42")) Then 'แก้ไขใบสั่งซื้อ

            Btn_po_Edit.Enabled = True
            Btn_po_Edit.Text = "2. แก้ไขใบสั่งซื้อ"

        End If

        If (M_permiss.HasPermission("chk_65")) Then ' ยกเลิกบิลใบสั่งซื้อ

            btn_po_cancle.Enabled = True
            btn_po_cancle.Text = "3. ยกเลิก/ลบบิล"

        End If

        If (Not String.IsNullOrEmpty(Me.invoice_number)) Then

            Btn_po_Edit.Enabled = False
            btn_po_cancle.Enabled = False
            Btn_po_Edit.Text = "2. แก้ไขใบสั่งซื้อ(ผ่านกระบวนการชำระแล้ว)"
            btn_po_cancle.Text = "3. ยกเลิกข้อมูลบิล(ผ่านกระบวนการชำระแล้ว)"
        End If

    End Sub

    Private Sub btn_print_pr_Click(sender As Object, e As EventArgs) Handles btn_print_pr.Click

        Cursor.Current = Cursors.WaitCursor

        ' Uses po_id from the last clicked row. The printed document is produced by
        ' M_bill_document.
        M_bill_document.Fuc_Print_Preview_bill_PR(Me.po_id) 'ใบขอซื้อ PR

    End Sub

    Private Sub btn_print_po_Click(sender As Object, e As EventArgs) Handles btn_print_po.Click

        Cursor.Current = Cursors.WaitCursor

        M_bill_document.Fuc_Print_Preview_bill_PO(Me.po_id) 'ใบสั่งซื้อ PO

    End Sub

    ''' <summary>
    ''' Loads the selected PO into the shared frm_PO_Create_bill instance for editing. The header
    ''' query joins the dealer and the bank account. The account name is built with the same
    ''' Book_Name plus space plus Book_Loca expression as the account list, so setting
    ''' Combo_MybookName.Text later can match a list entry.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_po_Edit.Click
        Cursor.Current = Cursors.WaitCursor

        With frm_PO_Create_bill

            'Load ข้อมูลมาใส่ใน Control คอนโทรล
            M_cd.Sql = $"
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
				po.mybook_id,
				(b.Book_Name+' '+b.Book_Loca)as Mybook_name,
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
                dl.DL_Taxid
            FROM dbo.tbl_PO_Header AS po
            LEFT OUTER JOIN dbo.TB_Dealer AS dl ON po.po_supplier_id = dl.DL_ID
			LEFT OUTER JOIN dbo.TB_Book_Bank AS b ON po.mybook_id = b.bookid
            Where po.po_id='{po_id}'"
            Dim dt As DataTable
            dt = M_cd.cmd_excuteTeDataTable()

            '============ ข้อมูล Header  ================

            If (dt.Rows.Count > 0) Then
                ' These ids are stored on the bill form itself rather than in controls. They are
                ' set before ShowName_project_home is called below.
                .header_id = Convert.ToInt32(dt.Rows(0)("po_id"))
                .pj_id = dt.Rows(0)("pj_id").ToString
                .h_id = dt.Rows(0)("h_id").ToString
                .supplier_id = dt.Rows(0)("po_supplier_id").ToString
                .ref_mr_id = dt.Rows(0)("ref_mr_id").ToString

                ' The bill number is shown here and locked further down, so an edit cannot change
                ' which number the PO carries.
                .Txt_bill_Number.Text = dt.Rows(0)("po_number").ToString
                .DateTimePicker1.Value = CType(dt.Rows(0)("po_date").ToString, DateTime)
                .DateTimePicker2_delivery.Value = CType(dt.Rows(0)("delivery_date").ToString, DateTime)
                .DateTimePicker3_approved_date.Value = CType(dt.Rows(0)("approved_date").ToString, DateTime)


                ' The quotation number is kept both in a field and in the text box. The field is
                ' used when searching for the quotation.
                .quotaion_number_memo = dt.Rows(0)("quotaion_number").ToString ' ข้อมูลเลขที่เสนอราคา สำหรับกดหาใบเสนอราคา
                .txt_dl_quotaion_number.Text = dt.Rows(0)("quotaion_number").ToString

                .Txt_Remark.Text = dt.Rows(0)("po_remark").ToString
                .txt_discountAmount.Text = dt.Rows(0)("discount_amount").ToString

                .chk_vatType_include.Checked = CType(dt.Rows(0)("vat_type").ToString, Boolean)

                .ShowName_project_home()

                'โหลด EM_Name  และ start UserLogin
                M_cd.Sql = "SELECT DISTINCT (FirstName+' '+LastName)AS FullName FROM tb_User_Account ORDER BY FullName"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
                .Combo_EM_Name.Text = dt.Rows(0)("po_emName").ToString

                .combo_Status.Items.Clear()
                .combo_Status.Items.Add("รออนุมัติ")
                .combo_Status.Items.Add("อนุมัติ")
                ' Status and payment combos are rebuilt with the same entries as for a new bill.
                ' The stored values are then selected by text.
                .combo_Status.Text = dt.Rows(0)("po_status").ToString

                .Combo_payment.Items.Clear()
                .Combo_payment.Items.Add("เงินสด")
                .Combo_payment.Items.Add("เครดิต")
                .Combo_payment.Text = dt.Rows(0)("type_payment").ToString


                '===========ชื่อบัญชี  =============
                M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_MybookName)

                .Combo_MybookName.Text = dt.Rows(0)("Mybook_name").ToString

                'ตรวจสอบก่อนว่าประเภทการซื้อ เป็น เงินสด หรือไม่ เพื่อแสดงข้อมูลบัญชี
                If (dt.Rows(0)("type_payment").ToString = "เงินสด") Then
                    .PanelControl_bookName.Visible = True
                Else
                    .PanelControl_bookName.Visible = False
                End If


                'โหลด EM_Name  และ start UserLogin
                M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Division='โฟร์แมน' Order by FullName"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
                .Combo_EM_Name.Items.Add(M_permiss.Login_Fullname)
                .Combo_EM_Name.Text = dt.Rows(0)("po_emName").ToString

                'โหลด approved_by  และ start UserLogin
                M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
                M_cd.cmd_excuteComboBoxAndListBox(.combo_approved_by)
                .combo_approved_by.Text = dt.Rows(0)("approved_by").ToString

                'ปิดการใช้
                .combo_Status.Enabled = False
                .Combo_EM_Name.Enabled = False
                .combo_approved_by.Enabled = False
                .DateTimePicker3_approved_date.Enabled = False

                'ผู้ใช้งานโปรแกรมที่กำหนดให้ ปลดล๊อคข้อมูล
                If (M_permiss.HasPermission("chk_43")) Then 'อนุมัติ ใบสั่งซื้อ

                    .combo_Status.Enabled = True
                    .Combo_EM_Name.Enabled = True
                    .combo_approved_by.Enabled = True
                    .DateTimePicker3_approved_date.Enabled = True
                End If

                '============ ประกาศ Query รายการวัสดุที่ผูกกับ Product ต่างๆ =============
                M_cd.Sql = $"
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
                Where po.po_id='{po_id}'"
                Dim dt_item As DataTable
                dt_item = M_cd.cmd_excuteTeDataTable()

                ' สำหรับ DataGridView ตัวเดิม
                With .DataGridView1_insertPO

                    ' The item grid is rebuilt. Column 0 holds the material id and column 2 a
                    ' 1-based running number, while column 1 is left unset.
                    .Rows.Clear()

                    If (dt_item.Rows.Count > 0) Then

                        For i = 0 To dt_item.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 28

                            .Rows(i).Cells(0).Value = dt_item.Rows(i)("material_id").ToString 'รหัสวัสดุ.. มองเห็นแต่กดไม่ได้
                            .Rows(i).Cells(2).Value = i + 1 'เบอร์ลำดับ
                            .Rows(i).Cells(3).Value = dt_item.Rows(i)("product_id").ToString 'รหัสสิ้นค้า
                            .Rows(i).Cells(4).Value = dt_item.Rows(i)("P_Name").ToString 'ชื่อสินค้า
                            .Rows(i).Cells(5).Value = dt_item.Rows(i)("P_Unit").ToString 'หน่วย
                            .Rows(i).Cells(6).Value = CDbl(dt_item.Rows(i)("quantity")).ToString("#,##0")  'จำนวน
                            .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(dt_item.Rows(i)("unit_price"), "#,##0.00") 'ราคาวัสดุ
                            .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt_item.Rows(i)("unit_service_cost"), "#,##0.00") 'ราคาค่างงาน
                            .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt_item.Rows(i)("discount_amount"), "#,##0.00") 'ส่วนลด
                        Next
                    End If
                End With

                .Txt_bill_Number.Enabled = False

                ' Totals are recalculated only after every item row is filled, so the form's
                ' summary reflects the loaded items. The save button text and red color mark the
                ' form as being in edit mode.
                .CalculateTotal()
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                .ShowDialog()
            Else
                ' Without a header row the dialog is not opened at all.
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If

        End With
    End Sub
    ''' <summary>
    ''' Deletes the selected PO after a yes or no confirmation. The message warns that bill numbers
    ''' will no longer be consecutive.
    ''' </summary>
    Private Sub btn_po_cancle_Click(sender As Object, e As EventArgs) Handles btn_po_cancle.Click

        Dim result = M_cd.confirm("การลบจะทำให้เลขที่บิลไม่ต่อเนื่อง
คุณต้องการยกเลิกรายการของบิลนี้ (" & Me.po_number & ")   ใช่หรือไม่ ?", "ยืนยัน")
        If (result = MsgBoxResult.No) Then
            Exit Sub
        End If

        '============ ลบ Item รายการ(ลูก ก่อน) =============
        M_cd.Sql = "select count (*) from tbl_PO_item Where po_id='" & Me.po_id & "'"
        If (M_cd.cmd_excuteScalar() > 0) Then

            M_cd.Sql = "delete from tbl_PO_item Where po_id='" & Me.po_id & "'"
            M_cd.cmd_excuteNonquery()
        End If

        '============ ลบ Header รายการ(แม่) =============
        M_cd.Sql = "select count (*) from tbl_PO_Header Where po_id='" & Me.po_id & "'"
        If (M_cd.cmd_excuteScalar() > 0) Then

            M_cd.Sql = "delete from tbl_PO_Header Where po_id='" & Me.po_id & "'"
            ' A header delete that affects no rows shows a failure message and skips the refresh.
            If (M_cd.cmd_excuteNonquery() = 0) Then
                M_cd.msg_confirm("ยกเลิกรายการ ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
            '==============================

            Search_Data_To_DataGridView1()
            M_cd.msg_ok("ยกเลิกรายการสำเร็จ", "สำเร็จ")
        End If

    End Sub
End Class
