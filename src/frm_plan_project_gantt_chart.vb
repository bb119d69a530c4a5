' Lists projects in a grouped DevExpress grid and draws the phases of the chosen project as a day,
' month or year chart in a WinForms DataGridView, with context menus that open other forms to add,
' edit or delete. Control runs from form activation, the filter combos and the delayed search
' boxes into getdata_GridControl1, which rebuilds the project query from the filters and sets up
' the grid again. A project row click stores projectId and calls Getdata_project_phase, which
' picks a time scale, builds columns with AddDateColumns and fills one row per phase with one of
' three Display methods. Every query travels through the shared M_cd.Sql string, so each method
' sets it just before the M_cd call that reads it. The fields projectId and phaseid carry the
' current selection from the click handlers to the menu actions, and the print button rebuilds the
' project filters to feed a Telerik report.
Imports System.IO
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Columns
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

Public Class frm_plan_project_gantt_chart
    ''' <summary>
    ''' Selected project key, set by a project row click or the grid edit button and read by the
    ''' phase loaders, menu actions and add-phase button; until then it is Nothing, which VB string
    ''' comparison treats as equal to "" in the checks that guard it.
    ''' </summary>
    Private projectId As String
    ''' <summary>
    ''' Selected phase key, taken from hidden column 2 of DataGridView1 on each cell click and used
    ''' by the phase edit and delete actions.
    ''' </summary>
    Private phaseid As String
    ''' <summary>
    ''' The last entry is the no-filter value: each filter builder skips its condition while a combo
    ''' shows it, and the combos are reset to it.
    ''' </summary>
    Dim statusList() As String = {"รอดำเนินการ", "ดำเนินการแล้ว", "ดำเนินการสำเร็จ", "ทั้งหมด"}
    ''' <summary>
    ''' Field initialisers run once, when the form instance is built, so this role check and the
    ''' user name below keep the values of that moment; the project menu repeats the division test
    ''' live instead of reading this field.
    ''' </summary>
    Dim isAdmin As Boolean = (M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้จัดการ") OrElse M_permiss.Division = "Admin"
    ''' <summary>
    ''' User name that limits non-admin queries through tb_User_Project; each use doubles single
    ''' quotes before it is placed in SQL text.
    ''' </summary>
    Dim User_Permiss As String = Frm_main.Lbl_Username.Text
    ''' <summary>
    ''' Guard for the Activated handler: true while a project load is running and after one that did
    ''' not reach its end.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Fills the filter combos once; the first project load comes from the Activated handler, which
    ''' WinForms raises after Load.
    ''' </summary>
    Private Sub frm_plan_project_gantt_chart_Load(sender As Object, e As EventArgs) Handles Me.Load
        GetComboCategory_project()
        PopulateComboBox(ComboStatus_project)
        PopulateComboBox(ComboStatus_phase)

    End Sub
    ''' <summary>
    ''' Shared by the project and phase status filters: refills the combo from statusList and
    ''' selects the no-filter entry.
    ''' </summary>
    Sub PopulateComboBox(combo As ComboBox)
        combo.Items.Clear()
        combo.Items.AddRange(statusList)
        combo.Text = "ทั้งหมด" ' แก้ไขเป็น "ทั้งหมด"
    End Sub
    ''' <summary>
    ''' Admins get every distinct category, other users only categories of projects linked to their
    ''' name; both lists are capped at 500 and get the no-filter entry appended after the query
    ''' results, and that entry is selected.
    ''' </summary>
    Friend Sub GetComboCategory_project()

        If isAdmin Then
            M_cd.Sql = "SELECT Distinct TOP(500) PJ_Category FROM TB_Project ORDER BY PJ_Category"
            M_cd.cmd_excuteComboBoxAndListBox(ComboCategory_project)
            ComboCategory_project.Items.Add("ทั้งหมด")
            ComboCategory_project.Text = "ทั้งหมด"
        Else
            ' The join through tb_User_Project keeps out any category that has no project assigned
            ' to this user.
            M_cd.Sql = "SELECT Distinct TOP(500) 
            pj.PJ_Category
            FROM tb_project pj 
            INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
			WHERE a.username='" & User_Permiss.Replace("'", "''") & "' ORDER BY pj.PJ_Category"
            M_cd.cmd_excuteComboBoxAndListBox(ComboCategory_project)
            ComboCategory_project.Items.Add("ทั้งหมด")
            ComboCategory_project.Text = "ทั้งหมด"
        End If
    End Sub
    Private Sub frm_plan_project_gantt_chart_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Skipped while a load runs or after one failed, so closing an error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        getdata_GridControl1()
    End Sub
    ''' <summary>
    ''' Any change of category or project status reloads the whole project grid, and that reload
    ''' also empties the phase chart.
    ''' </summary>
    Private Sub ComboCategory_project_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCategory_project.SelectedIndexChanged
        getdata_GridControl1()
    End Sub
    Private Sub ComboStatus_project_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStatus_project.SelectedIndexChanged
        getdata_GridControl1()
    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' The reload goes through M_gn.StartDelayedAction with a per-control key and a 1500 ms
        ' delay instead of running on each key release; the search button below reloads at once.
        M_gn.StartDelayedAction("frm_plan_project_gantt_chart_SearchControl1", 1500, Sub() getdata_GridControl1()) ' ✅ ปลอดภัย
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub

    ''' <summary>
    ''' Rebuilds the project query from the search box and both combos and binds the result to
    ''' GridControl1; when rows come back it reapplies the row number, grouping, captions, handlers
    ''' and edit button. It always clears the phase chart and, on reaching its end, reopens the
    ''' Activated guard.
    ''' </summary>
    Friend Sub getdata_GridControl1()
        Cursor.Current = Cursors.WaitCursor

        ' The text passes through M_gn.CleanTextinput and then has quotes doubled; empty text
        ' gives LIKE '%%', which keeps every row whose name or category is not null.
        Dim searchText As String = M_gn.CleanTextinput(SearchControl1.Text)
        ' Only the non-admin query uses this clause, because only it joins tb_User_Project under
        ' the alias a.
        Dim Checkuser As String = "AND a.Username = '" & User_Permiss.Replace("'", "''") & "'"
        ' The search condition always leads the WHERE clause, so the optional category, user and
        ' status pieces can each begin with AND.
        Dim searchPJ As String = "(PJ_Name LIKE '%" & searchText.Replace("'", "''") & "%' 
            OR PJ_Category LIKE '%" & searchText.Replace("'", "''") & "%')"
        Dim CategoryPh As String = ""
        If Not String.IsNullOrEmpty(ComboCategory_project.Text) AndAlso ComboCategory_project.Text <> "ทั้งหมด" Then
            CategoryPh = "AND PJ_Category = '" & ComboCategory_project.Text.Replace("'", "''") & "'"
        End If

        Dim StatusPh As String = ""
        If Not String.IsNullOrEmpty(ComboStatus_project.Text) AndAlso ComboStatus_project.Text <> "ทั้งหมด" Then
            StatusPh = "AND PJ_Status ='" & ComboStatus_project.Text.Replace("'", "''") & "'"
        End If

        ' Admins query tb_project directly; other users get the same columns through an inner
        ' join, so a project shows once for each tb_User_Project row linking it to them.
        If isAdmin Then
            ' Datediff_end_date counts days to the end date: from the success date for the
            ' completed status, from today otherwise. Example: end 10 May, today 8 May, still open
            ' gives 2; finished on 5 May gives 5. FORMAT '#,0' adds thousand separators, which
            ' GridView_CustomDrawCell strips again. PJ_Date_SuccessTH holds the success date when
            ' completed and the status text otherwise.
            M_cd.Sql = String.Format("SELECT TOP(1000) 
				PJ.PJ_Category,
                pj.PJ_ID,
				pj.PJ_Name,
                FORMAT(pj.PJ_Date_Start, 'dd MMM yy', 'TH') AS start_dateTH,
                FORMAT(pj.PJ_Date_End, 'dd MMM yy', 'TH') AS end_dateTH,
                FORMAT(
                    CASE 
                        WHEN pj.PJ_Status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, pj.PJ_Date_Success, pj.PJ_Date_End) 
                        ELSE DATEDIFF(DAY, GETDATE(), pj.PJ_Date_End) 
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
                CASE 
					WHEN pj.PJ_Status = 'ดำเนินการสำเร็จ' THEN FORMAT(pj.PJ_Date_Success, 'dd MMM yy', 'TH') 
					ELSE pj.PJ_Status  
				END AS PJ_Date_SuccessTH,
                pj.PJ_Status
            FROM tb_project pj
            WHERE {0} {1} {2} 
            ORDER BY PJ_Name ASC",
            searchPJ, CategoryPh, StatusPh)

        Else
            M_cd.Sql = String.Format("SELECT TOP(1000) 
				PJ.PJ_Category,
                pj.PJ_ID,
				pj.PJ_Name,
                FORMAT(pj.PJ_Date_Start, 'dd MMM yy', 'TH') AS start_dateTH,
                FORMAT(pj.PJ_Date_End, 'dd MMM yy', 'TH') AS end_dateTH,
                FORMAT(
                    CASE 
                        WHEN pj.PJ_Status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, pj.PJ_Date_Success, pj.PJ_Date_End) 
                        ELSE DATEDIFF(DAY, GETDATE(), pj.PJ_Date_End) 
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
                CASE 
					WHEN pj.PJ_Status = 'ดำเนินการสำเร็จ' THEN FORMAT(pj.PJ_Date_Success, 'dd MMM yy', 'TH') 
					ELSE pj.PJ_Status  
				END AS PJ_Date_SuccessTH,
                pj.PJ_Status
            FROM tb_project pj
			INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
             WHERE {0} {1} {2} {3} 
            ORDER BY PJ_Name ASC",
            searchPJ, CategoryPh, Checkuser, StatusPh)
        End If



        ' *** โหลดข้อมูล โดยอัปเดต GridControl.DataSource อย่างเดียวครั้งเดียว ***
        GridControl1.DataSource = Nothing ' ล้าง DataSource เดิมก่อน (อาจจำเป็น)

        ' When dt is Nothing or empty the grid stays unbound and none of the column setup below
        ' runs.
        Dim dt As DataTable = M_cd.cmd_excutedatatable()

        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            ' The column lookups by name below depend on the aliases in the SELECT above; an alias
            ' renamed there needs the same change here.
            GridControl1.DataSource = dt

            Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)

            ' ✅ เพิ่มคอลัมน์ลำดับ
            If Not gridView.Columns("RowNumber") IsNot Nothing Then
                ' Unbound row number column placed first; its values come from
                ' gridView_CustomUnboundColumnData.
                Dim colNumber As New DevExpress.XtraGrid.Columns.GridColumn()
                colNumber.Caption = "ลำดับ"
                colNumber.FieldName = "RowNumber"
                colNumber.VisibleIndex = 0
                colNumber.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                colNumber.OptionsColumn.AllowEdit = False
                gridView.Columns.Insert(0, colNumber)
            End If

            ' Remove then add keeps exactly one subscription even though this method runs on every
            ' reload; the RowClick and CustomDrawCell wiring below follows the same pattern.
            RemoveHandler gridView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            AddHandler gridView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData

            ' ✅ ตั้งค่า Column Header Text
            gridView.Columns("PJ_ID").Visible = False
            ' Grouping by category with GroupFormat "{1}" makes each group row show only the
            ' category value.
            gridView.Columns("PJ_Category").GroupIndex = 0 ' ✅ กำหนดกลุ่ม
            gridView.GroupFormat = "{1}"
            gridView.Columns("PJ_Name").Caption = "ชื่อโครงการ"
            gridView.Columns("start_dateTH").Caption = "วันเริ่มต้น"
            gridView.Columns("end_dateTH").Caption = "วันสิ้นสุด"
            gridView.Columns("Datediff_end_date").Caption = "วันคงเหลือ"
            gridView.Columns("PJ_Date_SuccessTH").Caption = "วันดำเนินการเสร็จ"
            gridView.Columns("PJ_Status").Caption = "สถานะ"
            gridView.Columns("Datediff_end_date").AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near

            gridView.Appearance.Row.Font = New Font("Tahoma", 10) ' ✅ ช่องว่าง (Cell)
            gridView.Appearance.HeaderPanel.Font = New Font("Tahoma", 9, FontStyle.Bold) ' ✅ หัวข้อ (Header)

            ' ✅ ตั้งค่าให้แก้ไขเซลล์ไม่ได้

            gridView.OptionsBehavior.Editable = False
            gridView.OptionsView.ShowGroupPanel = False
            gridView.OptionsFind.AlwaysVisible = False ' ไม่แแสดงคำค้นหา

            ' ✅ ถ้าเปิดโปรแกรมมาให้เป็นขยายอัติโนมัติ 
            If Not (String.IsNullOrEmpty(searchText) AndAlso ComboCategory_project.Text = "ทั้งหมด") OrElse ComboStatus_project.Text <> "ทั้งหมด" Then
                gridView.ExpandAllGroups() ' ✅ แสดงผลทั้งหมดตอนเริ่มต้น
            End If

            RemoveHandler gridView.RowClick, AddressOf GridView_RowClick
            AddHandler gridView.RowClick, AddressOf GridView_RowClick

            ' ตั้งค่าการเรียงข้อมูล 
            If gridView IsNot Nothing Then
                ' Sorting is turned off on every column so rows keep the ORDER BY PJ_Name order
                ' from SQL inside each group.
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                    col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If

            ' The edit column is dropped and created again on every reload, so only one exists at
            ' a time.
            If gridView.Columns("btn_edit") IsNot Nothing Then
                gridView.Columns.Remove(gridView.Columns("btn_edit"))
            End If
            Dim gridColBtn As New DevExpress.XtraGrid.Columns.GridColumn()
            gridColBtn.Caption = "แก้ไข"
            gridColBtn.FieldName = "btn_edit"
            gridColBtn.UnboundType = DevExpress.Data.UnboundColumnType.String
            gridColBtn.Visible = True
            gridColBtn.Width = 80
            gridView.Columns.Add(gridColBtn)

            ' The view is made editable only so the button editor in btn_edit can take clicks; the
            ' loop below locks every other column.
            gridView.OptionsBehavior.Editable = True
            gridColBtn.OptionsColumn.AllowEdit = True
            ' Make all other columns not editable
            For Each col As GridColumn In gridView.Columns
                If col.FieldName <> "btn_edit" Then
                    col.OptionsColumn.AllowEdit = False
                End If
            Next

            ' Removes the first button editor left by an earlier load before adding a new one;
            ' Exit For ends the enumeration right after the collection changes. Each load adds
            ' exactly one, so one removal keeps the count at one.
            For Each item As DevExpress.XtraEditors.Repository.RepositoryItem In GridControl1.RepositoryItems
                If TypeOf item Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(item)
                    Exit For
                End If
            Next

            ' Button-only editor with its text box hidden, whose click runs BtnEdit_Click; a new
            ' object is made each load, so its AddHandler needs no matching RemoveHandler.
            Dim repoBtn As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
            repoBtn.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            repoBtn.Buttons(0).Caption = "แก้ไข"
            repoBtn.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            repoBtn.Buttons(0).Appearance.ForeColor = Color.Red
            repoBtn.Buttons(0).Appearance.Options.UseForeColor = True

            ' กำหนด Event Handler
            AddHandler repoBtn.ButtonClick, AddressOf BtnEdit_Click

            GridControl1.RepositoryItems.Add(repoBtn)

            gridColBtn.ColumnEdit = repoBtn
            RemoveHandler gridView.CustomDrawCell, AddressOf GridView_CustomDrawCell
            AddHandler gridView.CustomDrawCell, AddressOf GridView_CustomDrawCell

            ' กำหนดความกว้าง Column ชื่อโครงการให้แสดง 
            GridView1.Columns("PJ_Name").Width = 300

        End If
        ' *** List View Clear ***
        DataGridView1.Rows.Clear()
        ' Reached for empty results too, since it sits outside the row check; an exception earlier
        ' in the method skips it and leaves Activated loads switched off.
        LoadErrorShown = False

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Colors project cells from two values of the same row: the day count, with commas removed so
    ''' "1,234" parses as 1234, and the status text. A failed parse leaves daysValue at 0, which
    ''' counts as due for the end date color.
    ''' </summary>
    Private Sub GridView_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' GetDataRow gives Nothing for group rows, and the early return leaves those rows undrawn
        ' by this handler.
        Dim row As DataRow = view.GetDataRow(e.RowHandle)

        If row Is Nothing Then Return

        ' ดึงค่าจากตาราง
        Dim datediffValue As String = row("Datediff_end_date").ToString().Replace(",", "") ' ตัดตัวแบ่งหลักพัน
        Dim statusText As String = row("PJ_Status").ToString()

        ' แปลงค่า Datediff เป็นตัวเลข (กรณีเป็นวันบวก/ลบ)
        Dim daysValue As Integer
        Integer.TryParse(datediffValue, daysValue)

        Select Case e.Column.FieldName
            Case "end_dateTH"
                ' ✅ กำหนดสีพื้นหลังเมื่อ Datediff ≤ 2 และสถานะไม่ใช่ "ดำเนินการสำเร็จ"
                If Not statusText = "ดำเนินการสำเร็จ" Then
                    ' Applies only to projects not completed: 1 or fewer remaining days, negatives
                    ' included, gives OrangeRed, exactly 2 gives Yellow, and more leaves the
                    ' default color.
                    If daysValue <= 1 Then
                        e.Appearance.BackColor = Color.OrangeRed
                    ElseIf daysValue <= 2 Then
                        e.Appearance.BackColor = Color.Yellow
                    End If
                End If



            Case "Datediff_end_date"
                ' ✅ เปลี่ยนสีตัวหนังสือของวันสิ้นสุด
                e.Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold)

            Case "PJ_Status"
                ' ✅ ถ้าสถานะเป็น "ดำเนินการสำเร็จ" → เปลี่ยนสีพื้นหลัง
                If statusText = "ดำเนินการสำเร็จ" Then
                    e.Appearance.BackColor = Color.LightGreen ' 🟢 สีเขียวอ่อน
                End If


            ' When not completed this column holds the status text from the SQL CASE, so it is
            ' dimmed.
            Case "PJ_Date_SuccessTH"
                ' ✅ เปลี่ยนสีตัวหนังสือของวันที่ดำเนินการสำเร็จ
                If statusText <> "ดำเนินการสำเร็จ" Then
                    e.Appearance.ForeColor = Color.LightGray
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Numbers follow ListSourceRowIndex, the row's position in the bound DataTable, so under
    ''' category grouping they follow the SQL name order rather than the order rows appear on
    ''' screen.
    ''' </summary>
    Private Sub gridView_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            ' ✅ คำนวณลำดับตามช่วงหน้าปัจจุบัน
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Takes the project from the focused row rather than from the button that raised the event,
    ''' and opens the project menu at the mouse position; negative handles, which DevExpress uses
    ''' for group rows, are ignored.
    ''' </summary>
    Private Sub BtnEdit_Click(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowHandle As Integer = gridView.FocusedRowHandle

        If rowHandle >= 0 Then ' ✅ ป้องกัน rowHandle ติดลบ
            projectId = gridView.GetRowCellValue(rowHandle, "PJ_ID").ToString()
            Dim mousePos As New Point(Control.MousePosition.X, Control.MousePosition.Y)
            If projectId <> "" Then
                ' ✅ แสดง ContextMenu ใกล้เคียงกับเมาส์
                ContextMenuStrip1_project.Show(mousePos)

            End If
        End If
    End Sub
    ''' <summary>
    ''' A data row click selects its project, resets the phase status and search filters, and
    ''' reloads the phase chart with no search text.
    ''' </summary>
    Private Sub GridView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowIndex As Integer = e.RowHandle

        If rowIndex >= 0 Then
            ' ✅ ดึง project_id ของแถวที่คลิก
            projectId = CStr(gridView.GetRowCellValue(rowIndex, "PJ_ID"))

            ComboStatus_phase.Text = "ทั้งหมด"
            SearchControl2.Text = ""

            ' ✅ โหลดข้อมูล phase ของ project_id ที่เลือก
            Getdata_project_phase(projectId)

        End If
    End Sub

    Private Sub ComboStatus_phase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStatus_phase.SelectedIndexChanged
        ' Phase filters reload using the project already held in projectId, so they only narrow a
        ' chart after a project row was clicked.
        Getdata_project_phase(projectId, M_gn.CleanTextinput(SearchControl2.Text))

    End Sub
    Private Sub SearchControl2_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl2.KeyUp
        M_gn.StartDelayedAction("frm_plan_project_gantt_chart_SearchControl2", 1500, Sub() Getdata_project_phase(projectId, M_gn.CleanTextinput(SearchControl2.Text))) ' ✅ ปลอดภัย
    End Sub

    Private Sub SearchControl2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl2.ButtonClick
        Getdata_project_phase(projectId, M_gn.CleanTextinput(SearchControl2.Text))
    End Sub
    ''' <summary>
    ''' Loads the phases of one project filtered by text and phase status, then rebuilds
    ''' DataGridView1: AddDateColumns lays out fixed and time columns and one Display method writes
    ''' a row per phase. With no rows only the rows are cleared, and the columns of the previous
    ''' chart remain.
    ''' </summary>
    Friend Sub Getdata_project_phase(projectId As String, Optional SearchText As String = Nothing)
        Cursor.Current = Cursors.WaitCursor

        ' The project filter leads the WHERE clause, so the search and status pieces begin with
        ' AND; searchQuery starts with a space to keep the keywords apart.
        Dim WherePJ As String = "project_id='" & Replace(projectId, "'", "''") & "'"

        'search 
        Dim searchQuery As String = ""
        If Not String.IsNullOrEmpty(SearchText) Then
            searchQuery = " AND (phase_name LIKE '%" & SearchText.Replace("'", "''") & "%' OR description LIKE '%" & SearchText.Replace("'", "''") & "%')"
        End If

        Dim StatusPh As String = ""
        If Not String.IsNullOrEmpty(ComboStatus_phase.Text) AndAlso ComboStatus_phase.Text <> "ทั้งหมด" Then
            StatusPh = "AND status ='" & ComboStatus_phase.Text.Replace("'", "''") & "'"
        End If

        ' MIN and MAX OVER() are computed over the filtered result, so every row carries the same
        ' chart range, and that range narrows when the status or search filter drops phases.
        M_cd.Sql = String.Format("SELECT TOP(1000)
	        phase_id,
			project_id,
			phase_name,
			start_date,
			end_date,
            date_success,
			description,
			MIN(start_date) OVER() AS min_start_date,
            MAX(end_date) OVER() AS max_end_date,
			FORMAT(
                    CASE 
                        WHEN status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, date_success, end_date) 
                        ELSE DATEDIFF(DAY, GETDATE(), end_date)
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
					CASE 
						WHEN status = 'ดำเนินการสำเร็จ' THEN FORMAT(Date_Success, 'dd MMM yy', 'TH') 
						ELSE status  
					END AS Date_SuccessTH, 
            status
        FROM tbl_plan_project_phase 
        WHERE {0} {1} {2} 
        ORDER BY start_date,phase_name ASC",
        WherePJ, searchQuery, StatusPh)

        Dim dt As DataTable = M_cd.cmd_excutedatatable()

        With DataGridView1
            .Rows.Clear()
            ' .Columns.Clear() จะทำใน AddDateColumns

            If dt.Rows.Count > 0 Then
                ' Row 0 is enough because the window functions give every row the same range.
                Dim minStartDate As Date = CDate(dt.Rows(0)("min_start_date"))
                Dim maxEndDate As Date = CDate(dt.Rows(0)("max_end_date"))
                ' Example: 1 Mar to 25 Mar is 24 days, daily scale; 1 Mar to 20 Jul is 141 days,
                ' monthly; more than 365 days, yearly. AddDateColumns repeats this test on the
                ' same two dates, so the columns built and the Display method chosen always agree.
                Dim diffDays As Integer = (maxEndDate - minStartDate).Days
                ' Index 8 is the first time column: the button column plus seven fixed columns
                ' built in AddDateColumns take indexes 0 to 7.
                Dim columnIndex_color As Integer = 8

                AddDateColumns(minStartDate, maxEndDate, columnIndex_color)

                If diffDays <= 31 Then
                    DisplayDailyColumns(dt, columnIndex_color)
                ElseIf diffDays <= 365 Then
                    DisplayMonthlyColumns(dt, columnIndex_color)
                Else
                    DisplayYearlyColumns(dt, columnIndex_color)
                End If
            End If
        End With
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Daily view: writes the seven fixed cells, puts gray day numbers in every day column, then
    ''' replaces the cells of the phase's days with blue link cells, turning them yellow or red by
    ''' the due rules and green on the success day.
    ''' </summary>
    Private Sub DisplayDailyColumns(dt As DataTable, columnIndex_color As Integer)
        Dim dgv = DataGridView1
        ' เพิ่มแถวใน DataGridView1
        For i As Integer = 0 To dt.Rows.Count - 1
            dgv.Rows.Add()
            dgv.Rows(i).Height = 23 ' ความสูงของแถว
            ' Cell indexes 1 to 7 match the fixed columns from AddDateColumns; index 2 is the
            ' hidden phase_id that DataGridView1_CellClick reads back.
            dgv.Rows(i).Cells(1).Value = i + 1
            dgv.Rows(i).Cells(2).Value = CStr(dt.Rows(i)("phase_id").ToString)
            dgv.Rows(i).Cells(3).Value = CStr(dt.Rows(i)("phase_name").ToString)
            dgv.Rows(i).Cells(4).Value = CStr(dt.Rows(i)("description").ToString)
            dgv.Rows(i).Cells(5).Value = M_gn.FormatDateTH(CDate(dt.Rows(i)("start_date").ToString)) & " - " & M_gn.FormatDateTH(CDate(dt.Rows(i)("end_date").ToString))
            dgv.Rows(i).Cells(6).Value = CStr(dt.Rows(i)("Datediff_end_date").ToString)
            dgv.Rows(i).Cells(7).Value = CStr(dt.Rows(i)("Date_SuccessTH").ToString)
            ' For phases not completed this cell holds the status text instead of a success date,
            ' so it is grayed.
            If dt.Rows(i)("status").ToString <> "ดำเนินการสำเร็จ" Then dgv.Rows(i).Cells(7).Style.ForeColor = Color.Gray

            ' ดึงวันที่เริ่มต้นและสิ้นสุดของกิจกรรม
            Dim startDate As Date = Convert.ToDateTime(dt.Rows(i)("start_date"))
            Dim endDate As Date = Convert.ToDateTime(dt.Rows(i)("end_date"))
            Dim successDate As Date = Convert.ToDateTime(dt.Rows(i)("date_success"))

            ' Loop เพื่อระบายสีพื้นหลังในเซลล์วันที่
            Dim currentDate As Date = startDate
            ' Gray placeholders 1, 2, 3 and so on, one per column; the day columns always begin at
            ' day 1 of the shown month, so each number equals its day of the month.
            For dayIndex As Integer = columnIndex_color To dgv.Columns.Count - 1
                ' ใส่เลขวัน
                dgv.Rows(i).Cells(dayIndex).Value = dayIndex - columnIndex_color + 1
                dgv.Rows(i).Cells(dayIndex).Style.ForeColor = Color.Gray
            Next
            ' Only the same-month case inside the shown month draws the whole span. Any other
            ' phase falls to the Else branch, which draws only its days inside the single month
            ' of day columns.
            Dim shownMonth As Integer = Convert.ToDateTime(dt.Rows(i)("min_start_date")).Month
            If startDate.Month = shownMonth AndAlso startDate.Month = endDate.Month Then
                ' Each day maps to column Day + 7: with time columns starting at 8, the 15th lands
                ' in index 22. The bounds check keeps the index inside the day columns.
                While currentDate <= endDate
                    ' คำนวณ index ของคอลัมน์สำหรับวันที่ปัจจุบัน
                    Dim dateColumnIndex As Integer = currentDate.Day + columnIndex_color - 1

                    ' ตรวจสอบว่า index ของคอลัมน์อยู่ในช่วงของคอลัมน์วันที่ (Day คอลัมน์)
                    ' และไม่เกินขอบเขตของ DataGridView
                    If dateColumnIndex >= columnIndex_color And dateColumnIndex < dgv.Columns.Count Then
                        ' Link Day
                        Dim cell_link_day = New DataGridViewLinkCell() With {
                            .Value = currentDate.Day.ToString(),
                            .LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline,
                            .LinkColor = System.Drawing.Color.Black,
                            .VisitedLinkColor = System.Drawing.Color.Black
                        }
                        ' ใส่เลขวัน
                        dgv.Rows(i).Cells(dateColumnIndex) = cell_link_day : If dgv.Rows(i).Cells.Count > dgv.Rows(i).DataGridView.ColumnCount Then dgv.Rows(i).Cells.RemoveAt(dateColumnIndex + 1)
                        ' ระบายสีพื้นหลัง
                        dgv.Rows(i).Cells(dateColumnIndex).Style.BackColor = Color.FromArgb(128, 179, 255)


                        ' diffday is the end date minus today in whole days. Example: an end two
                        ' days ahead gives 2, so span cells from today to today+2 turn yellow; an
                        ' end today or earlier turns only the end date cell red, and only while
                        ' the phase is not completed. Larger values keep the blue.
                        Dim diffday As Integer = (endDate - Today).Days
                        Select Case diffday
                            Case 1, 2
                                ' ถ้าอยู่ในช่วงระหว่างวันนี้และวันนี้ + 2 วัน → เหลือง
                                If currentDate >= Today AndAlso currentDate <= Today.AddDays(2) Then
                                    dgv.Rows(i).Cells(dateColumnIndex).Style.BackColor = Color.Yellow
                                End If

                            Case Is <= 0
                                ' 🔴 ถ้าเลยวันไปแล้ว → แดง
                                If currentDate = endDate AndAlso dt.Rows(i)("status").ToString <> "ดำเนินการสำเร็จ" Then
                                    dgv.Rows(i).Cells(dateColumnIndex).Style.BackColor = Color.Red
                                End If

                        End Select


                    End If

                    ' ไปวันถัดไป
                    currentDate = currentDate.AddDays(1)
                End While

                'ระบายสี date Success 
                If (CStr(dt.Rows(i)("status").ToString()) = "ดำเนินการสำเร็จ") Then
                    ' คำนวณ index ของคอลัมน์สำหรับวันที่ปัจจุบัน
                    Dim dateColumnIndex As Integer = successDate.Day + columnIndex_color - 1
                    ' The success column comes from the day of the month alone, and it is painted
                    ' green only when that index lies inside the day columns.
                    If dateColumnIndex >= columnIndex_color And dateColumnIndex < dgv.Columns.Count Then
                        dgv.Rows(i).Cells(dateColumnIndex).Style.BackColor = Color.FromArgb(0, 230, 0)
                    End If
                End If
            Else
                ' This branch paints blue only; the yellow, red and green rules above are not
                ' applied here. A phase whose first day is in an earlier month stops at once,
                ' since that day fails the month test.
                While currentDate.Month = shownMonth AndAlso currentDate <= endDate
                    ' คำนวณ index ของคอลัมน์สำหรับวันที่ปัจจุบัน
                    Dim dateColumnIndex As Integer = currentDate.Day + columnIndex_color - 1

                    ' ตรวจสอบว่า index ของคอลัมน์อยู่ในช่วงของคอลัมน์วันที่ (Day คอลัมน์)
                    ' และไม่เกินขอบเขตของ DataGridView
                    If dateColumnIndex >= columnIndex_color And dateColumnIndex < dgv.Columns.Count Then
                        ' Link Day
                        Dim cell_link_day = New DataGridViewLinkCell() With {
                            .Value = currentDate.Day.ToString(),
                            .LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline,
                            .LinkColor = System.Drawing.Color.Black,
                            .VisitedLinkColor = System.Drawing.Color.Black
                        }
                        ' ใส่เลขวัน
                        dgv.Rows(i).Cells(dateColumnIndex) = cell_link_day : If dgv.Rows(i).Cells.Count > dgv.Rows(i).DataGridView.ColumnCount Then dgv.Rows(i).Cells.RemoveAt(dateColumnIndex + 1)
                        ' ระบายสีพื้นหลัง
                        dgv.Rows(i).Cells(dateColumnIndex).Style.BackColor = Color.FromArgb(128, 179, 255)
                    End If
                    ' ไปวันถัดไป
                    currentDate = currentDate.AddDays(1)
                End While
            End If
        Next
        dgv = Nothing
    End Sub
    ''' <summary>
    ''' Monthly view: month columns run from January of the first year to December of the last and
    ''' are named Month plus two digits, so each column's year is rebuilt from its offset to the
    ''' first time column.
    ''' </summary>
    Private Sub DisplayMonthlyColumns(dt As DataTable, columnIndex_color As Integer)
        Dim dgv = DataGridView1

        ' เพิ่มแถวใน DataGridView1
        For i As Integer = 0 To dt.Rows.Count - 1
            dgv.Rows.Add()
            dgv.Rows(i).Height = 23 ' ความสูงของแถว
            dgv.Rows(i).Cells(1).Value = i + 1
            dgv.Rows(i).Cells(2).Value = CStr(dt.Rows(i)("phase_id").ToString)
            dgv.Rows(i).Cells(3).Value = CStr(dt.Rows(i)("phase_name").ToString)
            dgv.Rows(i).Cells(4).Value = CStr(dt.Rows(i)("description").ToString)
            dgv.Rows(i).Cells(5).Value = M_gn.FormatDateTH(CDate(dt.Rows(i)("start_date").ToString)) & " - " & M_gn.FormatDateTH(CDate(dt.Rows(i)("end_date").ToString))
            dgv.Rows(i).Cells(6).Value = CStr(dt.Rows(i)("Datediff_end_date").ToString)
            dgv.Rows(i).Cells(7).Value = CStr(dt.Rows(i)("Date_SuccessTH").ToString)
            If dt.Rows(i)("status").ToString <> "ดำเนินการสำเร็จ" Then dgv.Rows(i).Cells(7).Style.ForeColor = Color.Gray

            ' ดึงวันที่เริ่มต้นและสิ้นสุดของกิจกรรม
            Dim startDate As Date = Convert.ToDateTime(dt.Rows(i)("start_date"))
            Dim endDate As Date = Convert.ToDateTime(dt.Rows(i)("end_date"))
            Dim successDate As Date = Convert.ToDateTime(dt.Rows(i)("date_success"))

            ' Loop เพื่อระบายสีพื้นหลัง day สำหรับเดือนที่อยู่ในช่วงของกิจกรรม
            Dim currentDate As Date = startDate
            ' ระบายสีเลขวันเป็นสี gray ทั้งเดือน
            For Each col As DataGridViewColumn In Me.DataGridView1.Columns
                If col.Index >= columnIndex_color Then
                    ' แยกชื่อ column ออกมา เช่น "Month02" → 2
                    Dim colMonth As Integer = Integer.Parse(col.Name.Replace("Month", ""))

                    ' 🎯 แปลงเลขเดือน "02" เป็นวันสุดท้ายของเดือน
                    Dim year As Integer = Convert.ToDateTime(dt.Rows(0)("min_start_date")).Year + (col.Index - columnIndex_color) \ 12
                    Dim MonthDayEnd = New DateTime(year, colMonth, 1).AddMonths(1).AddDays(-1)
                    ' The gray placeholder is the month's last day, e.g. February shows 29 when
                    ' the column's year is 2024.
                    Me.DataGridView1.Rows(i).Cells(col.Index).Value = MonthDayEnd.ToString("dd")
                    Me.DataGridView1.Rows(i).Cells(col.Index).Style.ForeColor = Color.Gray
                End If
            Next

            ' ------------------------------------------
            While currentDate <= endDate
                ' 🎯 loop หา column เดือนที่ match กับ currentDate
                For Each col As DataGridViewColumn In Me.DataGridView1.Columns
                    ' For each phase day the scan stops at the month column holding that day, so
                    ' the walk costs about the number of days times the number of columns.
                    If col.Index >= columnIndex_color Then
                        ' แยกชื่อ column ออกมา เช่น "Month02" → 2
                        Dim colMonth As Integer = Integer.Parse(col.Name.Replace("Month", ""))

                        ' 🎯 แปลงเลขเดือน "02" เป็นวันสุดท้ายของเดือน
                        Dim year As Integer = Convert.ToDateTime(dt.Rows(0)("min_start_date")).Year + (col.Index - columnIndex_color) \ 12
                        Dim firstDay = New DateTime(year, colMonth, 1) ' วันแรก "01"
                        Dim lastDay = firstDay.AddMonths(1).AddDays(-1)

                        ' 🎯 ถ้า currentDate อยู่ในเดือนนี้ → ระบายสี
                        If currentDate >= firstDay AndAlso currentDate <= lastDay Then
                            ' Link Day
                            Dim cell_link_day = New DataGridViewLinkCell() With {
                                .Value = currentDate.ToString("dd"),
                                .LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline,
                                .LinkColor = System.Drawing.Color.Black,
                                .VisitedLinkColor = System.Drawing.Color.Black
                            }
                            ' ใส่เลขวัน
                            Me.DataGridView1.Rows(i).Cells(col.Index) = cell_link_day : If Me.DataGridView1.Rows(i).Cells.Count > Me.DataGridView1.Rows(i).DataGridView.ColumnCount Then Me.DataGridView1.Rows(i).Cells.RemoveAt(col.Index + 1)

                            ' 🎯 ถ้าเป็นเดือนที่ date_success อยู่ → สีเขียว
                            If dt.Rows(i)("status").ToString = "ดำเนินการสำเร็จ" AndAlso successDate >= firstDay AndAlso successDate <= lastDay Then
                                Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.FromArgb(0, 230, 0)
                            Else
                                ' 🎯 ไม่ใช่ succcess → สีฟ้า
                                Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.FromArgb(128, 179, 255)

                                ' Every day of a month replaces the same cell with a new link cell
                                ' showing its day, so the cell ends with the last span day of that
                                ' month and the color set for it. Due rules match the daily view;
                                ' diffday < 1 is the same test as the daily <= 0.
                                Dim diffday As Integer = (endDate - Today).Days
                                Select Case diffday
                                    Case 1, 2
                                        ' 🎯 ถ้า endDate อยู่ในช่วงวันนี้ → วันนี้+2 → สีเหลือง
                                        If currentDate >= Today AndAlso currentDate <= Today.AddDays(2) Then
                                            Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.Yellow
                                        End If

                                    Case Is < 1
                                        ' 🎯 ถ้าวันนี้เลย endDate แล้ว → สีแดง
                                        If currentDate = endDate AndAlso dt.Rows(i)("status").ToString <> "ดำเนินการสำเร็จ" Then
                                            Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.Red
                                        End If
                                End Select
                            End If

                            ' parrent ไป day ต่อไป 
                            Exit For
                        End If

                    End If
                Next
                ' ไปวันถัดไป
                currentDate = currentDate.AddDays(1)
            End While


            'ระบายสี date Success 
            ' parrent ไปหาเดือนตรงกับ success
            If (CStr(dt.Rows(i)("status").ToString()) = "ดำเนินการสำเร็จ") Then
                ' 🎯 loop หาเดือนตรงกับ successDate
                For Each col As DataGridViewColumn In Me.DataGridView1.Columns
                    If col.Index >= columnIndex_color Then
                        ' เช็คค่า column ชื่อ Month02 → ดึงเลข 02
                        Dim colMonth As Integer = Integer.Parse(col.Name.Replace("Month", ""))
                        ' Second pass for completed phases: paints the success month green even
                        ' when the success date lies outside the phase's own span, as long as a
                        ' column for that month exists.
                        Dim year As Integer = Convert.ToDateTime(dt.Rows(0)("min_start_date")).Year + (col.Index - columnIndex_color) \ 12

                        ' 🎯 วันแรกของเดือน
                        Dim firstDay = New DateTime(year, colMonth, 1)

                        Dim lastDay = firstDay.AddMonths(1).AddDays(-1)

                        ' 🎯 เช็คว่า successDate อยู่ในเดือนนี้มั้ย
                        If successDate >= firstDay AndAlso successDate <= lastDay Then
                            Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.FromArgb(0, 230, 0)
                            ' 🎯 เจอเดือนที่ตรง → ระบายสีแล้ว → Exit For
                            Exit For
                        End If
                    End If
                Next
            End If
        Next
        dgv = Nothing
    End Sub
    ''' <summary>
    ''' Yearly view: one column per year with a spare year on each side, and placeholders showing
    ''' the last day of each year as dd/MM/yy, e.g. 31/12/24.
    ''' </summary>
    Private Sub DisplayYearlyColumns(dt As DataTable, columnIndex_color As Integer)
        Dim dgv = DataGridView1

        ' เพิ่มแถวใน DataGridView1
        For i As Integer = 0 To dt.Rows.Count - 1
            dgv.Rows.Add()
            dgv.Rows(i).Height = 23 ' ความสูงของแถว
            dgv.Rows(i).Cells(1).Value = i + 1
            dgv.Rows(i).Cells(2).Value = CStr(dt.Rows(i)("phase_id").ToString)
            dgv.Rows(i).Cells(3).Value = CStr(dt.Rows(i)("phase_name").ToString)
            dgv.Rows(i).Cells(4).Value = CStr(dt.Rows(i)("description").ToString)
            dgv.Rows(i).Cells(5).Value = M_gn.FormatDateTH(CDate(dt.Rows(i)("start_date").ToString)) & " - " & M_gn.FormatDateTH(CDate(dt.Rows(i)("end_date").ToString))
            dgv.Rows(i).Cells(6).Value = CStr(dt.Rows(i)("Datediff_end_date").ToString)
            dgv.Rows(i).Cells(7).Value = CStr(dt.Rows(i)("Date_SuccessTH").ToString)
            If dt.Rows(i)("status").ToString <> "ดำเนินการสำเร็จ" Then dgv.Rows(i).Cells(7).Style.ForeColor = Color.Gray

            ' ดึงวันที่เริ่มต้นและสิ้นสุดของกิจกรรม
            Dim startDate As Date = Convert.ToDateTime(dt.Rows(i)("start_date"))
            Dim endDate As Date = Convert.ToDateTime(dt.Rows(i)("end_date"))
            Dim successDate As Date = Convert.ToDateTime(dt.Rows(i)("date_success"))

            ' Loop เพื่อระบายสีพื้นหลังในเซลล์ year

            Dim currentDate As Date = startDate ' วันที่ปัจจุบัน = วันแรกของกิจกรรม
            ' ระบายสีเลขวันเป็นสี gray ทั้งปี
            For Each col As DataGridViewColumn In Me.DataGridView1.Columns
                If col.Index >= columnIndex_color Then
                    ' แยกชื่อ column ออกมา เช่น "Year2024" → 2024
                    Dim colYear As Integer = Integer.Parse(col.Name.Replace("Year", ""))

                    ' 🎯 วันสุดท้ายของปี
                    Dim YearDayEnd = New DateTime(colYear, 1, 1).AddYears(1).AddDays(-1)
                    Me.DataGridView1.Rows(i).Cells(col.Index).Value = YearDayEnd.ToString("dd/MM/yy")
                    Me.DataGridView1.Rows(i).Cells(col.Index).Style.ForeColor = Color.Gray

                End If
            Next

            ' Walks the phase day by day; each day finds its year column and replaces the cell, so
            ' the cell ends showing the last span day in that year with only the color set for
            ' that day. Green stays only when the success date is that last day, and red only on
            ' the end date.
            While currentDate <= endDate ' จนกว่าจะถึงวันสุดท้ายของกิจกรรม

                ' 🎯 loop หาคอลัมน์ปีที่ตรงกับ currentDate
                For Each col As DataGridViewColumn In Me.DataGridView1.Columns
                    If col.Index >= columnIndex_color Then
                        ' แยกชื่อ column ออกมา เช่น "Year2024" → 2024
                        Dim colYear As Integer = Integer.Parse(col.Name.Replace("Year", ""))

                        ' 🎯 วันแรกและวันสุดท้ายของปี
                        Dim firstDay = New DateTime(colYear, 1, 1)
                        Dim lastDay = firstDay.AddYears(1).AddDays(-1)

                        ' 🎯 เช็คว่า currentDate อยู่ในปีนี้มั้ย
                        If currentDate >= firstDay AndAlso currentDate <= lastDay Then

                            ' Link Day
                            Dim cell_link_day = New DataGridViewLinkCell() With {
                                .Value = (currentDate.ToString("dd/MM/yy")),
                                .LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline,
                                .LinkColor = System.Drawing.Color.Black,
                                .VisitedLinkColor = System.Drawing.Color.Black
                            }
                            Me.DataGridView1.Rows(i).Cells(col.Index) = cell_link_day : If Me.DataGridView1.Rows(i).Cells.Count > Me.DataGridView1.Rows(i).DataGridView.ColumnCount Then Me.DataGridView1.Rows(i).Cells.RemoveAt(col.Index + 1)
                            ' ***ระบายสี Day

                            ' ✅ ตรวจสอบสถานะ "ดำเนินการสำเร็จ" และ currentDate == date_success → สี 00E600
                            If dt.Rows(i)("status").ToString = "ดำเนินการสำเร็จ" AndAlso currentDate = successDate Then
                                Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.FromArgb(0, 230, 0) ' สีเขียว (RGB: 0,230,0)
                            Else
                                Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีฟ้า

                                Dim diffday As Integer = (endDate - Today).Days
                                Select Case diffday
                                    Case 1, 2
                                        ' 🎯 ถ้า endDate อยู่ในช่วงวันนี้ → วันนี้+2 → สีเหลือง
                                        If currentDate >= Today AndAlso currentDate <= Today.AddDays(2) Then
                                            Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.Yellow
                                        End If

                                    Case Is < 1
                                        ' 🎯 ถ้าวันนี้เลย endDate แล้ว → สีแดง
                                        If currentDate = endDate AndAlso dt.Rows(i)("status").ToString <> "ดำเนินการสำเร็จ" Then
                                            Me.DataGridView1.Rows(i).Cells(col.Index).Style.BackColor = Color.Red
                                        End If
                                End Select
                            End If

                            Exit For
                        End If
                    End If
                Next
                ' 🎯 ไปวันถัดไป
                currentDate = currentDate.AddDays(1)
            End While
        Next

        dgv = Nothing
    End Sub

    ''' <summary>
    ''' Clears every column and rebuilds the chart frame: the "..." button column, seven fixed
    ''' columns, then time columns at the scale picked by the same 31 and 365 day limits as
    ''' Getdata_project_phase.
    ''' </summary>
    Private Sub AddDateColumns(startDate As Date, endDate As Date, columnIndex_color As Integer)
        With DataGridView1
            .Columns.Clear()

            .EnableHeadersVisualStyles = False

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Dim btnColumn As New DataGridViewButtonColumn()
            ' DataGridView1_CellClick finds this column by its header text "..." to open the phase
            ' menu.
            btnColumn.Name = "..."
            btnColumn.HeaderText = "..."
            btnColumn.Text = "..."
            btnColumn.UseColumnTextForButtonValue = True
            btnColumn.Width = 40
            .Columns.Add(btnColumn)

            ' เพิ่มคอลัมน์คงที่
            .Columns.Add("ลำดับ", "ลำดับ")
            ' phase_id is hidden but holds the key that the click handler reads from cell 2.
            .Columns.Add("phase_id", "phase_id")
            .Columns.Add("หัวข้อแผนงาน", "หัวข้อแผนงาน")
            .Columns.Add("รายละเอียดดำเนินการ", "รายละเอียดดำเนินการ")
            .Columns.Add("วันเริ่ม - วันสิ้นสุด", "วันเริ่ม - วันสิ้นสุด")
            .Columns.Add("วันคงเหลือ", "วันคงเหลือ")
            .Columns.Add("วันสำเร็จ", "วันสำเร็จ")

            ' ตั้งค่าความกว้างคอลัมน์
            .Columns(1).Width = 40
            .Columns(2).Visible = False
            .Columns(3).Width = 300
            .Columns(4).Visible = False
            .Columns(5).Width = 160
            .Columns(6).Width = 80
            .Columns(7).Width = 80

            ' *** จัดแนวกึ่งกลางสำหรับคอลัมน์ ลำดับ และ วันคงเหลือ ***
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' ลำดับ
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' วันคงเหลือ
            .Columns(6).DefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold) ' วันคงเหลือ
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' วันสำเร็จ

            ' แช่แข็งคอลัมน์ก่อนคอลัมน์วันที่
            For i As Integer = 0 To columnIndex_color - 1
                ' Freezing the first columnIndex_color columns keeps the button and fixed columns
                ' in view while the time columns scroll; it expects that count to equal the eight
                ' columns added above.
                .Columns(i).Frozen = True
            Next
        End With

        ' คำนวณจำนวนวันทั้งหมด
        Dim diffDays As Integer = (endDate - startDate).Days

        ' เช็คเงื่อนไขก่อนหา คำนวณหาของแต่ละ gentchart
        Dim startOfMonth As Date = M_gn.GetFirstDayOfMonth(startDate)   ' เอาหาอันแรกก่อน

        ' Daily columns cover the whole calendar month of the range start, from its first to its
        ' last day, whatever the range end.
        Dim endOfMonth As Date = M_gn.GetLastDayOfMonth(startDate)     ' เอาหาอันสุดท้ายก่อน

        Dim today As Date = Date.Today ' เอาเช็กว่าเป็นวันนี้ก่อน

        If diffDays <= 31 Then ' แผนภูมิราย day
            ' Loop เพื่อเพิ่มคอลัมน์ของแต่ละวัน
            While startOfMonth <= endOfMonth
                Dim DayThai As String = GetThaiDayShortName(startOfMonth.DayOfWeek)
                Dim headerText As String = DayThai & "." & startOfMonth.ToString("dd MMM")

                ' Names are Day plus MMdd, and headers join the short weekday from
                ' GetThaiDayShortName with the date; today's header turns yellow.
                Dim col As New DataGridViewTextBoxColumn() With {
                    .Name = "Day" & startOfMonth.ToString("MMdd"),
                    .HeaderText = headerText,
                    .Width = 40,
                .DefaultCellStyle = New DataGridViewCellStyle() With {
                        .Alignment = DataGridViewContentAlignment.MiddleCenter ' *** จัดกึ่งกลางสำหรับคอลัมน์วัน ***
                    }
                }
                col.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter ' *** จัดกึ่งกลางหัวข้อคอลัมน์วัน ***
                Me.DataGridView1.Columns.Add(col)

                ' เช็คเงื่อนไขถ้าวันที่ตรงกับวันนี้ให้เปลียนสีพื้นหลัง column
                If startOfMonth = today Then
                    col.HeaderCell.Style.BackColor = Color.Yellow
                    col.HeaderCell.Style.ForeColor = Color.Black
                End If

                ' ไปวันถัดไป
                startOfMonth = startOfMonth.AddDays(1)
            End While
        ElseIf diffDays <= 365 Then ' แผนภูมิราย month
            ' Months run from January of the start year to December of the end year, so the range
            ' sits inside whole years; DisplayMonthlyColumns relies on this to derive each
            ' column's year.
            Dim startMonth As New Date(startDate.Year, 1, 1) ' เดือนแรก
            Dim endMonth As New Date(endDate.Year, 12, 1)


            While startMonth <= endMonth
                Dim endOfMonth_loop As Date = startMonth.AddMonths(1).AddDays(-1)
                ' The month end is capped at the range end, so a today that falls after
                ' maxEndDate, in its own month or later, gives no yellow header.
                If endOfMonth_loop > endDate Then endOfMonth_loop = endDate

                Dim headerText As String = startMonth.ToString("MMM yy")

                Dim col As New DataGridViewTextBoxColumn() With {
                    .Name = "Month" & startMonth.ToString("MM"),
                    .HeaderText = headerText,
                    .Width = 80,
                    .DefaultCellStyle = New DataGridViewCellStyle() With {
                        .Alignment = DataGridViewContentAlignment.MiddleCenter ' *** จัดกึ่งกลางสำหรับคอลัมน์เดือน ***
                    }
                }
                col.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter ' *** จัดกึ่งกลางหัวข้อคอลัมน์เดือน ***
                Me.DataGridView1.Columns.Add(col)

                ' เช็คเงื่อนไขถ้าเดือนตรงกับเดือนนี้ให้เปลียนสีพื้นหลัง column
                If today >= startMonth AndAlso today <= endOfMonth_loop Then
                    col.HeaderCell.Style.BackColor = Color.Yellow
                    col.HeaderCell.Style.ForeColor = Color.Black
                End If

                startMonth = startMonth.AddMonths(1)
            End While
        Else ' แผนภูมิราย year
            ' Years run from one before the start to one after the end, e.g. 2023 to 2026 for a
            ' 2024 to 2025 range. The header shows year + 543 (2024 gives 2567), while the name
            ' keeps the plain year that DisplayYearlyColumns parses back.
            For year As Integer = startDate.Year - 1 To endDate.Year + 1
                Dim headerText As String = "ปี " & (year + 543).ToString("####")
                Dim col As New DataGridViewTextBoxColumn() With {
                    .Name = "Year" & year.ToString,
                    .HeaderText = headerText,
                    .Width = 80,
                    .DefaultCellStyle = New DataGridViewCellStyle() With {
                        .Alignment = DataGridViewContentAlignment.MiddleCenter ' *** จัดกึ่งกลางสำหรับคอลัมน์ปี ***
                    }
                }
                col.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter ' *** จัดกึ่งกลางหัวข้อคอลัมน์ปี ***
                Me.DataGridView1.Columns.Add(col)

                ' เช็คเงื่อนไขถ้าปีตรงกับปีนี้ให้เปลียนสีพื้นหลัง column
                If today.Year = year Then
                    col.HeaderCell.Style.BackColor = Color.Yellow
                    col.HeaderCell.Style.ForeColor = Color.Black
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps each DayOfWeek to the short label used in daily headers; any other value gives an empty
    ''' label.
    ''' </summary>
    Private Function GetThaiDayShortName(dayValue As DayOfWeek) As String
        Select Case dayValue
            Case DayOfWeek.Sunday : Return "อา"
            Case DayOfWeek.Monday : Return "จ"
            Case DayOfWeek.Tuesday : Return "อ"
            Case DayOfWeek.Wednesday : Return "พ"
            Case DayOfWeek.Thursday : Return "พฤ"
            Case DayOfWeek.Friday : Return "ศ"
            Case DayOfWeek.Saturday : Return "ส"
            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' Opens the phase form in add mode for the selected project; a project row must have been
    ''' clicked first, a new phase may take only the first two status values, and GroupBox2_status
    ''' is disabled.
    ''' </summary>
    Private Sub Btn_ad_phase_Click(sender As Object, e As EventArgs) Handles Btn_ad_phase.Click
        If projectId = "" Then
            M_cd.msg_confirm("กรุณาคลิกเลือกรายชื่อโครงการ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' Re-reads the project so the form gets its stored id and name; when it is not found
            ' the form is not shown.
            M_cd.Sql = String.Format(" SELECT pj_Id, PJ_Name from TB_Project WHERE pj_Id = '" & Replace(projectId, "'", "''") & "'")
            Dim dt = M_cd.cmd_excutedatatable()

            If dt.Rows.Count > 0 Then
                With frm_plan_phase_ad
                    .clear_textbox()
                    .lbl_project_id.Text = dt.Rows(0)("pj_Id").ToString
                    .Lbl_Title.Text = "แผนงานดำเนินการ " & dt.Rows(0)("PJ_Name").ToString

                    .ComboBox_status.Properties.Items.Clear()
                    .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
                    .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
                    .ComboBox_status.Text = "รอดำเนินการ"

                    .GroupBox1.Enabled = True

                    .GroupBox2_status.Enabled = False
                    .ShowDialog()
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both items are reset to disabled with restricted labels on every opening, then enabled by
    ''' the current division and by permission chk_64, so role changes show up the next time the
    ''' menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_project_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1_project.Opening
        btn_plan_project_access.Text = "1. กำหนดสิทธิ์เข้าถึง(จำกัดสิทธิ์กรรมการบริหาร ผู้จัดการ Amin)"
        Btn_Edit_project.Text = "2. แก้ไขข้อมูลแผนโครงการ(จำกัดสิทธิ์)"
        btn_plan_project_access.Enabled = False
        Btn_Edit_project.Enabled = False
        If (M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้จัดการ") OrElse M_permiss.Division = "Admin" Then
            btn_plan_project_access.Enabled = True
            btn_plan_project_access.Text = "1. กำหนดสิทธิ์เข้าถึงโครงการ"
        End If
        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit_project.Enabled = True
            Btn_Edit_project.Text = "2. แก้ไขข้อมูลแผนโครงการ"
        End If
    End Sub
    Private Sub btn_plan_project_access_Click(sender As Object, e As EventArgs) Handles btn_plan_project_access.Click
        ' Opens the access form for projectId; nothing happens when the project is not found.
        M_cd.Sql = String.Format(" SELECT pj_Id, PJ_Name from TB_Project WHERE pj_Id = '" & Replace(projectId, "'", "''") & "'")
        Dim dt = M_cd.cmd_excutedatatable()

        If dt.Rows.Count > 0 Then
            With frm_plan_project_access
                .lbl_project_id.Text = dt.Rows(0)("pj_Id").ToString
                .Lbl_Title.Text = " " & dt.Rows(0)("PJ_Name").ToString
                .lbl_alert.Text = "เช็คบ็อกถูกเพื่อเปิดการเข้าถึง (" & dt.Rows(0)("PJ_Name").ToString & ")"
                .ShowDialog()
            End With
        End If
    End Sub
    Private Sub Btn_Edit_project_Click(sender As Object, e As EventArgs) Handles Btn_Edit_project.Click
        ' Datediff_end is the planned length from start to end, e.g. 1 Jan to 31 Jan gives 30,
        ' shown in Txt_Amont_Day.
        M_cd.Sql = String.Format(" SELECT 
                pj_Id,
		        PJ_Name,
		        PJ_Category,
		        PJ_Status,
		        PJ_Date_Start,
		        PJ_Date_End,
                DATEDIFF(DAY, PJ_Date_Start, PJ_Date_End) AS Datediff_end,
		        PJ_Date_Success
                from TB_Project 
            WHERE pj_Id = '" & Replace(projectId, "'", "''") & "'")
        Dim dt = M_cd.cmd_excutedatatable()

        If dt.Rows.Count > 0 Then
            With frm_plan_project_ad
                .lbl_project_id.Text = dt.Rows(0)("pj_Id").ToString

                ' The category list follows the same admin and non-admin split as
                ' GetComboCategory_project, without the no-filter entry.
                If isAdmin Then
                    M_cd.Sql = "SELECT Distinct TOP(500) PJ_Category FROM TB_Project ORDER BY PJ_Category"
                    M_cd.cmd_excuteComboBoxAndListBox(.Combo_category)

                Else
                    M_cd.Sql = "SELECT Distinct TOP(500) 
                    pj.PJ_Category
                    FROM tb_project pj 
                    INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
			        WHERE a.username='" & User_Permiss.Replace("'", "''") & "' ORDER BY pj.PJ_Category"
                    M_cd.cmd_excuteComboBoxAndListBox(.Combo_category)

                End If
                .Combo_category.Text = dt.Rows(0)("PJ_Category").ToString
                .Txt_project_name.Text = dt.Rows(0)("PJ_Name").ToString
                .DateTimePicker1_Start.Value = CDate(dt.Rows(0)("PJ_Date_Start").ToString)
                .DateTimePicker2_End.Value = CDate(dt.Rows(0)("PJ_Date_End").ToString)
                .Txt_Amont_Day.Text = dt.Rows(0)("Datediff_end").ToString
                .DateTimePicker3_Succes.Value = CDate(dt.Rows(0)("PJ_Date_Success").ToString)

                .ComboBox_status.Properties.Items.Clear()
                .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
                .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
                .ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")
                ' Editing offers all three status values, unlike the add path, which offers two.
                .ComboBox_status.Text = dt.Rows(0)("PJ_Status").ToString
                .Btn_Save.Text = "แก้ไขข้อมูล"
                .Btn_Save.ForeColor = Color.Red

                .ShowDialog()
            End With
        Else
            M_cd.msg_confirm("ไม่พบข้อมูล !", "แจ้งเตือน")
        End If
    End Sub
    ''' <summary>
    ''' Delete stays disabled with a restricted label unless permission chk_65 is held, checked on
    ''' every opening.
    ''' </summary>
    Private Sub ContextMenuStrip2_phase_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2_phase.Opening
        btn_delete_phase.Text = "2. ลบข้อมูล(จำกัดสิทธิ์)"
        btn_delete_phase.Enabled = False
        If M_permiss.HasPermission("chk_65") Then
            btn_delete_phase.Text = "2. ลบข้อมูล"
            btn_delete_phase.Enabled = True
        End If
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' phaseid is refreshed from hidden column 2 on every cell click before the column test. A
        ' header click gives RowIndex -1, the row lookup then throws, and the empty Catch absorbs
        ' that along with any other error.
        Try
            Dim gridView As DataGridView = DataGridView1
            Dim mousePos As New Point(Control.MousePosition.X, Control.MousePosition.Y)
            phaseid = CStr(gridView.Rows(e.RowIndex).Cells(2).Value)
            ' ✅ ตรวจสอบว่า Column ที่คลิกคือ "..."
            If gridView.Columns(e.ColumnIndex).HeaderText = "..." Then
                If phaseid <> "" Then
                    ' ✅ แสดง ContextMenu ใกล้เคียงกับเมาส์
                    ContextMenuStrip2_phase.Show(mousePos)
                End If
            End If

            ' ✅ เปิดหน้าจอแก้ไขถ้าเป็น "Link Cell"
            If e.ColumnIndex >= 5 AndAlso TypeOf gridView.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewLinkCell Then
                ' Link cells are only created in time columns for days drawn as part of a phase,
                ' so clicking such a day opens the phase editor.
                If phaseid <> "" Then
                    Open_edit_phase(phaseid)
                End If

            End If
            gridView = Nothing
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btn_edit_phase_Click(sender As Object, e As EventArgs) Handles btn_edit_phase.Click
        Open_edit_phase(phaseid)
    End Sub
    ''' <summary>
    ''' Loads one phase with its project name into frm_plan_phase_ad; Datediff_end is the planned
    ''' length from start to end. Without permission chk_64, GroupBox1 and the success date stay
    ''' locked, while GroupBox2_status is always enabled.
    ''' </summary>
    Private Sub Open_edit_phase(phaseid As String)
        If phaseid = "" Then
            M_cd.msg_confirm("ยังไม่พบรหัส phase id !", "แจ้งเตือน")
            Exit Sub
        Else
            M_cd.Sql = String.Format("Select	
            pj.PJ_Name,
	        p.phase_id,
			p.project_id,
	        p.phase_name,
	        p.description,
	        p.start_date,
	        p.end_date,
            DATEDIFF(DAY, p.start_date, p.end_date) AS Datediff_end,
	        p.date_success,
	        p.status
        from tbl_plan_project_phase p
		INNER JOIN TB_Project pj ON p.project_id=pj.PJ_ID WHERE p.phase_id = '" & Replace(phaseid, "'", "''") & "'")
            Dim dt = M_cd.cmd_excutedatatable()

            If dt.Rows.Count > 0 Then
                With frm_plan_phase_ad
                    .lbl_project_id.Text = dt.Rows(0)("project_id").ToString
                    .Lbl_Title.Text = "แผนงานดำเนินการ " & dt.Rows(0)("PJ_Name").ToString
                    .lbl_phase_id.Text = dt.Rows(0)("phase_id").ToString
                    .Txt_phase_name.Text = dt.Rows(0)("phase_name").ToString
                    .DateTimePicker1_Start.Value = CDate(dt.Rows(0)("start_date").ToString)
                    .DateTimePicker2_End.Value = CDate(dt.Rows(0)("end_date").ToString)
                    .DateTimePicker3_Succes.Value = CDate(dt.Rows(0)("date_success").ToString)
                    .Txt_Amont_Day.Text = dt.Rows(0)("Datediff_end").ToString
                    .ComboBox_status.Properties.Items.Clear()
                    .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
                    .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
                    .ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")

                    .ComboBox_status.Text = dt.Rows(0)("status").ToString
                    .GroupBox1.Enabled = False
                    .DateTimePicker3_Succes.Enabled = False
                    If M_permiss.HasPermission("chk_64") Then
                        .GroupBox1.Enabled = True
                        .DateTimePicker3_Succes.Enabled = True
                    End If
                    .GroupBox2_status.Enabled = True

                    .Btn_Save.Text = "แก้ไขข้อมูล"
                    .Btn_Save.ForeColor = Color.Red

                    .ShowDialog()
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected phase after a yes/no prompt: re-reads its name for the prompt, checks
    ''' that it exists with COUNT, deletes, and when at least one row is affected shows success and
    ''' reloads the phase chart of projectId.
    ''' </summary>
    Private Sub btn_delete_phase_Click(sender As Object, e As EventArgs) Handles btn_delete_phase.Click
        M_cd.Sql = String.Format("SELECT 
	        phase_id,
	        phase_name
        from tbl_plan_project_phase WHERE phase_id = '" & Replace(phaseid, "'", "''") & "'")
        Dim dt = M_cd.cmd_excutedatatable()

        If dt.Rows.Count > 0 Then
            ' This local phaseid shadows the field from here on and holds the key as stored in the
            ' table.
            Dim phaseid As String = dt.Rows(0)("phase_id").ToString
            Dim phase_name As String = dt.Rows(0)("phase_name").ToString

            If M_cd.confirm("คุณต้องการลบข้อมูล (" & phase_name & ")" & vbCrLf & "ต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            'ค้นหาก่อนว่ามีข้อมูลไหม
            M_cd.Sql = "select count (*) from tbl_plan_project_phase WHERE phase_id = '" & Replace(phaseid, "'", "''") & "'"

            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.Sql = "delete from tbl_plan_project_phase WHERE phase_id = '" & Replace(phaseid, "'", "''") & "'"
                If M_cd.cmd_excuteNonquery() > 0 Then
                    M_cd.msg_ok("ดำเนินการลบ (" & phase_name & ") สำเร็จ", "สำเร็จ")
                    ' The reload passes no search text, so the phase search box stops filtering
                    ' until the next search, while the phase status combo still applies.
                    Getdata_project_phase(projectId)
                End If
            End If
        Else
            M_cd.msg_confirm("ไม่พบข้อมูล !", "แจ้งเตือน")
        End If
    End Sub
    ''' <summary>
    ''' Builds a report of projects joined to their phases with the same filters as the project
    ''' grid, then shows it in frm_Repot_Print_Preview.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        With frm_Repot_Print_Preview

            ' wait 
            Cursor.Current = Cursors.WaitCursor

            ' 1. ดึงข้อมูลพื้นฐาน
            Dim searchText As String = M_gn.CleanTextinput(SearchControl1.Text)
            ' Filters are rebuilt with the same rules as getdata_GridControl1, so a change to one
            ' filter set needs the same change here.
            Dim Checkuser As String = "AND a.Username = '" & User_Permiss.Replace("'", "''") & "'"
            Dim searchPJ As String = "(PJ_Name LIKE '%" & searchText.Replace("'", "''") & "%' 
            OR PJ_Category LIKE '%" & searchText.Replace("'", "''") & "%')"
            Dim CategoryPh As String = ""
            If Not String.IsNullOrEmpty(ComboCategory_project.Text) AndAlso ComboCategory_project.Text <> "ทั้งหมด" Then
                CategoryPh = "AND PJ_Category = '" & ComboCategory_project.Text.Replace("'", "''") & "'"
            End If

            Dim StatusPh As String = ""
            If Not String.IsNullOrEmpty(ComboStatus_project.Text) AndAlso ComboStatus_project.Text <> "ทั้งหมด" Then
                StatusPh = "AND PJ_Status ='" & ComboStatus_project.Text.Replace("'", "''") & "'"
            End If

            If isAdmin Then
                ' The WHERE pieces refer to Plan_Project columns and, for non-admins, the alias a
                ' of tb_User_Project, so their names must stay in step with these CTEs; the inner
                ' join to phases leaves out projects that have no phases.
                M_cd.Sql = String.Format("WITH Plan_Project AS (
                SELECT  
                    pj.PJ_Category,
                    pj.PJ_ID,
                    pj.PJ_Name,
                    FORMAT(pj.PJ_Date_Start, 'dd MMM yy', 'TH') AS Pj_start_dateTH,
                    FORMAT(pj.PJ_Date_End, 'dd MMM yy', 'TH') AS Pj_end_dateTH,
                    FORMAT(
                        CASE 
                            WHEN pj.PJ_Status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, pj.PJ_Date_Success, pj.PJ_Date_End) 
                            ELSE DATEDIFF(DAY, GETDATE(), pj.PJ_Date_End)  
                        END, 
                        '#,0'
                    ) AS PJ_Datediff_end_date,
                    pj.PJ_Date_Success,
                    pj.PJ_Status
                FROM tb_project pj
            ),

            project_phase AS (
                SELECT 
                    phase_id,
                    project_id,
                    phase_name,
		            FORMAT(start_date, 'dd MMM yy', 'TH') AS start_dateTH,
                    FORMAT(end_date, 'dd MMM yy', 'TH') AS end_dateTH,
                    description,
                    FORMAT(
                        CASE 
							WHEN status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, date_success, end_date) 
							ELSE DATEDIFF(DAY, GETDATE(), end_date)  
                        END, 
                        '#,0'
                    ) AS Datediff_end_date,
                    date_success,
                    status
                FROM tbl_plan_project_phase 
            )

            SELECT 
            Plj.PJ_ID,
            Plj.PJ_Name,
            Plj.PJ_Category,
            Plj.Pj_start_dateTH,
            Plj.Pj_end_dateTH,
            Plj.PJ_Date_Success,
            Plj.PJ_Status,
            Plj.PJ_Datediff_end_date,
            Pjp.phase_name,
            Pjp.start_dateTH,
            Pjp.end_dateTH,
            Pjp.date_success,
            Pjp.Datediff_end_date,
            Pjp.status
            FROM Plan_Project Plj 
            INNER JOIN project_phase Pjp 
                ON Plj.PJ_ID = Pjp.project_id
            WHERE {0} {1} {2} 
            ORDER BY PJ_Name ASC",
            searchPJ, CategoryPh, StatusPh)
            Else
                M_cd.Sql = String.Format("WITH Plan_Project AS (
                SELECT  
                    pj.PJ_Category,
                    pj.PJ_ID,
                    pj.PJ_Name,
                    FORMAT(pj.PJ_Date_Start, 'dd MMM yy', 'TH') AS Pj_start_dateTH,
                    FORMAT(pj.PJ_Date_End, 'dd MMM yy', 'TH') AS Pj_end_dateTH,
                    FORMAT(
                        CASE 
                            WHEN pj.PJ_Status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, pj.PJ_Date_Success, pj.PJ_Date_End) 
                            ELSE DATEDIFF(DAY, GETDATE(), pj.PJ_Date_End)   
                        END, 
                        '#,0'
                    ) AS PJ_Datediff_end_date,
                    pj.PJ_Date_Success,
                    pj.PJ_Status
                FROM tb_project pj
            ),

            project_phase AS (
                SELECT 
                    phase_id,
                    project_id,
                    phase_name,
		            FORMAT(start_date, 'dd MMM yy', 'TH') AS start_dateTH,
                    FORMAT(end_date, 'dd MMM yy', 'TH') AS end_dateTH,
                    description,
                    FORMAT(
                        CASE 
							WHEN status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, date_success, end_date) 
							ELSE DATEDIFF(DAY, GETDATE(), end_date)  
                        END, 
                        '#,0'
                    ) AS Datediff_end_date,
                    date_success,
                    status
                FROM tbl_plan_project_phase 
            )

            SELECT 
            Plj.PJ_ID,
            Plj.PJ_Name,
            Plj.PJ_Category,
            Plj.Pj_start_dateTH,
            Plj.Pj_end_dateTH,
            Plj.PJ_Date_Success,
            Plj.PJ_Status,
            Plj.PJ_Datediff_end_date,
            Pjp.phase_name,
            Pjp.start_dateTH,
            Pjp.end_dateTH,
            Pjp.date_success,
            Pjp.Datediff_end_date,
            Pjp.status
            FROM Plan_Project Plj 
            INNER JOIN project_phase Pjp ON Plj.PJ_ID = Pjp.project_id
            INNER JOIN tb_User_Project a ON Plj.PJ_ID = a.PJ_ID
            WHERE {0} {1} {2} {3} ORDER BY PJ_Name ASC",
            searchPJ, CategoryPh, Checkuser, StatusPh)
            End If
            Dim rptdt As Data.DataTable = M_cd.cmd_excutedatatable()


            ' The report takes its data from a Telerik SqlDataSource that runs the same SQL text
            ' again against the report connection.
            Dim rp As New ElvoVio._0._0.Report_Plan_project
            Dim ds As New Telerik.Reporting.SqlDataSource()

            ' An empty Swicht_ConnectionString_Control setting picks Cn_Report, any other value
            ' Cn_Report2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ds.ConnectionString = M_cnreport.Cn_Report
                ' SelectCommand copies M_cd.Sql before the shop query below overwrites it; moving
                ' that query above this point would send the shop SQL to the report.
                ds.SelectCommand = M_cd.Sql
            Else
                ds.ConnectionString = M_cnreport.Cn_Report2
                ds.SelectCommand = M_cd.Sql
            End If
            M_cd.Sql = String.Format("select * from tb_Shop")
            ' The header text and logo come from the first tb_Shop row.
            Dim shopData As DataTable = M_cd.cmd_excuteTeDataTable()
            rp.txt_shop_name.Value = shopData.Rows(0)("Shop_Name").ToString
            rp.txt_shop_add.Value = shopData.Rows(0)("Shop_Address").ToString & " " & shopData.Rows(0)("Shop_Address2").ToString & " " & shopData.Rows(0)("Shop_Phone").ToString
            ' A missing or unreadable logo leaves the picture empty, and the empty Catch lets the
            ' report continue.
            Try
                Dim LogoBt() As Byte = CType(shopData.Rows(0)("Pic"), Byte())
                rp.PictureBox1.Value = System.Drawing.Image.FromStream(New MemoryStream(LogoBt))
            Catch ex As Exception

            End Try
            rp.DataSource = ds
            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub

End Class
