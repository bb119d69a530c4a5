' Drives a two-pane screen for house budgets. The left DevExpress grid lists each project's houses
' with budget quantity and value, plus one subtotal row per project. Clicking a house stores its
' ID in HomeID and reloads the right DataGridView. That grid breaks the house budget down by
' product, compares it with material requests, and adds category subtotals and a grand total. The
' "..." column sets ProductID and opens a context menu whose items depend on permissions; they
' edit quantity, delete the item, or open the select and copy dialogs. Every query is assigned to
' the shared Sql variable immediately before the parameterless execute helper that follows it.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.Security.Cryptography

Public Class frm_Home_budget

    ''' <summary>
    ''' House ID of the last row clicked in the left grid, or Nothing before any click. It is
    ''' embedded in every right-pane, edit and delete query; when Nothing it is treated as an empty
    ''' string, so those queries match no house.
    ''' </summary>
    Private HomeID As String
    ''' <summary>
    ''' Product code taken from cell 4 of the right-grid row whose "..." cell was clicked. It is
    ''' reset to "" on every content click, so the context menu only enables actions for the row
    ''' just clicked.
    ''' </summary>
    Private ProductID As String
    ''' <summary>
    ''' Guards against reloading the right grid when the same house is clicked again. It is also the
    ''' target house passed to the copy-from-home dialog, so that dialog needs a prior row click.
    ''' </summary>
    Private LastSelectedHomeID As String = ""
    ''"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""''
    '''''''''''''''''''''''''''''''''ปุ่ม''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""''

    Private Sub frm_Home_cost_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The "all" entry is appended after the distinct values are loaded, so it appears last in
        ' the list; making it the Text is what later disables the project filter.
        Sql = "SELECT DISTINCT TOP(200) PJ_Name FROM TB_Project ORDER BY PJ_Name"
        cmd_excuteComboBoxAndListBox(ComboProjectName)
        ComboProjectName.Items.Add("ทั้งหมด")
        ComboProjectName.Text = "ทั้งหมด"

        Sql = "SELECT DISTINCT TOP(200) P_GrName FROM TB_Product ORDER BY P_GrName"
        cmd_excuteComboBoxAndListBox(ComboCategory_prd)
        ComboCategory_prd.Items.Add("ทั้งหมด")
        ComboCategory_prd.Text = "ทั้งหมด"


        ' The left grid is only loaded when it is empty, so a form that is loaded again keeps its
        ' current rows.
        Dim ListView_D As GridView = CType(GridControl1.MainView, GridView)
        If ListView_D.RowCount = 0 Then
            getdata_GridControl1()
        End If

        With DataGridView1
            ' ตั้งฟอนต์ทั่วไป Tahoma ขนาด 10
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Columns 0 to 2 must already exist on the designer grid: column 0 holds the hidden
            ' house ID and columns 1 and 2 stay visible while scrolling sideways.
            .Columns(0).Visible = False
            .Columns(1).Frozen = True
            .Columns(2).Frozen = True

        End With

        ' HomeID is still Nothing here, so this first load shows the empty-result placeholder row.
        Get_datagridview()


    End Sub

    Private Sub ComboProjectName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProjectName.SelectedIndexChanged
        ' The Focused test ignores selection changes made in code, such as setting the "all" text
        ' at load, so only a user's choice triggers a reload.
        If ComboProjectName.Focused = True Then
            getdata_GridControl1()
        End If
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key release passes the reload to StartDelayedAction with a 1500 ms delay under this
        ' form's own key, so reloads follow typing instead of running once per key.
        StartDelayedAction("frm_Home_cost_SearchControl1", 1500, Sub()
                                                                     getdata_GridControl1()
                                                                 End Sub)
    End Sub

    ''' <summary>
    ''' Builds a filtered SQL query over projects and houses and binds the result to GridControl1.
    ''' It then configures columns, grouping and events again on every call, because the bound
    ''' columns are recreated with the new DataTable.
    ''' </summary>
    Friend Sub getdata_GridControl1()

        Cursor.Current = Cursors.WaitCursor

        Dim keyss As String = CleanTextinput(SearchControl1.Text)
        ' Single quotes are doubled because the keyword is spliced straight into N'...' literals;
        ' the If guards against CleanTextinput returning Nothing.
        Dim keyssSql As String = If(keyss, "").Replace("'", "''")
        Dim conditionKeywordBannon As String = ""
        If Not String.IsNullOrEmpty(keyss) Then
            ' The keyword matches project name, house name or house detail, so typing part of a
            ' project name lists all its houses.
            conditionKeywordBannon = $"(PJ_Name LIKE N'%{keyssSql}%' OR H_Name LIKE N'%{keyssSql}%' OR H_Detail LIKE N'%{keyssSql}%')"
        End If
        Dim conditionprojctnameComboBox As String = ""

        ' An empty text or the "all" entry leaves this condition blank, so no project filter is
        ' applied.
        If Not String.IsNullOrEmpty(ComboProjectName.Text) AndAlso ComboProjectName.Text <> "ทั้งหมด" Then
            conditionprojctnameComboBox = $"PJ_Name = '{ComboProjectName.Text.Replace("'", "''")}'"
        End If
        '___________'
        Dim CombiconditionsTotal1 As String = "1 = 1"
        ' "1 = 1" stays as the WHERE body when neither filter is set. Otherwise the non-empty
        ' parts are joined with AND, e.g. a keyword plus a project gives "(...LIKE...) AND PJ_Name
        ' = '...'".
        If Not String.IsNullOrEmpty(conditionKeywordBannon) And Not String.IsNullOrEmpty(conditionprojctnameComboBox) Then
            CombiconditionsTotal1 = $"{conditionKeywordBannon} AND {conditionprojctnameComboBox}"
        ElseIf Not String.IsNullOrEmpty(conditionKeywordBannon) Then
            CombiconditionsTotal1 = $"{conditionKeywordBannon}"
        ElseIf Not String.IsNullOrEmpty(conditionprojctnameComboBox) Then
            CombiconditionsTotal1 = $"{conditionprojctnameComboBox}"
        End If

        '___________'

        Dim CombiconditionsTotal2 As String = "1 = 1"
        ' This string is built the same way as the detail-row filter, but it is used inside
        ' summary_row. Each project's subtotal therefore sums only the houses that pass the same
        ' filters.
        If Not String.IsNullOrEmpty(conditionKeywordBannon) And Not String.IsNullOrEmpty(conditionprojctnameComboBox) Then
            CombiconditionsTotal2 = $"{conditionKeywordBannon} AND {conditionprojctnameComboBox}"
        ElseIf Not String.IsNullOrEmpty(conditionKeywordBannon) Then
            CombiconditionsTotal2 = $"{conditionKeywordBannon}"
        ElseIf Not String.IsNullOrEmpty(conditionprojctnameComboBox) Then
            CombiconditionsTotal2 = $"{conditionprojctnameComboBox}"
        End If

        ' total_budget per house is the sum of qty×price + qty×service price over its budget
        ' lines; e.g. qty 10, price 100, service 20 gives 1200. The LEFT JOIN keeps houses with no
        ' budget and leaves their sums NULL. Subtotal rows carry NULL H_ID and IsTotalRow 1, and
        ' ordering by PJ_Name then IsTotalRow places each project's subtotal after its houses.
        Sql = $"
            WITH tbl_home AS ( 
                SELECT 
                    pj.PJ_ID,
                    PJ_Name,
                    H_ID,
                    H_Name,
                    H_Detail
                FROM TB_Project pj 
                INNER JOIN TB_Home h ON pj.PJ_ID = h.PJ_ID
            ),
            Total_cost AS (
                SELECT  
                    H_ID,
					SUM(COALESCE(HS_P_Qty, 0)) AS sum_qty_budget,
                    SUM(COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_Price, 0) + 
                    COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_PriceS, 0)) AS total_budget
                FROM tbl_home_budget
                GROUP BY H_ID
            ),
            main_result AS (
                SELECT 
                    h.PJ_ID,
                    h.PJ_Name,
                    h.H_ID,
                    h.H_Name,
                    h.H_Detail,
                    tc.sum_qty_budget,
                    tc.total_budget
                FROM tbl_home h 
                LEFT JOIN Total_cost tc ON h.H_ID = tc.H_ID
            ),
            summary_row AS (
                SELECT 
                    PJ_ID,
                    PJ_Name,
                    NULL AS H_ID,
                    NULL AS H_Name,
                    'ยอดรวม' AS H_Detail,
                    SUM(sum_qty_budget) AS sum_qty_budget,
                    SUM(total_budget) AS total_budget,
                    1 AS IsTotalRow
                FROM main_result 
                WHERE {CombiconditionsTotal2}
                GROUP BY PJ_ID, PJ_Name
            )
            SELECT 
                PJ_ID,
                PJ_Name,
                H_ID,
                H_Name,
                H_Detail,
                sum_qty_budget,
                total_budget,
                0 AS IsTotalRow
            FROM main_result 
            WHERE {CombiconditionsTotal1}
            UNION ALL
            SELECT 
                PJ_ID,
                PJ_Name,
                H_ID,
                H_Name,
                H_Detail,
                sum_qty_budget,
                total_budget,
                IsTotalRow
            FROM summary_row 
        ORDER BY PJ_Name, IsTotalRow, H_Name;
        "


        ' The grid is cleared first, so a query with no rows leaves it empty instead of showing
        ' stale results.
        GridControl1.DataSource = Nothing
        Dim dt As DataTable = cmd_excutedatatable()
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt

            Dim ListView_D As GridView = CType(GridControl1.MainView, GridView)
            ListView_D.OptionsFind.AlwaysVisible = False
            ListView_D.OptionsFind.AllowFindPanel = False
            ' เพิ่มเลขลำดับแบบ Unbound Column
            If ListView_D.Columns("RowNumber") Is Nothing Then
                Dim colRowNumber As New GridColumn()
                colRowNumber.Caption = "ลำดับ"
                colRowNumber.FieldName = "RowNumber"
                colRowNumber.VisibleIndex = 0
                colRowNumber.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                colRowNumber.OptionsColumn.AllowEdit = False
                ListView_D.Columns.Insert(0, colRowNumber)
            End If

            'ปิดการปรับอัตโนมัติ
            ListView_D.OptionsView.ColumnAutoWidth = False

            If ListView_D.Columns("RowNumber") IsNot Nothing Then
                With ListView_D.Columns("RowNumber")
                    ' ตั้งค่าขนาดเริ่มต้น และความกว้างขั้นต่ำ
                    .Width = 40
                    .MinWidth = 30
                    .MaxWidth = 60
                End With
            End If


            With ListView_D.Columns("H_Name")
                ' ตั้งค่าขนาดเริ่มต้น และความกว้างขั้นต่ำ
                .Width = 80
                .MinWidth = 60
                .MaxWidth = 100
            End With

            With ListView_D.Columns("H_Detail")
                ' ตั้งค่าขนาดเริ่มต้น และความกว้างขั้นต่ำ
                .Width = 120
                .MinWidth = 100
                .MaxWidth = 150
            End With
            '--------------ชื่อ Columns-----------'
            ' ปิดบางคอลัมน์
            RemoveHandler ListView_D.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            ' The handler is removed before it is added because this method runs on every search;
            ' otherwise each reload would attach one more copy.
            AddHandler ListView_D.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            ' Grouping by PJ_Name shows the project in the group header, so the ID, name and flag
            ' columns are hidden from the rows.
            ListView_D.Columns("PJ_ID").Visible = False
            ListView_D.Columns("H_ID").Visible = False       ' สมมุติไม่ต้องแสดง
            ListView_D.Columns("PJ_Name").Visible = False
            ListView_D.Columns("IsTotalRow").Visible = False

            ' ตั้งกลุ่มด้วย PJ_Name
            ListView_D.Columns("PJ_Name").GroupIndex = 0
            ' กำหนดแถวสรุปผลของกลุ่ม
            ListView_D.GroupFormat = "{1}"

            ' ปรับชื่อ Column (ที่แสดง)

            ListView_D.Columns("PJ_Name").Caption = "ชื่อโครงการ"
            ListView_D.Columns("H_Name").Caption = "ชื่อบ้าน"
            ListView_D.Columns("H_Detail").Caption = "รายละเอียด"
            ListView_D.Columns("sum_qty_budget").Caption = "งบจำนวน"
            ListView_D.Columns("total_budget").Caption = "งบประมาณราคา"

            ' จัดตำแหน่งหัวคอลัมน์ให้ชิดขวา
            ListView_D.Columns("sum_qty_budget").AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
            ListView_D.Columns("total_budget").AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far

            ' ตั้ง format เป็น #,##0.00
            ListView_D.Columns("sum_qty_budget").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ListView_D.Columns("sum_qty_budget").DisplayFormat.FormatString = "{0:N0}"

            ' ถ้าต้องการให้เป็นรูปแบบตัวเลข
            ListView_D.Columns("total_budget").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ListView_D.Columns("total_budget").DisplayFormat.FormatString = "{0:N2}"

            '--------------รูปQty columnsในตาราง-----------'
            ' กำหนดฟอนต์ในเซลล์ทั้งหมด
            ListView_D.Appearance.Row.Font = New Font("Tahoma", 10)
            ' กำหนดฟอนต์หัวคอลัมน์
            ListView_D.Appearance.HeaderPanel.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' 🔒 ปิดสิทธิ์การแก้ไข
            ListView_D.OptionsBehavior.Editable = False


            ' 1. ปิดการเรียงลำดับทั้งหมด
            ListView_D.OptionsView.ShowGroupPanel = False
            ListView_D.OptionsFind.AlwaysVisible = False
            ' Groups are expanded only when a keyword or a specific project narrows the list; the
            ' unfiltered view stays collapsed.
            If Not (String.IsNullOrEmpty(keyss)) OrElse ComboProjectName.Text <> "ทั้งหมด" Then
                ListView_D.ExpandAllGroups()
            End If

            If ListView_D IsNot Nothing Then
                ' Sorting is disabled on every column so the row order set by the SQL ORDER BY,
                ' with subtotals after their houses, is kept.
                For Each col As GridColumn In ListView_D.Columns
                    col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If

            ' Re-attached on every load for the same reason as the unbound-data handler: it
            ' prevents duplicate RowClick calls.
            RemoveHandler ListView_D.RowClick, AddressOf GridView_RowClick
            AddHandler ListView_D.RowClick, AddressOf GridView_RowClick
        End If
        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Supplies the RowNumber value as the row's position in the bound DataTable plus one. Subtotal
    ''' rows are numbered too, and the number follows the DataTable order rather than the grouped
    ''' display order.
    ''' </summary>
    Private Sub gridView_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            ' เรียงลำดับตาม View ปัจจุบัน
            e.Value = e.ListSourceRowIndex + 1

        End If
    End Sub

    ''' <summary>
    ''' Loads the right pane for the clicked house. Group rows have negative handles and subtotal
    ''' rows have a NULL H_ID, so both are ignored.
    ''' </summary>
    Private Sub GridView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        Dim view As GridView = CType(sender, GridView)
        Dim rowHandle As Integer = e.RowHandle

        If rowHandle >= 0 Then
            Dim HomeIDValue = view.GetRowCellValue(rowHandle, "H_ID")
            If HomeIDValue Is Nothing OrElse IsDBNull(HomeIDValue) Then
                Exit Sub
            End If

            Dim HomeID = HomeIDValue.ToString()

            ' Clicking the same house again does nothing, which avoids a needless reload of the
            ' detail grid.
            If HomeID = LastSelectedHomeID Then Exit Sub
            LastSelectedHomeID = HomeID

            ' The local HomeID hides the field of the same name, so Me is needed to store it for
            ' later queries.
            Me.HomeID = HomeID
            Me.txt_projectName.Text = view.GetRowCellValue(rowHandle, "PJ_Name")
            Me.txt_home.Text = view.GetRowCellValue(rowHandle, "H_Name") & " " & view.GetRowCellValue(rowHandle, "H_Detail")
            Get_datagridview()

        End If

    End Sub



    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    ''''''''''''''''''''''''''''''''''''''''Grid_Control_2''''''''''''''''''''''''''''''''''''''''
    ' """""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    Private Sub ComboCategory_prd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCategory_prd.SelectedIndexChanged
        ' Reloads only on a user's choice, as with the project combo box.
        If ComboCategory_prd.Focused = True Then
            Get_datagridview()
        End If
    End Sub

    Private Sub SearchControl2_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl2.KeyUp
        StartDelayedAction("frm_Home_budget_SearchControl2", 1500, AddressOf Get_datagridview)
    End Sub


    Private Sub SearchControl2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl2.ButtonClick
        Get_datagridview()
    End Sub

    ''' <summary>
    ''' Queries the selected house's product budget against its material requests and fills
    ''' DataGridView1 row by row, styling subtotal and grand-total rows.
    ''' </summary>
    Friend Sub Get_datagridview()

        Cursor.Current = Cursors.WaitCursor
        Dim keyss As String = CleanTextinput(SearchControl2.Text)
        Dim keyssSql As String = If(keyss, "").Replace("'", "''")
        ' The house filter is always present, so with no clicked house the query matches no house.
        ' An empty keyword gives LIKE '%%', which still excludes houses with no budget lines
        ' because their product code and name are NULL.
        Dim conditionKeywordprd As String = $"h.H_ID='{If(HomeID, "").Replace("'", "''")}'AND (P_Name LIKE N'%{keyssSql}%' OR HS_P_ID LIKE N'%{keyssSql}%')"
        Dim conditionprd As String = ""


        If Not String.IsNullOrEmpty(ComboCategory_prd.Text) AndAlso ComboCategory_prd.Text <> "ทั้งหมด" Then
            ' This fragment begins with AND so it can be appended directly after the keyword
            ' condition in the WHERE clause.
            conditionprd = $"AND p.P_GrName = '{ComboCategory_prd.Text.Replace("'", "''")}'"
        End If


        ' Budget and request totals are each grouped per house and product, then joined on both
        ' keys; products never requested get zero request figures through COALESCE.
        ' summary_by_group adds one IsTotalRow 1 row per category and summary_total adds
        ' IsTotalRow 2 for the whole house. Ordering by the IsTotalRow = 2 flag first places the
        ' grand total last, and IsTotalRow places each subtotal after its category's items.
        Sql = $"
        WITH total_budget AS (
            SELECT  
                H_ID,
                HS_P_ID,
                SUM(COALESCE(HS_P_Qty, 0)) AS sum_qty_budget,
                SUM(COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_Price, 0)) AS sum_Price_budget,
                SUM(COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_PriceS, 0)) AS sum_PriceS_budget,
                SUM(COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_Price, 0) + COALESCE(HS_P_Qty, 0) * COALESCE(HS_P_PriceS, 0)) AS total_budget
            FROM tbl_home_budget  
            GROUP BY H_ID, HS_P_ID
        ),

        total_request_material AS (
            SELECT  
                mr.h_id,
                d.product_id,
                SUM(COALESCE(d.quantity, 0)) AS sum_qty_reques,
                SUM(COALESCE(d.quantity, 0) * COALESCE(d.unit_price, 0)) AS sum_price_reques,
                SUM(COALESCE(d.quantity, 0) * COALESCE(d.unit_service_cost, 0)) AS sum_service_reques,
                SUM(COALESCE(d.quantity, 0) * COALESCE(d.unit_price, 0) + COALESCE(d.quantity, 0) * COALESCE(d.unit_service_cost, 0)) AS total_reques
            FROM tbl_MR_Header mr
            LEFT JOIN tbl_MR_item d ON mr.mr_id = d.mr_id
            GROUP BY mr.h_id, d.product_id
        ),

        main_product AS (
            SELECT 
                h.H_ID,
                h.H_Name,
                bg.HS_P_ID,
                p.P_GrName,
                p.P_Name,
                p.P_Unit,
                bg.sum_qty_budget,
                bg.sum_Price_budget,
                bg.sum_PriceS_budget,
                bg.total_budget,
                COALESCE(mr.sum_qty_reques, 0) AS sum_qty_reques,
                COALESCE(mr.sum_price_reques, 0) AS sum_price_reques,
                COALESCE(mr.sum_service_reques, 0) AS sum_service_reques,
                COALESCE(mr.total_reques, 0) AS total_reques,
                0 AS IsTotalRow
            FROM TB_Home h 
            LEFT JOIN total_budget bg ON h.H_ID = bg.H_ID
            LEFT JOIN TB_Product p ON bg.HS_P_ID = p.P_ID
            LEFT JOIN total_request_material mr ON h.H_ID = mr.h_id AND bg.HS_P_ID = mr.product_id
            WHERE {conditionKeywordprd} {conditionprd}
        ),

        summary_by_group AS (
            SELECT 
                H_ID,
                H_Name,
                NULL AS HS_P_ID,
                P_GrName,
                (N'ยอดรวม' + ' ('+ P_GrName+')') AS P_Name, 
                NULL AS P_Unit,
                SUM(COALESCE(sum_qty_budget, 0)) AS sum_qty_budget,
                SUM(COALESCE(sum_Price_budget, 0)) AS sum_Price_budget,
                SUM(COALESCE(sum_PriceS_budget, 0)) AS sum_PriceS_budget,
                SUM(COALESCE(total_budget, 0)) AS total_budget,
                SUM(COALESCE(sum_qty_reques, 0)) AS sum_qty_reques,
                SUM(COALESCE(sum_price_reques, 0)) AS sum_price_reques,
                SUM(COALESCE(sum_service_reques, 0)) AS sum_service_reques,
                SUM(COALESCE(total_reques, 0)) AS total_reques,
                1 AS IsTotalRow
            FROM main_product
            GROUP BY H_ID, H_Name, P_GrName
        ),

        summary_total AS (
            SELECT 
                NULL AS H_ID,
                NULL AS H_Name,
                NULL AS HS_P_ID,
                NULL AS P_GrName,
                'ยอดรวมสุทธิ' AS P_Name, 
                NULL AS P_Unit,
                SUM(COALESCE(sum_qty_budget, 0)) AS sum_qty_budget,
                SUM(COALESCE(sum_Price_budget, 0)) AS sum_Price_budget,
                SUM(COALESCE(sum_PriceS_budget, 0)) AS sum_PriceS_budget,
                SUM(COALESCE(total_budget, 0)) AS total_budget,
                SUM(COALESCE(sum_qty_reques, 0)) AS sum_qty_reques,
                SUM(COALESCE(sum_price_reques, 0)) AS sum_price_reques,
                SUM(COALESCE(sum_service_reques, 0)) AS sum_service_reques,
                SUM(COALESCE(total_reques, 0)) AS total_reques,
                2 AS IsTotalRow
            FROM main_product
            GROUP BY H_ID, H_Name
        )

        -- รวมผลลัพธ์
        SELECT *
        FROM (
            SELECT * FROM main_product
            UNION ALL
            SELECT * FROM summary_by_group
            UNION ALL
            SELECT * FROM summary_total
        ) AS CombinedResult
        ORDER BY 
            CASE WHEN IsTotalRow = 2 THEN 1 ELSE 0 END,  -- ให้ยอดรวมสุทธิ อยู่ล่างสุด
            H_ID,
            P_GrName,
            IsTotalRow;
        "

        Dim dtb As DataTable = CType(cmd_excuteTeDataTable(), DataTable)

        ' Rows are rebuilt by hand, so cell indexes here must match the designer column order.
        ' Column 1 is never filled by this loop.
        With DataGridView1
            .Rows.Clear()
            If dtb.Rows.Count > 0 Then
                Dim row As DataGridViewRow
                For R As Integer = 0 To dtb.Rows.Count - 1
                    .Rows.Add()
                    row = .Rows(R)
                    row.Height = 28

                    .Rows(R).Cells(0).Value = dtb.Rows(R)("H_ID").ToString()   '0
                    ' The sequence number counts every output row, including subtotal rows.
                    .Rows(R).Cells(2).Value = R + 1                                   ' ลำดับ  '2
                    .Rows(R).Cells(3).Value = dtb.Rows(R)("P_GrName").ToString()      ' หมวดหมู่  '3
                    .Rows(R).Cells(4).Value = dtb.Rows(R)("HS_P_ID").ToString()       ' รหัส    '4
                    .Rows(R).Cells(5).Value = dtb.Rows(R)("P_Name").ToString()        ' ชื่อ    '5
                    .Rows(R).Cells(6).Value = dtb.Rows(R)("P_Unit").ToString()        ' หน่วยนับ   '6
                    ' จำนวนงบประมาณ
                    .Rows(R).Cells(7).Value = CInt(dtb.Rows(R)("sum_qty_budget")).ToString("#,##0")
                    ' ราคางบประมาณ
                    .Rows(R).Cells(8).Value = SafeToDoubleString(dtb.Rows(R)("total_budget"), "#,##0.00")

                    .Rows(R).Cells(9).Value = CInt(dtb.Rows(R)("sum_qty_reques")).ToString("#,##0")

                    .Rows(R).Cells(10).Value = SafeToDoubleString(dtb.Rows(R)("total_reques"), "#,##0.00")

                    ' Any product with a requested quantity above zero has both request cells
                    ' shown in blue.
                    If dtb.Rows(R)("sum_qty_reques") > 0 Then
                        .Rows(R).Cells(9).Style.ForeColor = Color.Blue
                        .Rows(R).Cells(10).Style.ForeColor = Color.Blue
                    End If

                    ' Rows with IsTotalRow 1 or 2 are subtotal or grand-total rows; they are
                    ' shorter, have the category cleared, and have their label right-aligned.
                    If dtb.Rows(R)("IsTotalRow") > 0 Then
                        .Rows(R).Height = 22
                        .Rows(R).Cells(3).Value = ""
                        .Rows(R).Cells(5).Value = dtb.Rows(R)("P_Name").ToString()    ' แสดง "ยอดรวม"
                        .Rows(R).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        ' ใส่สีเทา
                        For colIndex As Integer = 1 To .Columns.Count - 1
                            ' Shading starts at column 1 because column 0 is the hidden house ID.
                            .Rows(R).Cells(colIndex).Style.BackColor = Color.LightGray
                        Next

                    End If


                Next

            Else
                ' When the query returns no rows, a single blank row is added instead of leaving
                ' the grid empty.
                .Rows.Add()
            End If

        End With

    End Sub



    ''' <summary>
    ''' Opens the context menu at the mouse position when a cell in the column headed "..." is
    ''' clicked. On subtotal rows cell 4 is empty, so ProductID stays "" and the menu actions remain
    ''' disabled. Any exception raised here is ignored.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try

            Dim dgv As DataGridView = DataGridView1
            ProductID = ""

            If dgv.Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim mpp As New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)
                ProductID = dgv.Rows(e.RowIndex).Cells(4).Value
                ContextMenuStrip1.Show(mpp)
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both actions start disabled with their restricted labels. Each is enabled and relabelled
    ''' only if a product is selected and HasPermission grants its own code, so a user can have
    ''' either action without the other.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        Btn_Open_editQty.Text = "2. แก้ไขจำนวน(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบรายการออก(จำกัดสิทธิ์)"
        Btn_Open_editQty.Enabled = False
        Btn_Delete.Enabled = False
        If String.IsNullOrEmpty(ProductID) Then Exit Sub

        ' เช็กสิทธิ์แก้ไขจำนวน
        If HasPermission("chk_64") Then
            Btn_Open_editQty.Enabled = True
            Btn_Open_editQty.Text = "2. แก้ไขจำนวน"
        End If

        ' เช็กสิทธิ์ลบรายการ
        If HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบรายการออก"
        End If


    End Sub

    'เลือกวัสดุ
    Private Sub btn_ad_prdCheck_Click(sender As Object, e As EventArgs) Handles btn_ad_prdCheck.Click

        ' Reads back the clicked house with its project name so the product-selection dialog opens
        ' already filled in. If no house was clicked, no row matches and the user gets a warning
        ' instead.
        Sql = $"SELECT  
				pj.PJ_Name,
                H_ID,
		        H_Name,
				H_Detail
            FROM TB_Home h
			INNER JOIN TB_Project pj ON h.PJ_ID=pj.PJ_ID
            WHERE H_ID = '{If(HomeID, "").Replace("'", "''")}'"

        Dim dtb_pp As DataTable = cmd_excuteTeDataTable()

        ' รับ Instance ของฟอร์ม object
        With frm_Home_cost_select_prd
            ' ถ้าหาข้อมูลเจอ
            If dtb_pp.Rows.Count > 0 Then
                .Lbl_H_ID.Text = dtb_pp.Rows(0)("H_ID").ToString()
                .txt_projectName.Text = dtb_pp.Rows(0)("PJ_Name").ToString()
                .txt_home.Text = dtb_pp.Rows(0)("H_Name").ToString() & " " & dtb_pp.Rows(0)("H_Detail").ToString()
                ' The dialog is shown modally through the form's default instance, so this handler
                ' waits until it closes.
                .ShowDialog()
            Else
                msg_confirm("ไม่พบข้อมูลบ้าน กรุณาเลือกรายชื่อบ้านจากตารางทางซ้าย !", "แจ้งเตือน")
                Exit Sub
            End If
        End With

    End Sub

    'ปุ่มแก้ไขจำนวนในตาราง

    Private Sub Btn_Open_editQty_Click(sender As Object, e As EventArgs) Handles Btn_Open_editQty.Click


        ' Several budget lines may exist for one house and product. The quantity is summed and
        ' each price takes its maximum, giving one row to prefill the edit dialog.
        Sql = $"SELECT  
                hs.H_ID,
		        h.H_Name,
                HS_P_ID,
                p.P_Name,
                p.P_Unit,
                SUM(HS_P_Qty) AS Total_Qty,
                Max(HS_P_Price)AS HS_P_Price,
				Max(HS_P_PriceS)As HS_P_PriceS
            FROM tbl_home_budget hs 
            INNER JOIN TB_Product p ON hs.HS_P_ID = p.P_ID
	        INNER JOIN TB_Home h ON hs.H_ID=h.H_ID
            WHERE hs.H_ID = '{If(HomeID, "").Replace("'", "''")}' AND HS_P_ID = '{If(ProductID, "").Replace("'", "''")}'
            GROUP BY hs.H_ID, h.H_Name, HS_P_ID, p.P_Name, p.P_Unit"

        Dim dtb_ss As DataTable = cmd_excuteTeDataTable()


        ' รับ Instance ของฟอร์ม object
        With frm_Home_cost_edit_qty
            ' ถ้าหาข้อมูลเจอ
            If dtb_ss.Rows.Count > 0 Then
                .Lbl_H_ID.Text = dtb_ss.Rows(0)("H_ID").ToString()
                .txt_prd_id.Text = dtb_ss.Rows(0)("HS_P_ID").ToString()
                .txt_prd_name.Text = dtb_ss.Rows(0)("P_Name").ToString()
                .txt_old_qty.Text = dtb_ss.Rows(0)("Total_Qty").ToString()
                .txt_price.Text = dtb_ss.Rows(0)("HS_P_Price").ToString()
                .txt_priceS.Text = dtb_ss.Rows(0)("HS_P_PriceS").ToString()
                ' The new quantity starts at zero, while the current summed quantity is shown
                ' separately as the old quantity.
                .txt_new_qty.Text = 0
                .ShowDialog()
            Else
                msg_confirm("ไม่พบรายการนี้แล้ว !", "แจ้งเตือน")
                Exit Sub
            End If
        End With
    End Sub


    ''' <summary>
    ''' Deletes every budget line for the selected house and product, but only after checking that
    ''' no material request uses it and the user confirms.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' ตรวจสอบว่ามีการเบิกไปใช้แล้ว ไม่ให้ลบ 

        Sql = "select count (*) FROM tbl_MR_Header h
                LEFT JOIN tbl_MR_item d ON h.mr_id = d.mr_id Where h.h_id='" & If(HomeID, "").Replace("'", "''") & "' AND d.product_id='" & If(ProductID, "").Replace("'", "''") & "'"
        ' The WHERE test on d.product_id drops headers with no items, so the count is the number
        ' of request items for this product on this house. Any count above zero blocks the delete.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("รายการนี้มีการเบิกไปใช้งานแล้ว ไม่สามารถลบได้", "แจ้งเตือน")
            Exit Sub
        End If


        If confirm("คุณต้องการลบรายการ ( " & ProductID & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If


        Try

            ' SQL สำหรับการลบข้อมูล
            Sql = "delete from tbl_home_budget Where H_ID='" & If(HomeID, "").Replace("'", "''") & "' AND HS_P_ID='" & If(ProductID, "").Replace("'", "''") & "'"

            ' เรียกใช้คำสั่ง
            If cmd_excuteNonquery() = 0 Then
                msg_confirm("ดำเนินการลบ tbl_home_budget ไม่สำเร็จ", "แจ้งเตือน")

            Else
                Get_datagridview()
                msg_ok("ดำเนินการลบ สำเร็จ", "สำเร็จ")
            End If


        Catch ex As Exception
            ' แสดง error ถ้าเกิดขึ้น
            msg_confirm("กระบวนการลบผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub btn_ad_prdFormhome_Click(sender As Object, e As EventArgs) Handles btn_ad_prdFormhome.Click
        With frm_Home_cost_form_home

            ' The target house is the last one clicked in the left grid; an empty value means no
            ' house has been chosen yet.
            .to_homeid = LastSelectedHomeID

            If .to_homeid = "" Then
                msg_confirm("ไม่พบข้อมูลบ้านต้นทาง กรุณาเลือกรายชื่อบ้านจากตารางทางซ้าย !", "แจ้งเตือน")
            Else
                .ShowDialog()
            End If
        End With
    End Sub


End Class
