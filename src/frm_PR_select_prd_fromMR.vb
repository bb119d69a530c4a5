' Lists material-request items from the database and copies the ones the user ticks into the item
' grid of frm_PO_Create_bill. The list can be filtered by date range, search text, project, house,
' status and product group. Load fills the filter combos and, when the PO form already holds a
' project and house, preselects them. Each user change to a filter, or a delayed search keystroke,
' rebuilds the grid through Get_Data_To_GridView1, which keeps each row's IDs, prices and
' unrounded quantity in a RowData object in the row's Tag. Btn_Confirm_Click validates the ticked
' rows against the PO grid, appends them to it and then asks the PO form to recalculate its
' totals.
Imports DevExpress.XtraEditors.Controls

Public Class frm_PR_select_prd_fromMR
    ''' <summary>
    ''' Per-row values stored in DataGridViewRow.Tag by Get_Data_To_GridView1 and read back by
    ''' Btn_Confirm_Click, so confirming needs no second query and no parsing of formatted cell
    ''' text.
    ''' </summary>
    Public Class RowData

        Public Property mr_id As String
        Public Property material_id As String
        Public Property pr_number As String
        Public Property status As String
        Public Property pj_id As String
        Public Property h_id As String
        Public Property Unit_Price As Double
        Public Property Unit_ServiceCost As Double
        Public Property quantity As Double

    End Class

    ' เก็บค่าของเซลล์ที่ต้องการ เพิ่มรายการวัสดุจาก MR
    Dim CheckBox As Integer = 13

    ''' <summary>
    ''' Sets up the filters and the grid, then loads rows only when the project and house are known.
    ''' If frm_PO_Create_bill already has both IDs, the grid opens on that project and house.
    ''' </summary>
    Private Sub frm_PR_select_prd_fromMR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        '**************************************************

        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        combo_Status.Text = "ทั้งหมด"

        ' The date filter starts on the current month, from its first day to its last.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        'ตกแต่ง DatagridView
        With DataGridView1_Select
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(0).Width = 50
            .Columns(1).Width = 80
            .Columns(4).Width = 120
            .Columns(7).Width = 300
            .Columns(10).Width = 80

            ' Columns 0 to 12 are display-only; the checkbox column (index 13, held in CheckBox)
            ' stays editable, so a tick is the only thing the user can change.
            For i As Integer = 0 To .Columns.Count - 1
                If i <= 12 Then ' อิงจำนวนเท่าที่เราทำ(ตรวจสอบหัวคอลัม)
                    .Columns(i).ReadOnly = True
                End If


            Next

        End With

        'Project Combobox
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")

        'Category Combobox
        M_cd.Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"

        With frm_PO_Create_bill
            ' The grid shows all projects only when the PO form has neither ID. If just one ID is
            ' set, the query below runs with the other empty; when it finds no row, the combos
            ' stay unset and the grid stays empty.
            If String.IsNullOrEmpty(.pj_id) And String.IsNullOrEmpty(.h_id) Then
                combo_PJ_Name.Text = "ทั้งหมด"
                get_combo_homeName()

                Get_Data_To_GridView1()

            Else
                M_cd.Sql = $"SELECT pj.PJ_Name,h.H_Name FROM TB_Project pj 
            INNER JOIN TB_Home h ON pj.PJ_ID=h.PJ_ID
            WHERE pj.PJ_ID='{ .pj_id}' AND h.H_ID='{ .h_id}'"
                Dim dtt = M_cd.cmd_excuteTeDataTable

                If dtt.Rows.Count > 0 Then
                    combo_PJ_Name.Text = dtt.Rows(0)("PJ_Name").ToString
                    ' The house list here gets no "ทั้งหมด" entry, unlike get_combo_homeName,
                    ' because a specific house is selected right after.
                    M_cd.Sql = $"SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='{combo_PJ_Name.Text.Replace("'", "''")}'"
                    M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
                    combo_H_Home.Text = dtt.Rows(0)("H_Name").ToString

                    Get_Data_To_GridView1()
                End If
            End If

        End With

    End Sub
    ''' <summary>
    ''' Unticks every data row when the form closes, so rows left in the grid carry no selection.
    ''' </summary>
    Private Sub frm_PR_select_prd_fromMR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        With DataGridView1_Select
            For i = 0 To .Rows.Count - 1
                If Not .Rows(i).IsNewRow Then
                    .Rows(i).Cells(CheckBox).Value = False
                End If
            Next
        End With
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused test lets only user-driven changes reload the grid. Text set from code, as
        ' in Load, does not trigger a second query.
        If combo_PJ_Name.Focused Then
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
    'Load Combo หลัง Combo project name changed เพื่อเอาชื่อบ้าน
    Private Sub get_combo_homeName()

        ' Any real project reloads the house list for that project (quotes doubled for the SQL
        ' literal) and resets it to "ทั้งหมด". The "ทั้งหมด" project leaves only that one entry.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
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
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Typing in the search box does not query at once. The reload is handed to
        ' M_gn.StartDelayedAction with a fixed key and a 1500 ms delay.
        M_gn.StartDelayedAction("frm_PR_Select_prd_fromMR_SearchControl1", 1500, Sub() Get_Data_To_GridView1())

    End Sub
    ''' <summary>
    ''' The search button reloads at once, without the typing delay.
    ''' </summary>
    Private Sub SearchControl1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Get_Data_To_GridView1()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from one query. The search text is cleaned and its quotes doubled, then
    ''' matched with LIKE against product_id, P_Name and mr_number. Each combo not set to "ทั้งหมด"
    ''' adds an equality condition, so all filters combine with AND.
    ''' </summary>
    Private Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1_Select
            Dim seText As String = M_gn.CleanTextinput(SearchControl1.Text).Replace("'", "''")

            ' สร้าง WHERE CLAUSE แบบ dynamic
            Dim whereClause As String = "mr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
                  "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) &
                  "' 
            AND (product_id LIKE '%" & seText & "%' OR P_Name LIKE '%" & seText & "%' OR mr_number LIKE '%" & seText & "%')"

            ' เงื่อนไขเพิ่มจาก ComboBox
            If combo_PJ_Name.Text <> "ทั้งหมด" Then
                whereClause += $" AND PJ_Name = '{combo_PJ_Name.Text.Replace("'", "''")}'"
            End If

            If combo_H_Home.Text <> "ทั้งหมด" Then
                whereClause += $" AND H_Name = '{combo_H_Home.Text.Replace("'", "''")}'"
            End If

            If combo_Status.Text <> "ทั้งหมด" Then
                whereClause += $" AND mr_status = '{combo_Status.Text.Replace("'", "''")}'"
            End If

            If Combo_category.Text <> "ทั้งหมด" Then
                whereClause += $" AND P_GrName = '{Combo_category.Text.Replace("'", "''")}'"
            End If

            ' The CTE pairs each material_id with the PO numbers of the PO items that carry it.
            ' Its LEFT JOIN leaves po_number null for items not yet ordered, and repeats an item
            ' once per matching PO. The inner joins drop MRs whose project, house or item rows are
            ' missing. Items without a product still appear, but a product-group filter excludes
            ' them because P_GrName is null.
            M_cd.Sql = $"
            WITH 
cte_po_number AS (
                SELECT 
                    i.material_id, 
                    h.po_number
                FROM tbl_PO_Header h
				INNER JOIN tbl_PO_item i ON h.po_id=i.po_id
            )

            SELECT 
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
                d.product_id,
                p.P_GrName,
                p.P_Name, 
                p.P_Unit,
	            po.po_number 
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                INNER JOIN tbl_MR_item d ON m.mr_id = d.mr_id  
                LEFT JOIN TB_Product p ON d.product_id = p.P_ID
                LEFT JOIN cte_po_number po ON d.material_id = po.material_id
	            WHERE {whereClause}
            ORDER BY pj.PJ_Name, th.H_Name, m.mr_id, p.P_Name ASC;
            "

            ' ดำเนินการ query
            Dim dt = M_cd.cmd_excuteTeDataTable()

            ' เคลียร์ข้อมูลเก่าก่อนเพิ่มใหม่
            .Rows.Clear()

            ' วนลูปแสดงผลข้อมูล
            For i = 0 To dt.Rows.Count - 1
                ' Rows.Clear ran first, so grid row i lines up with data row i.
                .Rows.Add()
                .Rows(i).Height = 35

                ' เก็บข้อมูล ของ MR เพิ่มตัวแปร
                With .Rows(i)
                    ' The IDs, prices and quantity go into RowData so the confirm step can use the
                    ' stored values rather than the formatted cell text.
                    Dim data As New RowData()
                    data.mr_id = dt.Rows(i)("mr_id").ToString()
                    data.material_id = dt.Rows(i)("material_id").ToString()
                    data.status = dt.Rows(i)("mr_status").ToString()
                    data.pj_id = dt.Rows(i)("pj_id").ToString()
                    data.h_id = dt.Rows(i)("h_id").ToString()
                    ' A null price or service cost becomes 0, so a later line total uses 0 for
                    ' that part.
                    data.Unit_Price = If(IsDBNull(dt.Rows(i)("unit_price")), 0, dt.Rows(i)("unit_price"))
                    data.Unit_ServiceCost = If(IsDBNull(dt.Rows(i)("unit_service_cost")), 0, dt.Rows(i)("unit_service_cost"))
                    data.quantity = CDbl(dt.Rows(i)("quantity"))

                    ' เก็บใน Tag
                    .Tag = data
                End With

                ' แสดงข้อมูลปกติ
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("mr_dateTH").ToString()
                .Rows(i).Cells(2).Value = dt.Rows(i)("PJ_Name").ToString()
                .Rows(i).Cells(3).Value = dt.Rows(i)("H_Name").ToString()
                .Rows(i).Cells(4).Value = dt.Rows(i)("mr_number").ToString()
                .Rows(i).Cells(5).Value = dt.Rows(i)("P_GrName").ToString()
                .Rows(i).Cells(6).Value = dt.Rows(i)("product_id").ToString()
                .Rows(i).Cells(7).Value = dt.Rows(i)("P_Name").ToString()
                .Rows(i).Cells(8).Value = dt.Rows(i)("P_Unit").ToString()
                ' Display only: the quantity is rounded to a whole number, e.g. 1234.4 shows as
                ' "1,234". The exact value stays in RowData.quantity.
                .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("quantity")).ToString("#,##0")
                .Rows(i).Cells(10).Value = dt.Rows(i)("request_dateTH").ToString()
                .Rows(i).Cells(11).Value = dt.Rows(i)("mr_status").ToString()
                .Rows(i).Cells(12).Value = dt.Rows(i)("po_number").ToString()

                ' ตกแต่งสี
                .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                ' Only "อนุมัติ" is blue; any other status text is red.
                If dt.Rows(i)("mr_status").ToString() = "อนุมัติ" Then
                    .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                Else
                    .Rows(i).Cells(11).Style.ForeColor = Color.Red
                End If
                ' ถ้ามีเลขที่ PO แล้ว หรือรออนุมัติ ให้เลือกไม่ได้
                If Not String.IsNullOrEmpty(dt.Rows(i)("po_number").ToString()) OrElse dt.Rows(i)("mr_status").ToString() = "รออนุมัติ" Then
                    Dim chk As DataGridViewCheckBoxCell = CType(.Rows(i).Cells(CheckBox), DataGridViewCheckBoxCell)
                    chk.Value = False
                    chk.ReadOnly = True
                    chk.Style.ForeColor = Color.DarkGray
                    chk.Style.SelectionBackColor = Color.LightGray

                    ' Every cell of a locked row turns grey, so rows that cannot be picked stand
                    ' out.
                    For cellIndex As Integer = 0 To .Columns.Count - 1
                        .Rows(i).Cells(cellIndex).Style.ForeColor = Color.Gray
                    Next
                Else
                    ' Selectable rows start unticked, so the checkbox value is never left empty.
                    .Rows(i).Cells(CheckBox).Value = False ' CheckBox column
                End If

            Next
        End With
        Cursor.Current = Cursors.Default
    End Sub

    ' แจ้งเตือนก่อนที่จะยืนยัน
    Private Function ValidateForm() As Boolean
        ' PO items must belong to one project and one house, so "ทั้งหมด" is refused in either
        ' combo. Focus moves to the combo that needs a choice.
        If combo_PJ_Name.Text = "ทั้งหมด" Then
            M_cd.msg_confirm("กรุณา เลือกชื่อโครงการ !", "แจ้งเตือน")
            combo_PJ_Name.Focus()
            Return False
        End If
        If combo_H_Home.Text = "ทั้งหมด" Then
            M_cd.msg_confirm("กรุณา เลือกชื่อบ้าน !", "แจ้งเตือน")
            combo_H_Home.Focus()
            Return False
        End If
        Return True
    End Function

    ' ยืนยันเลือกส่งข้อมูลไปใบสั่งซื้อ
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        ' Works in stages: validate the filters, count the ticks, check each ticked row against
        ' the PO grid, ask for confirmation, then copy. Any failed check exits before the PO grid
        ' is touched.
        If Not ValidateForm() Then Exit Sub
        'ใน ชื่อโครงการ
        'ใน ชื่อบ้าน
        Dim j As Integer = 0

        With DataGridView1_Select
            ' The first pass only counts ticked rows; the count j appears in the confirmation
            ' prompt.
            For count2 As Integer = 0 To .Rows.Count - 1
                ' Convert.ToBoolean turns a null cell value into False, so rows never ticked count
                ' as unticked.
                Dim valueee = Convert.ToBoolean(.Rows(count2).Cells(CheckBox).Value)
                If valueee = True Then
                    j += 1
                End If
            Next count2
            If j = 0 Then
                M_cd.msg_confirm($"ยังไม่มีการเช็คเลือก !", "แจ้งเตือน")
                Exit Sub
            End If

            ' กระบวนการ เช็ค ว่าโครงการ หรือ ชื่อบ้าน ไม่ตรงกับใน PO ที่กรอกไว้
            For count2 As Integer = 0 To .Rows.Count - 1
                ' The second pass compares each ticked row with every row already in the PO grid.
                Dim valueee = Convert.ToBoolean(.Rows(count2).Cells(CheckBox).Value)
                If valueee = True Then

                    ' เก็บข้อมูลจาก Tag 
                    Dim data As frm_PR_select_prd_fromMR.RowData = TryCast(.Rows(count2).Tag, frm_PR_select_prd_fromMR.RowData)
                    If data Is Nothing Then Continue For

                    Dim mt_id As String = data.material_id
                    Dim pj_id As String = data.pj_id
                    Dim h_id As String = data.h_id

                    ' ตรวจสอบว่า material_id นั้นซ้ำในปลายทาง หรือไม่
                    For Each dg As DataGridViewRow In frm_PO_Create_bill.DataGridView1_insertPO.Rows
                        ' Column 0 of the PO grid holds the material_id written by earlier
                        ' confirms.
                        Dim value11 As String = dg.Cells(0).Value?.ToString()

                        ' A material already in the PO aborts the whole confirm, and nothing is
                        ' added. The message names the row by its MR number from column 4.
                        If mt_id = value11 Then
                            M_cd.msg_confirm($"( " & .Rows(count2).Cells(4).Value?.ToString() & " ) มีอยู่แล้วในรายการปลายทาง กรุณาตรวจสอบก่อนเลือกซ้ำ.", "แจ้งเตือน")
                            Exit Sub
                        End If
                        ' เช็คใน ใบสั่งซื้อ ว่าถ้าเราเลือกโครงการ และ ชื่อบ้าน อื่น ๆ แล้ว
                        'เมื่อขึ้นวัสดุใหม่ HOME_ID ต้องตรง
                        Dim pj1 = frm_PO_Create_bill.pj_id
                        Dim h_id1 = frm_PO_Create_bill.h_id

                        ' The project and house check applies only against non-empty PO rows. When
                        ' the PO holds no items, any project and house pass. Example: with items
                        ' for house A, a ticked row for house B stops the confirm.
                        If Not String.IsNullOrEmpty(value11) Then

                            If Not pj_id = pj1 OrElse Not h_id = h_id1 Then
                                Dim material_GetName = .Rows(count2).Cells(4).Value?.ToString()
                                M_cd.msg_confirm($"( " & material_GetName & " ) ไม่ได้อยู่ในโครงการและบ้านหลังเดียวกันกับที่เคยเลือกใว้ กรุณาตรวจสอบข้อมูล", "แจ้งเตือน")
                                Exit Sub
                            End If
                            'จบเช็ค ขั้นนี้
                        End If
                    Next dg

                End If
            Next count2

            '*************************จบกระบวนการเช็ค

            If M_cd.confirm($"คุณต้องการยืนยันรายการ ( " & j & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                ' Answering No leaves the PO grid unchanged.
                Exit Sub
            End If

            ' แล้วค่อยกระบวนการส่งไป PO

            'ดักเงื่อนไขใว้ ถ้าว่าง
            With frm_PO_Create_bill

                ' Inside With frm_PO_Create_bill a leading dot means the PO form, so this grid is
                ' reached through a local name.
                Dim dgv = DataGridView1_Select
                ' A PO without item rows takes the project and house of the rows picked here.
                Dim po_empty As Boolean = Not .DataGridView1_insertPO.Rows.Cast(Of DataGridViewRow)().Any(Function(r) Not String.IsNullOrEmpty(r.Cells(0).Value?.ToString()))

                ' po_empty is computed once before this loop, so on an empty PO it stays True for
                ' every ticked row.
                For i = 0 To dgv.Rows.Count - 1
                    Dim value = dgv.Rows(i).Cells(CheckBox).Value

                    If Convert.ToBoolean(value) = True Then
                        ' ดึงข้อมูลจาก Tag ของแถวนั้น
                        Dim data As frm_PR_select_prd_fromMR.RowData = TryCast(dgv.Rows(i).Tag, frm_PR_select_prd_fromMR.RowData)
                        If data Is Nothing Then Continue For

                        'ดึงค่าจาก แต่ละ เซลล์ ตามตัวเลขคอลัม
                        Dim product_id As String = dgv.Rows(i).Cells(6).Value?.ToString()
                        ' Product code, name and unit are taken from the display cells 6 to 8,
                        ' which were filled as plain strings.
                        Dim P_Name As String = dgv.Rows(i).Cells(7).Value?.ToString()
                        Dim P_Unit As String = dgv.Rows(i).Cells(8).Value?.ToString()
                        ' The quantity is taken from the stored value kept in the row's Tag, not
                        ' from the rounded text shown in column 9.
                        Dim quantity As Double = data.quantity

                        ' ********************** ส่งค่า projectname/home ************************
                        If po_empty OrElse String.IsNullOrEmpty(.pj_id) OrElse String.IsNullOrEmpty(.h_id) Then
                            ' The PO form takes the project, house and MR reference from the
                            ' ticked rows. If po_empty stays True, each ticked row overwrites
                            ' them, so ref_mr_id ends as the last ticked row's mr_id. The project
                            ' and house stay consistent because ValidateForm forced a single
                            ' project and house filter.
                            .ref_mr_id = data.mr_id
                            .pj_id = data.pj_id
                            .h_id = data.h_id
                            .ShowName_project_home()
                        End If

                        '************************************************

                        'ลบ แถวเปล่า
                        If .DataGridView1_insertPO.Rows.Count > 0 Then
                            ' Before each append, a trailing row with an empty column 0 is
                            ' removed, so new items follow the existing data. Only the last row is
                            ' checked.
                            Dim lastRowIndex = .DataGridView1_insertPO.Rows.Count - 1
                            Dim lastRow = .DataGridView1_insertPO.Rows(lastRowIndex)

                            If lastRow.Cells(0).Value Is Nothing OrElse String.IsNullOrWhiteSpace(lastRow.Cells(0).Value?.ToString()) Then
                                .DataGridView1_insertPO.Rows.RemoveAt(lastRowIndex)
                            End If
                        End If


                        'Add ตาราง Row
                        .DataGridView1_insertPO.Rows.Add()
                        ' The new row is last, so its sequence number is its index plus one.
                        ' Example: after three items the new row has ix 3 and shows 4.
                        Dim ix = .DataGridView1_insertPO.Rows.Count - 1
                        .DataGridView1_insertPO.Rows(ix).Height = 28

                        'ส่งค่าตามคอลัม ที่กำหนด
                        .DataGridView1_insertPO.Rows(ix).Cells(0).Value = data.material_id
                        .DataGridView1_insertPO.Rows(ix).Cells(2).Value = ix + 1 'ดึงจำนวนลำดับล่าสุด+ต่ออนุกรม
                        .DataGridView1_insertPO.Rows(ix).Cells(3).Value = product_id
                        .DataGridView1_insertPO.Rows(ix).Cells(4).Value = P_Name
                        .DataGridView1_insertPO.Rows(ix).Cells(5).Value = P_Unit
                        ' Up to two decimals are kept here, e.g. 2.5 shows as "2.5", unlike the
                        ' whole-number display in this form.
                        .DataGridView1_insertPO.Rows(ix).Cells(6).Value = quantity.ToString("#,##0.##")

                        ' ราคาสินค้า
                        .DataGridView1_insertPO.Rows(ix).Cells(7).Value = M_gn.SafeToDoubleString(data.Unit_Price, "#,##0.00") 'จาก MR

                        ' Service cost
                        .DataGridView1_insertPO.Rows(ix).Cells(8).Value = M_gn.SafeToDoubleString(data.Unit_ServiceCost, "#,##0.00") 'จาก MR

                        ' ส่วนลด (%)
                        .DataGridView1_insertPO.Rows(ix).Cells(9).Value = "0.00"

                        ' ********* ส่วนคำนวณจำนวนเงิน *********
                        Dim total = quantity * data.Unit_Price + quantity * data.Unit_ServiceCost
                        ' Line total = quantity × (unit price + service cost); the discount cell
                        ' is set to 0.00 and is not applied. Example: 10 × (100 + 15) = 1,150.00.
                        .DataGridView1_insertPO.Rows(ix).Cells(10).Value = M_gn.SafeToDoubleString(total, "#,##0.00")


                    End If
                Next

                ' Totals are recalculated once, after all rows are added.
                .CalculateTotal()
            End With

            ' Closing runs FormClosing, which clears the ticks in this grid.
            Me.Close()

        End With
    End Sub


End Class
