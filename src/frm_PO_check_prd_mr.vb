' Lets the user pick material-request items and copy them as line items into the purchase-order
' form frm_PO_Create_bill. Load fills the filter combos and sets the date range to the current
' month. On first showing, the project and house already held by frm_PO_Create_bill preselect the
' filters, and Get_Data_To_GridView1 then loads matching MR items into DataGridView1_Select, with
' a RowData object in each row's Tag. Rows that already have a PO number, or whose status is
' 'รออนุมัติ', cannot be ticked. Btn_Confirm_Click turns the ticked rows and their Tags into rows
' of frm_PO_Create_bill's grid, prepares its header fields and opens it modally.
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Public Class frm_PO_check_prd_mr
    ''' <summary>
    ''' Index of the tick-box column in DataGridView1_Select. Load leaves only columns past 12
    ''' editable, so this is the one cell the user can change.
    ''' </summary>
    Private CheckBox As Integer = 13
    ''' <summary>
    ''' Guard for the Shown handler: set to True before the first load and back to False at the end
    ''' of every Get_Data_To_GridView1 run.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Per-row data kept in each grid row's Tag. It carries the ids and prices that
    ''' Btn_Confirm_Click needs but the visible cells do not hold.
    ''' </summary>
    Public Class RowData
        Public Property mr_id As String
        Public Property material_id As String
        Public Property pr_number As String
        Public Property status As String
        Public Property pj_id As String
        Public Property h_id As String

        ''' <summary>
        ''' Filled from the query's unit_price and unit_service_cost, with 0 used where the database
        ''' value is NULL.
        ''' </summary>
        Public Property Unit_Price As Double
        Public Property Unit_ServiceCost As Double

    End Class

    Private Sub frm_PO_check_prd_mr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        ' 'ทั้งหมด' serves as the no-filter choice in every combo. Get_Data_To_GridView1 adds no
        ' condition for a combo showing it.
        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        combo_Status.Text = "ทั้งหมด"

        ' Default range is the whole current month. Both pickers feed the mr_date BETWEEN
        ' condition.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        '-----------------------Set style Gridview1 -----------------------
        With DataGridView1_Select
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' The first two columns, the row number and MR date, stay in view while the grid
            ' scrolls sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            ' Columns 0 through 12 are display only. Any column after them, including the tick
            ' column at CheckBox, stays editable.
            For i As Integer = 0 To .Columns.Count - 1
                If i <= 12 Then
                    .Columns(i).ReadOnly = True
                End If
            Next
        End With


        'select projectName
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        ' 'ทั้งหมด' is added after the database names, so it sits at the end of the list. Here it
        ' is not selected; the Shown handler sets the project text.
        combo_PJ_Name.Items.Add("ทั้งหมด")

        M_cd.Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"

    End Sub

    ''' <summary>
    ''' This runs once, when the form is first shown, so coming back to it keeps the filters and
    ''' ticks. A saved PO reloads the grid itself through Get_Data_To_GridView1.
    ''' </summary>
    Private Sub frm_PO_check_prd_mr_Activated(sender As Object, e As EventArgs) Handles Me.Shown
        ' The flag is raised before any work, so a second Shown call during the load returns at
        ' once. Get_Data_To_GridView1 lowers it again when it finishes.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True

        With frm_PO_Create_bill
            'Value from POI_to_PO
            If String.IsNullOrEmpty(.pj_id) And String.IsNullOrEmpty(.h_id) Then
                combo_PJ_Name.Text = "ทั้งหมด"
                Call get_combo_homeName()

            Else
                ' Both ids are quoted with single quotes doubled before being placed in the SQL.
                ' The join returns the project and house names only if the house belongs to that
                ' project.
                M_cd.Sql = String.Format("SELECT pj.PJ_Name,h.H_Name FROM TB_Project pj 
            INNER JOIN TB_Home h ON pj.PJ_ID=h.PJ_ID
            WHERE pj.PJ_ID='" & Replace(.pj_id, "'", "''") & "' AND h.H_ID='" & Replace(.h_id, "'", "''") & "'")
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' When no row matches, the combos keep whatever text they had. The grid is still
                ' loaded below.
                If dt.Rows.Count > 0 Then
                    combo_PJ_Name.Text = dt.Rows(0)("PJ_Name").ToString()
                    ' The house combo is filled for the matched project and then set to the
                    ' matched house. Unlike get_combo_homeName, this branch adds no 'ทั้งหมด'
                    ' entry.
                    M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                    M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
                    combo_H_Home.Text = dt.Rows(0)("H_Name").ToString()
                End If
            End If

            Call Get_Data_To_GridView1()

        End With
    End Sub

    ''' <summary>
    ''' Unticks every row as this form closes, leaving no ticks on the grid afterwards.
    ''' </summary>
    Private Sub frm_PR_select_prd_fromMR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        With DataGridView1_Select
            For i As Integer = 0 To .Rows.Count - 1
                If Not .Rows(i).IsNewRow Then
                    .Rows(i).Cells(CheckBox).Value = False
                End If
            Next
        End With
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused check means only a change made by the user reloads the grid. Text set by
        ' code, as in Load or the Shown handler, triggers nothing here.
        If combo_PJ_Name.Focused Then
            Call get_combo_homeName()
            ' The house list is rebuilt before the reload, so the house filter has already fallen
            ' back to 'ทั้งหมด' when the query runs.
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        If Combo_category.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub get_combo_homeName()
        ' A named project loads only that project's houses, and then 'ทั้งหמด' is selected.
        ' Choosing 'ทั้งหมด' for the project leaves the house list with that single entry.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
            Exit Sub
        End If
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key press passes the reload to M_gn.StartDelayedAction under a fixed key with 1500,
        ' instead of querying at once. The search button below reloads straight away.
        M_gn.StartDelayedAction("frm_PR_Select_prd_fromMR_SearchControl1", 1500, Sub() Call Get_Data_To_GridView1())
    End Sub
    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Builds a WHERE clause from the search text, date pickers and combos, runs the join query and
    ''' rebuilds every grid row from the result. It is Friend so the PO form can refresh this grid
    ''' after a save.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1_Select
            ' The search text goes through M_gn.CleanTextinput and is then matched as a substring
            ' of product id, product name or MR number.
            Dim stxt As String = M_gn.CleanTextinput(SearchControl1.Text)
            ' Both bounds use M_gn.GetdateStart, once for each picker value.
            Dim f As String = "mr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' 
            AND (product_id LIKE '%" & stxt & "%' OR P_Name LIKE '%" & stxt & "%' OR mr_number LIKE '%" & stxt & "%')"

            ' Each filter that is not 'ทั้งหมด' adds an equality condition on its displayed name,
            ' with single quotes doubled. For example, project A with status 'อนุมัติ' adds two
            ' AND clauses.
            If combo_PJ_Name.Text <> "ทั้งหมด" Then
                f &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            End If
            If combo_H_Home.Text <> "ทั้งหมด" Then
                f &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
            End If
            If combo_Status.Text <> "ทั้งหมด" Then
                f &= " AND mr_status = '" & combo_Status.Text.Replace("'", "''") & "'"
            End If

            If Combo_category.Text <> "ทั้งหมด" Then
                f &= " AND P_GrName = '" & Combo_category.Text.Replace("'", "''") & "'"
            End If
            '-----------------------------------------------------------
            M_cd.Sql = String.Format("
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
	            WHERE {0}
            ORDER BY pj.PJ_Name, th.H_Name, m.mr_id, p.P_Name ASC;
            ", f)


            ' The grid is cleared only after the query has returned. Grid row i is then filled
            ' from result row i, so both indexes stay aligned.
            Dim dtPoh As DataTable = M_cd.cmd_excuteTeDataTable()
            .Rows.Clear()
            For i As Integer = 0 To dtPoh.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 30

                '-----------2. สร้าง object และเติม tag เทียบคอลัมน์ id ที่ใช้ --------
                With .Rows(i)

                    ' The ids go into the Tag because no visible cell shows pj_id, h_id or
                    ' material_id. Btn_Confirm_Click reads them back from here.
                    Dim rowData As New RowData()
                    rowData.mr_id = dtPoh.Rows(i)("mr_id").ToString()
                    rowData.material_id = dtPoh.Rows(i)("material_id").ToString()
                    rowData.status = dtPoh.Rows(i)("mr_status").ToString()
                    rowData.pj_id = dtPoh.Rows(i)("pj_id").ToString()
                    rowData.h_id = dtPoh.Rows(i)("h_id").ToString()

                    rowData.Unit_Price = If(IsDBNull(dtPoh.Rows(i)("unit_price")), 0, dtPoh.Rows(i)("unit_price"))
                    rowData.Unit_ServiceCost = If(IsDBNull(dtPoh.Rows(i)("unit_service_cost")), 0, dtPoh.Rows(i)("unit_service_cost"))

                    .Tag = rowData
                End With

                ' Cell 0 holds a running number starting at 1, not an id from the database.
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dtPoh.Rows(i)("mr_dateTH").ToString
                .Rows(i).Cells(2).Value = dtPoh.Rows(i)("PJ_Name").ToString
                .Rows(i).Cells(3).Value = dtPoh.Rows(i)("H_Name").ToString
                .Rows(i).Cells(4).Value = dtPoh.Rows(i)("mr_number").ToString

                .Rows(i).Cells(5).Value = dtPoh.Rows(i)("P_GrName").ToString
                .Rows(i).Cells(6).Value = dtPoh.Rows(i)("product_id").ToString
                .Rows(i).Cells(7).Value = dtPoh.Rows(i)("P_Name").ToString
                .Rows(i).Cells(8).Value = dtPoh.Rows(i)("P_Unit").ToString
                ' The quantity is shown with at most two decimals, so 2.345 appears as 2.35.
                .Rows(i).Cells(9).Value = CDbl(dtPoh.Rows(i)("quantity")).ToString("#,##0.##")
                .Rows(i).Cells(10).Value = dtPoh.Rows(i)("request_dateTH").ToString
                .Rows(i).Cells(11).Value = dtPoh.Rows(i)("mr_status").ToString
                .Rows(i).Cells(12).Value = dtPoh.Rows(i)("po_number").ToString

                .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                ' MR status text is blue for 'อนุมัติ' and red for any other value.
                If dtPoh.Rows(i)("mr_status").ToString = "อนุมัติ" Then
                    .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                Else
                    .Rows(i).Cells(11).Style.ForeColor = Color.Red
                End If

                ' A row with a PO number already linked to its material_id, or one still at
                ' 'รออนุมัติ', gets a read-only, unticked box and gray text in every cell. This
                ' replaces the blue and red colors set just above.
                If Not String.IsNullOrEmpty(dtPoh.Rows(i)("po_number").ToString) OrElse dtPoh.Rows(i)("mr_status").ToString = "รออนุมัติ" Then

                    ' เปลี่ยนคอลัมน์ Column9 (ช่อง Checkbox)
                    Dim checkboxEditCell As DataGridViewCheckBoxCell = .Rows(i).Cells(CheckBox)
                    checkboxEditCell.Value = False
                    checkboxEditCell.ReadOnly = True
                    checkboxEditCell.Style.ForeColor = Color.DarkGray
                    checkboxEditCell.Style.SelectionBackColor = Color.LightGray

                    For j As Integer = 0 To .Columns.Count - 1
                        .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                    Next

                Else
                    ' Rows that can be selected start unticked, so a reload drops any earlier
                    ' ticks.
                    .Rows(i).Cells(CheckBox).Value = False
                End If

                ' The PO number column turns green after the gray step, including on rows that
                ' cannot be selected.
                .Rows(i).Cells(12).Style.ForeColor = Color.Green

            Next
        End With
        ' Lowering the flag here means a later Shown call could run the first-show setup again.
        LoadErrorShown = False

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' A PO needs one specific project and house. Either combo still at 'ทั้งหมด' stops the
    ''' confirm, shows a message and focuses that combo.
    ''' </summary>
    Private Function ValidateForm() As Boolean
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

    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        If Not ValidateForm() Then Return

        Dim IntCheckData As Integer = 0

        ' Ticks are counted before anything else, so a zero count or a No answer leaves the PO
        ' form untouched.
        With DataGridView1_Select
            'หาจำนวนที่เช็คเลือก ใน dtgv
            For i As Integer = 0 To .Rows.Count - 1
                'หาจำนวนที่เช็คเลือก ใน dtgv
                Dim kk As Boolean = Convert.ToBoolean(.Rows(i).Cells(CheckBox).Value)
                If kk = True Then
                    IntCheckData += 1
                End If
            Next

            If IntCheckData = 0 Then
                M_cd.msg_confirm("ยังไม่มีการเช็คเลือก !", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการยืนยันรายการ ( " & CStr(IntCheckData) & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' -----------------------  Add data in "insert รายการสินค้า" ใน "Form_PO"----------------------
            With frm_PO_Create_bill

                ' The PO form's fields are cleared before the ticked rows are copied in.
                .Clear_TextBox()
                For i = 0 To DataGridView1_Select.Rows.Count - 1
                    If Convert.ToBoolean(DataGridView1_Select.Rows(i).Cells(CheckBox).Value) Then

                        ' Rows without a RowData Tag are skipped, because their ids and prices
                        ' come from the Tag.
                        Dim rw = TryCast(DataGridView1_Select.Rows(i).Tag, RowData)
                        If rw Is Nothing Then
                            Continue For
                        End If
                        Dim prd_id = DataGridView1_Select.Rows(i).Cells(6).Value?.ToString()
                        Dim prd_Name = DataGridView1_Select.Rows(i).Cells(7).Value?.ToString()
                        Dim prd_unit = DataGridView1_Select.Rows(i).Cells(8).Value?.ToString()
                        ' Quantity is read back from the displayed text, which keeps up to
                        ' two decimals, not from the data row.
                        Dim prd_quantity = CDbl(DataGridView1_Select.Rows(i).Cells(9).Value)

                        ' Only when the PO form has no pj_id yet do the MR id, project and house
                        ' come from the first ticked row with a Tag. Later rows do not change
                        ' them.
                        If String.IsNullOrEmpty(.pj_id) And String.IsNullOrEmpty(.pj_id) Then
                            .ref_mr_id = rw.mr_id
                            .pj_id = rw.pj_id
                            .h_id = rw.h_id
                            .ShowName_project_home()
                        End If


                        ' A last row whose cell 0 is empty is taken out before the new row is
                        ' added, so the copied items follow the existing ones with no blank row
                        ' between.
                        If .DataGridView1_insertPO.Rows.Count > 0 Then
                            Dim lastIndex As Integer = .DataGridView1_insertPO.Rows.Count - 1
                            If .DataGridView1_insertPO.Rows(lastIndex).Cells(0).Value Is Nothing OrElse String.IsNullOrWhiteSpace(.DataGridView1_insertPO.Rows(lastIndex).Cells(0).Value?.ToString()) Then
                                .DataGridView1_insertPO.Rows.RemoveAt(lastIndex)
                            End If
                        End If


                        .DataGridView1_insertPO.Rows.Add()
                        Dim addrowIndex As Integer = .DataGridView1_insertPO.Rows.Count - 1
                        .DataGridView1_insertPO.Rows(addrowIndex).Height = 28

                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(0).Value = rw.material_id
                        ' Cell 2 is a 1-based line number taken from the row's own index. Cell 0
                        ' holds material_id for the PO form to use.
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(2).Value = addrowIndex + 1
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(3).Value = prd_id
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(4).Value = prd_Name
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(5).Value = prd_unit
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(6).Value = prd_quantity.ToString("#,##0.##")

                        '-----------------Unit_Price-----------------
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(7).Value = M_gn.SafeToDoubleString(rw.Unit_Price, "#,##0.00")
                        '-----------------Unit_ServiceCost-----------------
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(8).Value = M_gn.SafeToDoubleString(rw.Unit_ServiceCost, "#,##0.00")

                        ' Cell 9 starts at "0.00", and the line total in cell 10 does not subtract
                        ' it.
                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(9).Value = "0.00"
                        ' Line total = quantity × unit price + quantity × service cost. For
                        ' example, 2.5 × 100 + 2.5 × 20 = 250 + 50, shown as "300.00".
                        Dim UnitPricr_cost As Double = CDbl(prd_quantity) * rw.Unit_Price
                        Dim UnitService_cost As Double = CDbl(prd_quantity) * rw.Unit_ServiceCost
                        Dim total As Double = UnitPricr_cost + UnitService_cost

                        .DataGridView1_insertPO.Rows(addrowIndex).Cells(10).Value = M_gn.SafeToDoubleString(total, "#,##0.00")

                    End If
                Next

                '________คำนวณราคาในตะกร้า ___________
                Call .CalculateTotal()
                ' After CalculateTotal sums the copied lines, the PO header is reset: new status
                ' 'รออนุมัติ', payment combo left blank so the user must choose one.
                .Txt_bill_Number.Enabled = True
                .combo_Status.Items.Clear()
                .combo_Status.Items.Add("รออนุมัติ")
                .combo_Status.Items.Add("อนุมัติ")
                .combo_Status.Text = "รออนุมัติ"
                .Combo_payment.Items.Clear()
                .Combo_payment.Items.Add("เงินสด")
                .Combo_payment.Items.Add("เครดิต")
                .Combo_payment.Text = ""

                'คนจัดทำ
                M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
                ' The creator combo is set to the logged-in user's full name.
                .Combo_EM_Name.Items.Add(M_permiss.Login_Fullname) ' เพิ่มค่าที่ไม่ซ้ำใน ComboBox . เพิ่มที่นี้เผื่อไม่ได้เพิ่มใน dtb
                .Combo_EM_Name.Text = M_permiss.Login_Fullname

                'ผู้อนุมัติ
                M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
                ' The approver list holds only users whose Classified value is 'หัวหน้าควบคุมงาน'.
                M_cd.cmd_excuteComboBoxAndListBox(.combo_approved_by)

                .combo_Status.Enabled = False
                .Combo_EM_Name.Enabled = False
                .combo_approved_by.Enabled = False
                .DateTimePicker3_approved_date.Enabled = False
                ' Without permission chk_43, status, creator, approver and approval date stay
                ' locked at their defaults. With it, status becomes 'อนุมัติ' and all four fields
                ' can be edited.
                If M_permiss.HasPermission("chk_43") Then
                    .combo_Status.Text = "อนุมัติ"
                    .combo_Status.Enabled = True
                    .Combo_EM_Name.Enabled = True
                    .combo_approved_by.Enabled = True
                    .DateTimePicker3_approved_date.Enabled = True
                End If

                ' The bank-book combo lists only books with Book_Status 'เปิดใช้' and Activate5 =
                ' '1'. Its panel starts out hidden.
                M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_MybookName)
                .PanelControl_bookName.Visible = False
                ' Modal. Saving it reloads this form's grid; closing it unsaved keeps the ticks.
                .ShowDialog()

            End With

        End With
    End Sub

End Class
