' Lets the user pick one house, listed under its project, and passes the choice back to
' frm_cash_expense_create. Load fills the project combo and loads the grid once. Combo picks,
' search button clicks and key releases in the search box all rerun getdata_GridControl1, which
' builds a WHERE filter, rebinds GridControl1 and restyles the view, including the unbound
' row-number and select-button columns. Clicking a row's button copies that row's project and
' house values into the expense form and closes this form.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Public Class frm_cash_select_project_home
    Private Sub frm_cash_select_project_home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        M_cd.Sql = "SELECT DISTINCT TOP(200) PJ_Name FROM TB_Project ORDER BY PJ_Name"
        M_cd.cmd_excuteComboBoxAndListBox(ComboProjectName)
        ' "ทั้งหมด" is added after the queried names and is the value getdata_GridControl1 treats
        ' as no project filter.
        ComboProjectName.Items.Add("ทั้งหมด")
        ComboProjectName.Text = "ทั้งหมด"
        Dim MainView As GridView
        MainView = CType(GridControl1.MainView, GridView)
        ' The grid is queried here only when the view has no rows yet.
        If MainView.RowCount = 0 Then
            getdata_GridControl1()
        End If

    End Sub

    Private Sub ComboProjectName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProjectName.SelectedIndexChanged
        ' The Focused check ignores index changes made in code, such as the Text set in Load, so
        ' only a user's pick reloads the grid.
        If ComboProjectName.Focused Then
            getdata_GridControl1()
        End If
    End Sub
    Private Sub SearchControl1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Key releases do not query directly; the reload is handed to M_gn.StartDelayedAction
        ' under a fixed key with a value of 1500.
        M_gn.StartDelayedAction("frm_cash_select_project_home_SearchControl1", 1500, Sub()
                                                                                 getdata_GridControl1()
                                                                             End Sub)
    End Sub

    Friend Sub getdata_GridControl1()
        Cursor.Current = Cursors.WaitCursor

        Dim sText As String = M_gn.CleanTextinput(SearchControl1.Text)

        ' Build search condition
        Dim searchConditions As New List(Of String)

        If Not String.IsNullOrEmpty(sText) Then
            ' Single quotes are doubled so the text stays inside the SQL string literal, e.g.
            ' O'Neil becomes O''Neil.
            Dim sTextSql As String = sText.Replace("'", "''")
            searchConditions.Add("(PJ_Name LIKE '%" & sTextSql & "%' OR H_Name LIKE '%" & sTextSql & "%' OR H_Detail LIKE '%" & sTextSql & "%')")
        End If

        ' The "ทั้งหมด" sentinel and an empty combo both add no project condition.
        If Not String.IsNullOrEmpty(ComboProjectName.Text) AndAlso ComboProjectName.Text <> "ทั้งหมด" Then
            searchConditions.Add("PJ_Name = '" & ComboProjectName.Text.Replace("'", "''") & "'")
        End If

        ' Conditions are joined with AND, e.g. text "A" and project "P1" give "(PJ_Name LIKE '%A%'
        ' OR H_Name LIKE '%A%' OR H_Detail LIKE '%A%') AND PJ_Name = 'P1'"; with neither, "1=1"
        ' keeps the WHERE clause valid.
        Dim whereClause As String = If(searchConditions.Count > 0, String.Join(" AND ", searchConditions), "1=1")

        ' Query data
        M_cd.Sql = $"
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
        main_result AS (
            SELECT 
                h.PJ_ID,
                h.PJ_Name,
                h.H_ID,
                h.H_Name,
                h.H_Detail
            FROM tbl_home h 
        )
        SELECT 
            PJ_ID,
            PJ_Name,
            H_ID,
            H_Name,
            H_Detail
        FROM main_result 
        WHERE {whereClause}
        ORDER BY PJ_Name, H_Name ASC"

        ' The old data is cleared first, so a query with no rows leaves the grid empty because the
        ' block below is skipped.
        GridControl1.DataSource = Nothing
        Dim dt As DataTable = CType(M_cd.cmd_excutedatatable(), DataTable)

        ' All column setup below runs only when the query returned at least one row.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt

            Dim MainView As GridView = CType(GridControl1.MainView, GridView)

            ' Basic settings
            MainView.OptionsFind.AlwaysVisible = False
            MainView.OptionsFind.AllowFindPanel = False

            ' เพิ่มคอลัมน์ลำดับ
            If MainView.Columns("RowNumber") Is Nothing Then
                Dim rowNumberColumn As New GridColumn()
                rowNumberColumn.Caption = "ลำดับ"
                rowNumberColumn.FieldName = "RowNumber"
                rowNumberColumn.VisibleIndex = 0
                rowNumberColumn.UnboundType = UnboundColumnType.Integer
                rowNumberColumn.OptionsColumn.AllowEdit = False
                MainView.Columns.Insert(0, rowNumberColumn)
            End If

            ' ตั้งค่าลำดับอัตโนมัติ
            RemoveHandler MainView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            AddHandler MainView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData

            ' กำหนดความกว้างคอลัมน์
            MainView.OptionsView.ColumnAutoWidth = False

            ' 1. คอลัมน์ลำดับ
            If MainView.Columns("RowNumber") IsNot Nothing Then
                With MainView.Columns("RowNumber")
                    .Width = 60
                    .MinWidth = 40
                    .MaxWidth = 80
                End With
            End If

            ' 3. คอลัมน์ชื่อบ้าน
            With MainView.Columns("H_Name")
                .Width = 150
                .MinWidth = 100
                .MaxWidth = 200
            End With

            ' 4. คอลัมน์รายละเอียด
            With MainView.Columns("H_Detail")
                .Width = 200
                .MinWidth = 100
                .MaxWidth = 250
            End With

            ' ซ่อนคอลัมน์ไม่จำเป็น
            MainView.Columns("PJ_ID").Visible = False
            MainView.Columns("H_ID").Visible = False
            MainView.Columns("PJ_Name").Visible = False
            ' PJ_Name is hidden as a column but groups the rows; GroupFormat "{1}" makes each
            ' group row show only the project value, without the column caption.
            MainView.Columns("PJ_Name").GroupIndex = 0
            MainView.GroupFormat = "{1}"

            ' ตั้งชื่อคอลัมน์ภาษาไทย
            MainView.Columns("PJ_Name").Caption = "ชื่อโครงการ"
            MainView.Columns("H_Name").Caption = "ชื่อบ้าน"
            MainView.Columns("H_Detail").Caption = "รายละเอียด"

            ' ตั้งค่าฟอนต์สำหรับแถวและหัวคอลัมน์
            MainView.Appearance.Row.Font = New Font("Tahoma", 10)
            MainView.Appearance.HeaderPanel.Font = New Font("Tahoma", 10, FontStyle.Bold)

            ' ป้องกันการแก้ไขข้อมูลใน GridView
            MainView.OptionsBehavior.Editable = False
            MainView.OptionsView.ShowGroupPanel = False
            MainView.OptionsFind.AlwaysVisible = False

            ' ขยายทุกกลุ่ม
            If Not String.IsNullOrEmpty(sText) OrElse ComboProjectName.Text <> "ทั้งหมด" Then
                MainView.ExpandAllGroups()
            End If

            If MainView IsNot Nothing Then
                For Each column As GridColumn In MainView.Columns
                    column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If

            '// ลบปุ่มเดิมถ้ามี
            If MainView.Columns("btn_select") IsNot Nothing Then
                MainView.Columns.Remove(MainView.Columns("btn_select"))
            End If

            Dim col_btn_select = New GridColumn
            col_btn_select.Caption = "เลือก"
            col_btn_select.FieldName = "btn_select"
            col_btn_select.UnboundType = UnboundColumnType.String
            col_btn_select.Visible = True
            col_btn_select.Width = 80
            MainView.Columns.Add(col_btn_select)

            ' The view must be editable for the button editor to receive clicks; the loop below
            ' locks every other column.
            MainView.OptionsBehavior.Editable = True
            col_btn_select.OptionsColumn.AllowEdit = True

            ' ป้องกันการแก้ไขคอลัมน์อื่นๆ
            For Each column As GridColumn In MainView.Columns
                If column.FieldName <> "btn_select" Then
                    column.OptionsColumn.AllowEdit = False
                End If
            Next

            '// ลบ repository item เดิมถ้ามี
            For Each item As RepositoryItem In GridControl1.RepositoryItems
                If TypeOf item Is RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(item)
                    Exit For
                End If
            Next

            '// Repository สำหรับปุ่ม
            Dim btnEdit = New RepositoryItemButtonEdit()
            ' HideTextEditor shows the cell as just its button, with no text box.
            btnEdit.TextEditStyle = TextEditStyles.HideTextEditor
            btnEdit.Buttons(0).Caption = "เลือก"
            btnEdit.Buttons(0).Kind = ButtonPredefines.Glyph
            btnEdit.Buttons(0).Appearance.ForeColor = Color.Red
            btnEdit.Buttons(0).Appearance.Options.UseForeColor = True

            RemoveHandler MainView.MouseMove, AddressOf gridView_MouseMove
            AddHandler MainView.MouseMove, AddressOf gridView_MouseMove
            ' Each reload builds a new editor, so this click handler is attached to a fresh
            ' object.
            AddHandler btnEdit.ButtonClick, AddressOf BtnEdit_Click
            GridControl1.RepositoryItems.Add(btnEdit)
            col_btn_select.ColumnEdit = btnEdit


        End If
        Cursor.Current = Cursors.Default
    End Sub

    '/// Mouse effects
    Private Sub gridView_MouseMove(sender As Object, e As MouseEventArgs)
        Dim view As GridView = CType(sender, GridView)
        Dim hitInfo As GridHitInfo = view.CalcHitInfo(e.Location)

        ' The hand cursor appears only over data cells of the select column; group rows and
        ' headers keep the default cursor.
        If hitInfo.InRowCell AndAlso hitInfo.Column.FieldName = "btn_select" Then
            GridControl1.Cursor = Cursors.Hand
        Else
            GridControl1.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As ButtonPressedEventArgs)
        Dim view As GridView = CType(GridControl1.MainView, GridView)
        ' Group rows have negative handles, so the check below only acts on a focused data row.
        Dim rowHandle As Integer = view.FocusedRowHandle

        If rowHandle >= 0 Then
            ' เก็บข้อมูล
            Dim pjId As String = view.GetRowCellValue(rowHandle, "PJ_ID").ToString()
            Dim pjName As String = view.GetRowCellValue(rowHandle, "PJ_Name").ToString()
            Dim hId As String = view.GetRowCellValue(rowHandle, "H_ID").ToString()
            Dim hName As String = view.GetRowCellValue(rowHandle, "H_Name").ToString()
            Dim hDetail As String = view.GetRowCellValue(rowHandle, "H_Detail").ToString()

            frm_cash_expense_create.txt_pj_id.Text = pjId
            frm_cash_expense_create.h_id = hId
            ' The display text joins project and house, e.g. project "P1", house "H5", detail
            ' "Corner" give "P1 (H5 Corner)".
            frm_cash_expense_create.Txt_PjName_hName.Text = pjName & " (" & hName & " " & hDetail & ")"
            Me.Close()
        End If
    End Sub
    ' เพิ่ม Event Handler สำหรับการคำนวณลำดับ
    Private Sub gridView_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            ' ListSourceRowIndex indexes the DataTable, so numbering follows the query's PJ_Name,
            ' H_Name order: the first row returned is 1, the next 2. Since the data is already
            ' sorted by the grouping column, the numbers run on across groups rather than
            ' restarting in each.
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub


End Class
