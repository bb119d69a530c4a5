' Drives a two-level screen for weekly targets and their tasks. getdata_GridControl1 fills the
' DevExpress master grid with targets from the groups the signed-in user is granted, grouped by
' group name. A row click or the "จัดการ" button stores the target id in select_tgid, and
' LoadDataToGrid then rebuilds DataGridView1 as a timeline of that target's tasks, choosing a
' daily, monthly or yearly layout from the tasks' overall span. AddDateColumns has to run before
' the matching Display routine, since those routines fill cells by the column indexes and names it
' creates. Menus, dialogs and prints all act on select_tgid or Rowsid, and a master reload clears
' select_tgid.
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports Telerik.Reporting.Processing
Imports System.ComponentModel

Public Class frm_target_week_Check
    ''' <summary>
    ''' Id of the target picked in the master grid. Task queries, target edits, deletes and the chat
    ''' button read it, and every master reload sets it back to an empty string so no action targets
    ''' a row that may no longer be listed.
    ''' </summary>
    Private select_tgid As String
    ''' <summary>
    ''' Name of the picked target, set together with select_tgid; the delete prompt shortens it to
    ''' 20 characters and stores the shortened text back here.
    ''' </summary>
    Private targetName As String
    ''' <summary>
    ''' Its single member, 8, is the index of the rating column that DataGridView1_CellPainting
    ''' paints as a bar; it has to match the ninth fixed column created in AddDateColumns.
    ''' </summary>
    Private Enum Columns
        _Columns = 8
    End Enum
    ''' <summary>
    ''' Column read for the rating text that picks the bar colour; it holds the same index, 8, as
    ''' Columns._Columns, so the bar is coloured from the text of the very cell it paints.
    ''' </summary>
    Dim Sells_status_colum As Integer = 8
    ''' <summary>
    ''' Rowsid of the task row last clicked in DataGridView1; each cell click clears it before
    ''' reading, and the task edit and delete items use it.
    ''' </summary>
    Dim Rowsid As String
    ''' <summary>
    ''' Detail text of the clicked task, shown in the delete prompt after being cut to 20
    ''' characters.
    ''' </summary>
    Dim Detailtask As String
    ''' <summary>
    ''' Starts False so the first activation after Load runs the master query.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Sets the default filters before any query runs: the date range spans the current month, the
    ''' group list holds the user's permitted groups plus "ทั้งหมด", and the task status list ends
    ''' with the same entry. The master grid is filled by the Activated handler, not here.
    ''' </summary>
    Private Sub frm_froman_test1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ' Only groups linked to the current user in TB_taget_permiss are offered, the same join
        ' that limits the master query; quotes in the user name are doubled so it stays inside the
        ' literal.
        M_cd.Sql = "SELECT Tg.Group_name,Tgp.User_Permiss FROM TB_target_Group Tg 
            INNER JOIN TB_taget_permiss Tgp ON Tg.Group_name = Tgp.Group_name
        WHERE Tgp.User_Permiss='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_group_Name)
        ' "ทั้งหมด" is appended after the query fill and selected; getdata_GridControl1 and both
        ' print routines compare against this exact text to leave out the group condition.
        Combo_group_Name.Items.Add("ทั้งหมด")
        Combo_group_Name.Text = "ทั้งหมด"
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ComboBox_status.Properties.Items.Clear()
        ' Three task statuses followed by "ทั้งหมด"; LoadDataToGrid adds no status condition for
        ' that last entry and otherwise filters TB_taget_week_sub on the exact text chosen.
        ComboBox_status.Properties.Items.Add("รอดำเนินการ")
        ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
        ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")
        ComboBox_status.Properties.Items.Add("ทั้งหมด")
        ComboBox_status.Text = "ทั้งหมด"

        ' Styles the task timeline grid; alternating rows take the system info colour except where
        ' a cell sets its own back colour.
        With DataGridView1
            .Font = New Font("Tahoma", 9, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.BackColor = SystemColors.Info
        End With
    End Sub

    ''' <summary>
    ''' Runs the master query whenever the form becomes active, which includes the first showing
    ''' after Load and each return from the modal dialogs opened below, so changes made there are
    ''' listed again.
    ''' </summary>
    Private Sub frm_target_week_Check_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Skipped while a load runs or after one failed, so closing an error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call getdata_GridControl1()

    End Sub
    Private Sub Combo_group_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_Name.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, queries. The Text
        ' assignment in Load does not.
        If Combo_group_Name.ContainsFocus Then
            Call getdata_GridControl1()
        End If
    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key release hands the reload to M_gn.StartDelayedAction with a key unique to this
        ' search box and the value 1500, rather than calling the query directly; the task search
        ' box uses a different key, so the two are tracked apart.
        M_gn.StartDelayedAction("frm_target_week_Check_SearchControl1", 1500, Sub()
                                                                                   Call getdata_GridControl1()
                                                                               End Sub)
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call getdata_GridControl1()
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Call getdata_GridControl1()
    End Sub

    ''' <summary>
    ''' Rebuilds the master grid from the current filters. It composes the WHERE text, assigns the
    ''' shared Sql, runs it, and when rows come back binds them and configures columns, handlers and
    ''' the button editor. That setup is repeated on every call, so each addition is paired with a
    ''' remove or an existence check to avoid duplicates. Whatever the result, it ends by clearing
    ''' the task selection and the task grid.
    ''' </summary>
    Friend Sub getdata_GridControl1()

        Cursor.Current = Cursors.WaitCursor
        Dim date_start As Date = DateTimePicker1.Value
        Dim date_end As Date = DateTimePicker2.Value

        Dim Text_search As String = M_gn.CleanTextinput(SearchControl1.Text)
        Dim emName As String = Frm_main.Lbl_Username.Text
        Dim group_name As String = Combo_group_Name.Text

        ' Both ends of the range go through GetdateStart and only tg_date_start is tested, so a
        ' target is listed when it starts inside the picked range, whatever its end date. The join
        ' on TB_taget_permiss keeps groups granted to the user, and the search text may match
        ' either the group or the target name.
        Dim sql_datesearch As String = "W.tg_date_start BETWEEN '" & M_gn.GetdateStart(date_start) & "' AND '" & M_gn.GetdateStart(date_end) & "' And Tpm.User_Permiss = '" & emName.Replace("'", "''") & "'AND (W.Group_name LIKE '%" & Text_search & "%' OR W.tg_name LIKE '%" & Text_search & "%')"

        ' "ทั้งหมด" adds no condition; any other choice adds an exact match on the group name.
        Dim sql_group As String = If(group_name = "ทั้งหมด", "", " AND W.Group_name = '" & group_name.Replace("'", "''") & "'")

        ' Datediff_end_date is text: for a completed target it is the days from completion to the
        ' end date, otherwise from now to the end date, formatted with '#,0'. Example: end date 10
        ' days ahead gives "10"; finished 3 days before the end gives "3"; a gap of 1234 days
        ' gives "1,234", which is why GridView_CustomDrawCell strips commas before parsing.
        ' tg_date_SuccessTH holds the completion date, or the status text when not completed.
        Sql = $"SELECT TOP(1000)
			W.tg_id,
            W.Group_name,
            W.tg_name,
            FORMAT(W.tg_date_start, 'dd MMM yy', 'TH') AS start_dateTH,
            FORMAT(W.tg_date_End, 'dd MMM yy', 'TH') AS end_dateTH,
                FORMAT(
                    CASE 
                        WHEN W.tg_status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, W.tg_date_Success, W.tg_date_End)  
                        ELSE DATEDIFF(DAY, GETDATE(), W.tg_date_End)  
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
			CASE 
				WHEN W.tg_status = 'ดำเนินการสำเร็จ' THEN FORMAT(W.tg_date_Success, 'dd MMM yy', 'TH') 
				ELSE W.tg_status  
			END AS tg_date_SuccessTH,
            W.tg_status
        FROM TB_taget_week W
        INNER JOIN TB_taget_permiss Tpm ON W.Group_name = Tpm.Group_name
        WHERE {sql_datesearch} {sql_group}
        ORDER BY Group_name,tg_name ASC"

        ' Unbinding first means a query that returns no rows leaves the grid empty instead of
        ' still showing the previous result.
        GridControl1.DataSource = Nothing

        ' The execute call takes no arguments, so it works from the Sql assigned just above;
        ' nothing may reassign Sql between the two.
        Dim dt As DataTable = cmd_excutedatatable()
        If dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt

            Dim mainView As GridView = DirectCast(GridControl1.MainView, GridView)

            ' The row number column is created once and kept across reloads; it is unbound, so its
            ' values come from gridView_CustomUnboundColumnData.
            If mainView.Columns("RowNumber") Is Nothing Then
                Dim rowNumberColumn As New DevExpress.XtraGrid.Columns.GridColumn()
                rowNumberColumn.Caption = "ลำดับ"
                rowNumberColumn.FieldName = "RowNumber"
                rowNumberColumn.VisibleIndex = 0
                rowNumberColumn.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                rowNumberColumn.OptionsColumn.AllowEdit = False
                mainView.Columns.Insert(0, rowNumberColumn)
            End If

            ' Removing before adding keeps exactly one subscription although this runs on every
            ' load; RowClick and CustomDrawCell below use the same pattern.
            RemoveHandler mainView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            AddHandler mainView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            mainView.Columns("tg_id").Visible = False
            ' ตั้งค่าการจัดกลุ่ม
            ' ✅ ตั้งกลุ่มตามแผนก "Group_name"
            mainView.Columns("Group_name").GroupIndex = 0


            ' Targets are grouped by Group_name, and "{1}" makes each group row show just the
            ' group value, without the column caption.
            mainView.GroupFormat = "{1}"
            mainView.Columns("tg_name").Caption = "เป้าหมายหรือแผนงาน OKR"
            mainView.Columns("start_dateTH").Caption = "วันเริ่มต้น"
            mainView.Columns("end_dateTH").Caption = "วันสิ้นสุด"
            mainView.Columns("Datediff_end_date").Caption = "วันคงเหลือ"
            mainView.Columns("tg_date_SuccessTH").Caption = "วันดำเนินการเสร็จ"
            mainView.Columns("tg_status").Caption = "สถานะแผนงาน"
            mainView.Columns("Datediff_end_date").AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near

            ' ตั้งค่า Font ของ GridView ให้แสดงผลในภาษาไทย
            mainView.Appearance.Row.Font = New Font("Tahoma", 10)
            mainView.Appearance.HeaderPanel.Font = New Font("Tahoma", 9, FontStyle.Bold)

            ' Editing is switched off here and switched back on further down once the button
            ' column exists; in the end only that column is editable.
            mainView.OptionsBehavior.Editable = False
            mainView.OptionsView.ShowGroupPanel = False ' (อันนี้ถ้าไม่ต้องการแถบ Group ให้เอาออก)
            mainView.OptionsFind.AlwaysVisible = False

            ' Groups start collapsed on an unfiltered load; when a search text or a single group
            ' narrows the list, every group is expanded so the matches are visible at once.
            If Not String.IsNullOrEmpty(Text_search) OrElse Combo_group_Name.Text <> "ทั้งหมด" Then
                mainView.ExpandAllGroups()
            End If

            RemoveHandler mainView.RowClick, AddressOf GridView_RowClick
            AddHandler mainView.RowClick, AddressOf GridView_RowClick

            ' Sorting is locked on each column present at this point, which includes RowNumber but
            ' not the button column added just after.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In mainView.Columns
                col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
            Next

            ' The button column is dropped and recreated on each load, so its editor and settings
            ' always come from this call.
            If mainView.Columns("btn_edit") IsNot Nothing Then
                mainView.Columns.Remove(mainView.Columns("btn_edit"))
            End If

            ' ✅ เพิ่มคอลัมน์ใหม่แบบ Unbound (ไม่อิงข้อมูลใน DB)
            Dim btnEditColumn As New DevExpress.XtraGrid.Columns.GridColumn()
            btnEditColumn.Caption = "จัดการ"
            btnEditColumn.FieldName = "btn_edit"
            btnEditColumn.UnboundType = DevExpress.Data.UnboundColumnType.String ' เพิ่ม Unbound
            btnEditColumn.Visible = True
            btnEditColumn.Width = 80
            mainView.Columns.Add(btnEditColumn)

            ' The view has to be editable for the button editor to receive clicks; the loop below
            ' then turns AllowEdit off for every other column, leaving only the button cell live.
            mainView.OptionsBehavior.Editable = True ' ✅ Enable Editing
            btnEditColumn.OptionsColumn.AllowEdit = True ' ✅ อนุญาตให้แก้ไขเฉพาะคอลัมน์นี้

            ' ✅ ปิดการแก้ไขให้กับคอลัมน์อื่นๆ
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In mainView.Columns
                If col.FieldName <> "btn_edit" Then ' ยกเว้นคอลัมน์ปุ่ม
                    col.OptionsColumn.AllowEdit = False
                End If
            Next


            ' 3️⃣ ลบ RepositoryItemButtonEdit เดิม (ป้องกันการซ้ำ)
            For Each repo As DevExpress.XtraEditors.Repository.RepositoryItem In GridControl1.RepositoryItems
                If TypeOf repo Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(repo)
                    Exit For
                End If
            Next

            ' 4️⃣ สร้าง RepositoryItemButtonEdit ใหม่
            Dim repoEdit As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
            ' DisableTextEditor shows the cell as a plain button with no text entry, so a click
            ' goes straight to BtnEdit_Click.
            repoEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            repoEdit.Buttons(0).Caption = "จัดการ"
            repoEdit.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            ' ✅ ใส่สีข้อความ
            repoEdit.Buttons(0).Appearance.ForeColor = Color.Red ' สีปุ่ม
            repoEdit.Buttons(0).Appearance.Options.UseForeColor = True
            ' ✅ เพิ่ม Event Click
            AddHandler repoEdit.ButtonClick, AddressOf BtnEdit_Click

            ' 5️⃣ เพิ่ม ItemButtonEdit เข้า RepositoryItems
            GridControl1.RepositoryItems.Add(repoEdit)

            ' 6️⃣ ผูก `RepositoryItem` กับคอลัมน์ "btn_edit"
            btnEditColumn.ColumnEdit = repoEdit

            ' 7️⃣ ใช้ CustomDrawCell เพื่อดึงค่าแล้ว Refresh UI
            RemoveHandler mainView.CustomDrawCell, AddressOf GridView_CustomDrawCell
            AddHandler mainView.CustomDrawCell, AddressOf GridView_CustomDrawCell

            ' Printing is enabled only when the list has rows.
            Btn_Print.Enabled = True
            ' ✅ บังคับให้คอลัมน์ `tg_name` กว้าง 500 พิกเซล
            GridView1.Columns("tg_name").Width = 500
        Else
            Btn_Print.Enabled = False
        End If

        ' Clearing select_tgid here disables target actions until another row is picked. Setting
        ' ComboBox_status.Text does not reload tasks, because its handler requires focus, and
        ' LoadErrorShown returns to False so the next activation loads again.
        select_tgid = ""
        SearchControl2.Text = ""
        ComboBox_status.Text = "ทั้งหมด"
        DataGridView1.Rows.Clear()
        LoadErrorShown = False
        Cursor.Current = Cursors.Default

    End Sub


    ' เหตุการณ์เมื่อคลิกแถวในเกรด
    ' ✅ แก้ไข Event Handler
    Private Sub GridView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        ' Group rows have negative handles, so only data rows set the selection. The click loads
        ' that target's tasks at once through LoadDataToGrid, which reads the select_tgid set
        ' here.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowHandle As Integer = e.RowHandle

        If rowHandle >= 0 Then ' ✅ ตรวจสอบว่าคลิกที่แถวจริง ๆ (ไม่ใช่ Group Header)
            select_tgid = CStr(view.GetRowCellValue(rowHandle, "tg_id"))
            targetName = CStr(view.GetRowCellValue(rowHandle, "tg_name"))
            Call LoadDataToGrid()
        End If
    End Sub


    ' เหตุการณ์เมื่อกดปุ่ม "จัดการ"
    Private Sub BtnEdit_Click(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ' The button's event carries no row, so the focused row is used; clicking the button cell
        ' focuses its row first. The target menu opens at the cursor's screen position and only
        ' when the row has a tg_id.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowHandle As Integer = view.FocusedRowHandle

        If rowHandle >= 0 Then
            select_tgid = view.GetRowCellValue(rowHandle, "tg_id").ToString()
            targetName = view.GetRowCellValue(rowHandle, "tg_name").ToString()

            Dim mousePoint As New Point(MousePosition.X, MousePosition.Y)

            If Not String.IsNullOrEmpty(select_tgid) Then
                ContextMenuStrip1_target.Show(mousePoint)
            End If
        End If
    End Sub

    ' สร้างคอลัมน์เลขลำดับอัตโนมัติ
    Private Sub gridView_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        ' The number is ListSourceRowIndex, the row's position in the bound DataTable, plus one,
        ' so the first fetched row shows 1.
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub

    Private Sub GridView_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        ' Colours cells from the underlying DataRow; group rows have none and are skipped.
        ' Removing commas undoes the '#,0' format, and if parsing still fails datediff stays 0,
        ' which counts as due.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' ดึงค่าจากคอลัมน์ที่ซ่อน (Hidden Columns)
        Dim row As DataRow = view.GetDataRow(e.RowHandle)
        If row Is Nothing Then Exit Sub

        Dim datediffText As String = row("Datediff_end_date").ToString().Replace(",", "") ' ลบ , ออกก่อน
        Dim status As String = row("tg_status").ToString() ' ดึงค่าจากคอลัมน์ tg_status
        Dim datediff As Integer
        Integer.TryParse(datediffText, datediff) ' แปลงค่า datediff เป็น int


        ' ตรวจสอบเฉพาะคอลัมน์ end_dateTH และ Datediff_end_date
        Select Case e.Column.FieldName
            ' For a target not yet completed, the end date cell turns OrangeRed with 1 day or less
            ' left, overdue negatives included, and Yellow at exactly 2. Example: "2" gives
            ' Yellow, "1" or "-3" gives OrangeRed, "5" leaves it unchanged. Completed targets are
            ' never highlighted here.
            Case "end_dateTH"
                If status <> "ดำเนินการสำเร็จ" Then
                    If datediff <= 1 Then
                        e.Appearance.BackColor = Color.OrangeRed ' ใกล้ครบกำหนด ให้พื้นหลังเป็นสีส้ม
                    Else
                        If datediff <= 2 Then
                            e.Appearance.BackColor = Color.Yellow
                        End If
                    End If
                End If
            Case "Datediff_end_date"
                e.Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold)
            Case "tg_status"
                If status = "ดำเนินการสำเร็จ" Then ' ถ้าสถานะเป็น "สำเร็จ"
                    e.Appearance.BackColor = Color.LightGreen 'สีเขียวอ่อน
                End If
            ' For a target not completed this column holds the status text instead of a date, so
            ' it is greyed out.
            Case "tg_date_SuccessTH"
                If status <> "ดำเนินการสำเร็จ" Then
                    e.Appearance.ForeColor = Color.LightGray ' สีเทา
                End If
        End Select


    End Sub

    Private Sub ComboBox_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_status.SelectedIndexChanged
        ' EditorContainsFocus limits the reload to a pick made by the user; the reset to "ทั้งหมด"
        ' in getdata_GridControl1 happens without focus and does not query.
        If ComboBox_status.EditorContainsFocus Then
            Call LoadDataToGrid()
        End If
    End Sub
    Private Sub SearchControl2_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl2.KeyUp
        ' Same delayed call as the master search, under this box's own key, so task searches and
        ' target searches are handled apart.
        M_gn.StartDelayedAction("frm_target_week_Check_SearchControl2", 1500, Sub()
                                                                                  Call LoadDataToGrid()
                                                                              End Sub)
    End Sub

    Private Sub SearchControl2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl2.ButtonClick
        Call LoadDataToGrid()
    End Sub
    ''' <summary>
    ''' Rebuilds the task timeline for select_tgid. It queries TB_taget_week_sub by target, detail
    ''' text and status, then always recreates the columns through AddDateColumns before adding
    ''' rows, so fixed and timeline columns match what the Display routine expects. Errors are shown
    ''' in a message box and the cursor is restored either way.
    ''' </summary>
    Friend Sub LoadDataToGrid()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim Text_search As String = M_gn.CleanTextinput(SearchControl2.Text)
            Dim status As String = ComboBox_status.Text

            ' เพิ่มเงื่อนไขสำหรับคำค้นหา
            Dim sql_search As String = "tg_id = '" & Replace(select_tgid, "'", "''") & "' AND (detail LIKE '%" & Text_search & "%')"
            ' ตรวจสอบสภาพของ status ก่อนที่จะเพิ่ม sql_status
            Dim sql_status As String = If(status = "ทั้งหมด", "", " AND status = '" & status.Replace("'", "''") & "'")

            ' MIN and MAX OVER() cover the whole result, so every row carries the same overall
            ' first start and last end, and reading row 0 is enough. over_day is completion minus
            ' end date, negative when finished early; over_status rates it only for completed
            ' tasks. Example: end on the 10th, completed on the 8th gives -2 and 'มากที่สุด';
            ' completed on the 13th gives 3 and 'น้อย'; a task still open gives NULL.
            Sql = $"SELECT 
            Rowsid,   
            date_start, 
            date_end,
            tg_id,
            detail,
            MIN(date_start) OVER() AS min_start_date,
            MAX(date_end) OVER() AS max_end_date,
            FORMAT(date_start,'dd MMM yy','TH') AS tg_dateTH, 
            FORMAT(date_start,'dd MMM yy','TH') AS date_startTH, 
            FORMAT(date_end,'dd MMM yy','TH') AS date_endTH,
	        FORMAT(
            CASE 
                   WHEN status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, date_Success, date_End)  
                       ELSE DATEDIFF(DAY, GETDATE(), date_end)  
                   END, 
                            '#,0'
             ) AS Datediff_end_date,
	         date_success,
             status,
            CASE 
                WHEN status = 'ดำเนินการสำเร็จ' THEN FORMAT(date_success,'dd MMM yy','TH')
                ELSE status
            END AS status_result,
    
            -- คำนวณจำนวนวันที่เลยกำหนด
		         DATEDIFF(DAY, date_end, date_success) AS over_day,

            -- ประเมินระดับจาก over_day
        CASE 
            WHEN status = 'ดำเนินการสำเร็จ' THEN
                CASE 
                    WHEN DATEDIFF(DAY, date_end, date_success) >= 4 THEN 'น้อยที่สุด'
                    WHEN DATEDIFF(DAY, date_end, date_success) BETWEEN 2 AND 3 THEN 'น้อย'
                    WHEN DATEDIFF(DAY, date_end, date_success) = 1 THEN 'ปานกลาง'
                    WHEN DATEDIFF(DAY, date_end, date_success) = 0 THEN 'มาก'
                    WHEN DATEDIFF(DAY, date_end, date_success) < 0 THEN 'มากที่สุด'
                END
            ELSE NULL
        END AS over_status
        FROM TB_taget_week_sub
        WHERE {sql_search} {sql_status}
        ORDER BY date_start ASC"

            ' Existing rows are cleared before AddDateColumns replaces the columns.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            DataGridView1.Rows.Clear()


            '----------------------card run--------------------------
            Dim columnIndex_color As Integer = 9

            ' The nine fixed columns take indexes 0 to 8, so columnIndex_color, 9, is the first
            ' timeline column handed to AddDateColumns and the Display routines.
            If dt.Rows.Count > 0 Then

                ' ตรวจสอบว่า min_start_date ไม่เป็น null ก่อนที่จะทำการแปลง
                Try
                    ' Assigning to Date needs a value that converts; a failure here, like any
                    ' error in the layout calls below, is reported with the tg_id by the inner
                    ' Catch.
                    Dim min_start_date As Date = dt.Rows(0)("min_start_date")  ' แปลงจาก DataTable เป็น Date
                    Dim max_end_date As Date = dt.Rows(0)("max_end_date")      ' แปลงจาก DataTable เป็น Date
                    ' The span picks the layout with the same 31 and 365 limits that
                    ' AddDateColumns applies, so both agree on daily, monthly or yearly columns.
                    ' Example: 1 Mar to 15 Apr is 45 days, giving months; 1 Mar to 20 Mar is 19
                    ' days, giving days.
                    Dim diffDays As Integer = (max_end_date - min_start_date).Days ' คำนวณจำนวนวัน

                    AddDateColumns(min_start_date, max_end_date, columnIndex_color)

                    ' ตรวจสอบจำนวนวัน
                    If diffDays <= 31 Then
                        ' ถ้าจำนวนวันน้อยกว่าหรือเท่ากับ 1 เดือน
                        Call DisplayDailyColumns(dt, columnIndex_color)
                    ElseIf diffDays <= 365 Then
                        ' ถ้าจำนวนวันมากกว่า 1 เดือนแต่น้อยกว่าหรือเท่ากับ 1 ปี
                        Call DisplayMonthlyColumns(dt, columnIndex_color)
                    Else
                        ' ถ้าจำนวนวันมากกว่า 1 ปี
                        Call DisplayYearlyColumns(dt, columnIndex_color)
                    End If

                Catch ex As Exception
                    ' The message starts with the target id so the failing target can be
                    ' identified.
                    M_cd.msg_confirm("tg_id " & select_tgid & " " & ex.Message, "แจ้งเตือน")
                End Try
            Else
                ' ถ้าไม่มีข้อมูล
                Dim defaultStartDate As Date = M_gn.GetFirstDayOfMonth(Today)
                ' With no tasks, the grid still gets the current month's day columns and one blank
                ' row numbered 1, so headers remain visible; that row has no Rowsid, so clicking
                ' it enables no task action.
                Dim defaultEndDate As Date = M_gn.GetLastDayOfMonth(Today)
                Dim diffDays As Integer = (defaultEndDate - defaultStartDate).Days ' คำนวณจำนวนวัน

                ' เพิ่มคอลัมน์วันที่
                AddDateColumns(defaultStartDate, defaultEndDate, columnIndex_color)

                ' เพิ่มแถวเปล่าใน DataGridView
                With Me.DataGridView1
                    Dim rowIndex As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(rowIndex).Height = 24
                    .Rows(rowIndex).Cells(1).Value = rowIndex + 1
                End With
            End If
        Catch ex As Exception
            M_cd.msg_confirm(If(ex.Message, ""), "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ' แสดงผลวัน
    Private Sub DisplayDailyColumns(dt As DataTable, columnIndex_color As Integer)
        With Me.DataGridView1
            For I As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(I).Height = 24
                .Rows(I).Cells(1).Value = I + 1
                .Rows(I).Cells(2).Value = dt.Rows(I)("Rowsid").ToString()
                .Rows(I).Cells(3).Value = dt.Rows(I)("detail").ToString()
                .Rows(I).Cells(4).Value = FormatDateTH(CDate(dt.Rows(I)("date_start").ToString())) & " - " & FormatDateTH(CDate(dt.Rows(I)("date_end").ToString()))
                .Rows(I).Cells(5).Value = dt.Rows(I)("Datediff_end_date").ToString()
                ' Cells 6 and 7 start as grey status text; for a completed task they are replaced
                ' by the completion date and over_day, and cell 8 gets the rating that
                ' CellPainting turns into a bar.
                .Rows(I).Cells(6).Value = dt.Rows(I)("status").ToString()
                .Rows(I).Cells(7).Value = dt.Rows(I)("status").ToString()
                .Rows(I).Cells(6).Style.ForeColor = Color.Gray
                .Rows(I).Cells(7).Style.ForeColor = Color.Gray

                Dim over_day As Integer = CInt(dt.Rows(I)("over_day").ToString())

                If dt.Rows(I)("status").ToString() = "ดำเนินการสำเร็จ" Then

                    .Rows(I).Cells(6).Value = FormatDateTH(CDate(dt.Rows(I)("date_success").ToString()))
                    .Rows(I).Cells(7).Value = dt.Rows(I)("over_day").ToString()
                    .Rows(I).Cells(8).Value = dt.Rows(I)("over_status").ToString()
                    .Rows(I).Cells(6).Style.ForeColor = Color.Black
                    ' over_day is Green when 0 or less, finished on or before the end date, and
                    ' Red when positive. Example: -2 gives Green, 3 gives Red.
                    .Rows(I).Cells(7).Style.ForeColor = Color.Green
                    If over_day > 0 Then
                        .Rows(I).Cells(7).Style.ForeColor = Color.Red
                    End If
                End If

                ' แปลงค่าที่ได้จาก DataTable เป็น DateTime
                Dim start_day As DateTime = Convert.ToDateTime(dt.Rows(I)("date_start"))
                Dim end_day As DateTime = Convert.ToDateTime(dt.Rows(I)("date_end"))
                Dim date_success As DateTime = Convert.ToDateTime(dt.Rows(I)("date_success")) ' เปลี่ยนค่าให้ไม่เป็น null
                Dim currentDay As DateTime = start_day

                ' สร้างคอลัมน์วันที่
                For j As Integer = columnIndex_color To .Columns.Count - 1
                    .Rows(I).Cells(j).Value = j - columnIndex_color + 1
                    .Rows(I).Cells(j).Style.ForeColor = Color.Gray
                Next

                ' ตรวจสอบว่า start_day และ end_day อยู่ในเดือนเดียวกันหรือไม่
                If start_day.Month = end_day.Month Then
                    ' A task that starts and ends in the same month gets each day from start to
                    ' end drawn; one that crosses months is drawn only to the end of its start
                    ' month, without warning or completion colours. A day's column is its day
                    ' number plus columnIndex_color minus 1, so the 5th lands in column 13, and
                    ' the bounds check skips day numbers that have no column.
                    While currentDay <= end_day
                        ' คำนวณคอลัมน์ที่เหมาะสมสำหรับเดือนนี้เท่านั้น
                        Dim dateColumnIndex As Integer = currentDay.Day + columnIndex_color - 1

                        ' ตรวจสอบว่าคอลัมน์มีอยู่จริงหรือไม่
                        If dateColumnIndex >= columnIndex_color And dateColumnIndex < .Columns.Count Then
                            ' Each covered day becomes a link cell holding the day number;
                            ' DataGridView1_CellContentClick treats link cells as the cue to open
                            ' the task editor.
                            Dim linkCell As New DataGridViewLinkCell()
                            linkCell.Value = currentDay.Day.ToString()
                            linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            linkCell.LinkColor = Color.Black
                            linkCell.VisitedLinkColor = Color.Black
                            ' Assigning a new cell replaces the one at this index; if the row then
                            ' holds more cells than the grid has columns, the cell after it is
                            ' removed so the row keeps one cell per column.
                            .Rows(I).Cells(dateColumnIndex) = linkCell : If .Rows(I).Cells.Count > .Rows(I).DataGridView.ColumnCount Then .Rows(I).Cells.RemoveAt(dateColumnIndex + 1) ' เพิ่ม LinkCell ในคอลัมน์ที่ถูกต้อง
                            .Rows(I).Cells(dateColumnIndex).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีปกติ

                            ' daysDiff counts whole days from today to the task end. With 1 or 2
                            ' left, only drawn days from today to today plus 2 turn Yellow; at 0
                            ' or below, the end day turns Red unless the task is completed;
                            ' otherwise the blue base stays. Example: end tomorrow makes today and
                            ' tomorrow Yellow.
                            Dim daysDiff As Integer = (end_day - Today).Days ' คำนวณวันที่เหลือ
                            Select Case daysDiff
                                Case 1, 2 ' ใกล้ครบกำหนด
                                    If currentDay >= Today AndAlso currentDay <= Today.AddDays(2) Then
                                        .Rows(I).Cells(dateColumnIndex).Style.BackColor = Color.Yellow ' สีเหลือง 
                                    End If
                                Case Is <= 0 ' ถึงวันสุดท้าย
                                    If currentDay = end_day AndAlso dt.Rows(I)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                        .Rows(I).Cells(dateColumnIndex).Style.BackColor = Color.Red ' สีแดง เลยกำหนด 
                                    End If
                            End Select

                        End If

                        currentDay = currentDay.AddDays(1) ' เลื่อนวันไปวันถัดไป
                    End While

                    ' The completion day is coloured after the whole blue pass, so its green wins
                    ' over base and warning colours; it uses date_success's day number with the
                    ' same bounds check.
                    If dt.Rows(I)("status").ToString() = "ดำเนินการสำเร็จ" Then
                        ' ตรวจสอบว่าคอลัมน์มีอยู่จริงหรือไม่
                        Dim dateColumnIndex_green As Integer = date_success.Day + columnIndex_color - 1
                        If dateColumnIndex_green >= columnIndex_color And dateColumnIndex_green < .Columns.Count Then
                            .Rows(I).Cells(dateColumnIndex_green).Style.BackColor = Color.FromArgb(0, 230, 0)
                        End If
                    End If
                Else
                    ' Stops at the first day of the next month, because the day columns cover a
                    ' single month.
                    While currentDay.Month = start_day.Month AndAlso currentDay <= end_day
                        ' คำนวณคอลัมน์ที่เหมาะสมสำหรับเดือนนี้เท่านั้น
                        Dim dateColumnIndex As Integer = currentDay.Day + columnIndex_color - 1

                        ' ตรวจสอบว่าคอลัมน์มีอยู่จริงหรือไม่
                        If dateColumnIndex >= columnIndex_color And dateColumnIndex < .Columns.Count Then
                            Dim linkCell As New DataGridViewLinkCell()
                            linkCell.Value = currentDay.Day.ToString()
                            linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            linkCell.LinkColor = Color.Black
                            linkCell.VisitedLinkColor = Color.Black
                            .Rows(I).Cells(dateColumnIndex) = linkCell : If .Rows(I).Cells.Count > .Rows(I).DataGridView.ColumnCount Then .Rows(I).Cells.RemoveAt(dateColumnIndex + 1) ' เพิ่ม LinkCell ในคอลัมน์ที่ถูกต้อง
                            .Rows(I).Cells(dateColumnIndex).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีปกติ
                        End If

                        currentDay = currentDay.AddDays(1) ' เลื่อนวันไปวันถัดไป
                    End While
                End If

            Next

        End With
    End Sub

    ' แสดงผลเดือน
    Private Sub DisplayMonthlyColumns(dt As DataTable, columnIndex_color As Integer)
        ' Fills rows for spans over 31 and up to 365 days. Fixed cells are set as in
        ' DisplayDailyColumns; the timeline part gives each month column its filler, then walks
        ' every day of the task and draws it into the column of its month.
        With Me.DataGridView1
            For I As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(I).Height = 24
                .Rows(I).Cells(1).Value = I + 1
                .Rows(I).Cells(2).Value = dt.Rows(I)("Rowsid").ToString()
                .Rows(I).Cells(3).Value = dt.Rows(I)("detail").ToString()
                .Rows(I).Cells(4).Value = FormatDateTH(CDate(dt.Rows(I)("date_start").ToString())) & " - " & FormatDateTH(CDate(dt.Rows(I)("date_end").ToString()))
                .Rows(I).Cells(5).Value = dt.Rows(I)("Datediff_end_date").ToString()
                .Rows(I).Cells(6).Value = dt.Rows(I)("status").ToString()
                .Rows(I).Cells(7).Value = dt.Rows(I)("status").ToString()
                .Rows(I).Cells(6).Style.ForeColor = Color.Gray
                .Rows(I).Cells(7).Style.ForeColor = Color.Gray

                Dim over_day As Integer = CInt(dt.Rows(I)("over_day").ToString())

                If dt.Rows(I)("status").ToString() = "ดำเนินการสำเร็จ" Then

                    .Rows(I).Cells(6).Value = FormatDateTH(CDate(dt.Rows(I)("date_success").ToString()))
                    .Rows(I).Cells(7).Value = dt.Rows(I)("over_day").ToString()
                    .Rows(I).Cells(8).Value = dt.Rows(I)("over_status").ToString()
                    .Rows(I).Cells(6).Style.ForeColor = Color.Black
                    .Rows(I).Cells(7).Style.ForeColor = Color.Green
                    If over_day > 0 Then
                        .Rows(I).Cells(7).Style.ForeColor = Color.Red
                    End If
                End If


                ' แปลงค่าที่ได้จาก DataTable เป็น DateTime
                Dim start_day As DateTime = Convert.ToDateTime(dt.Rows(I)("date_start"))
                Dim end_day As DateTime = Convert.ToDateTime(dt.Rows(I)("date_end"))
                Dim date_success As DateTime = Convert.ToDateTime(dt.Rows(I)("date_success")) ' เปลี่ยนค่าให้ไม่เป็น null
                Dim currentDay As DateTime = start_day

                ' สร้างคอลัมน์วันที่
                For Each columnPart As DataGridViewColumn In DataGridView1.Columns
                    ' Only timeline columns are touched; their names reduce to the two-digit month
                    ' once "Month" is removed, which Integer.Parse needs.
                    If columnPart.Index >= columnIndex_color Then
                        Dim monthNum As Integer = Integer.Parse(columnPart.Name.Replace("Month", ""))
                        ' Month columns start at January of the earliest task year, so every twelve
                        ' columns move one year on. The filler is that month's last day, e.g.
                        ' "Month04" gives "30" and "Month02" gives "28" or "29".
                        Dim yearNum As Integer = CDate(dt.Rows(0)("min_start_date")).Year + (columnPart.Index - columnIndex_color) \ 12
                        Dim monthEnd As DateTime = New DateTime(yearNum, monthNum, 1).AddMonths(1).AddDays(-1)
                        .Rows(I).Cells(columnPart.Index).Value = monthEnd.ToString("dd")
                        .Rows(I).Cells(columnPart.Index).Style.ForeColor = Color.Gray
                    End If
                Next

                ' For each day the columns are scanned for the month holding it, stopping at the
                ' first match. Every later day in that month replaces the cell with a new link
                ' cell, so the month ends up showing its last covered day and that day's colour.
                ' Example: a task from 20 Feb to 5 Mar shows "28" or "29" under February and "05"
                ' under March.
                While currentDay <= end_day
                    ' คำนวณคอลัมน์ที่เหมาะสมสำหรับเดือนนี้เท่านั้น
                    For Each columnPart As DataGridViewColumn In DataGridView1.Columns
                        If columnPart.Index >= columnIndex_color Then
                            Dim monthNum As Integer = Integer.Parse(columnPart.Name.Replace("Month", ""))
                            ' A day gets a cell only when it falls inside one of these
                            ' column months. Days outside every column are passed over and
                            ' leave the filler in place.
                            Dim yearNum As Integer = CDate(dt.Rows(0)("min_start_date")).Year + (columnPart.Index - columnIndex_color) \ 12
                            Dim monthStart As New DateTime(yearNum, monthNum, 1)
                            Dim monthEnd As DateTime = monthStart.AddMonths(1).AddDays(-1)
                            If currentDay >= monthStart AndAlso currentDay <= monthEnd Then

                                ' สร้าง LinkCell แสดงเฉพาะวัน                                       
                                Dim linkCell As New DataGridViewLinkCell()
                                linkCell.Value = currentDay.ToString("dd")
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.LinkColor = Color.Black
                                linkCell.VisitedLinkColor = Color.Black
                                .Rows(I).Cells(columnPart.Index) = linkCell : If .Rows(I).Cells.Count > .Rows(I).DataGridView.ColumnCount Then .Rows(I).Cells.RemoveAt(columnPart.Index + 1) ' เพิ่ม LinkCell ในคอลัมน์

                                ' For a completed task the day whose DateTime equals date_success
                                ' is green; other days get the blue base and the same near-due and
                                ' due-day rules as the daily layout.
                                If dt.Rows(I)("status").ToString() = "ดำเนินการสำเร็จ" Then
                                    If currentDay = date_success Then
                                        .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.FromArgb(0, 230, 0)
                                    Else
                                        .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีปกติ
                                        ' คำนวณวันเหลือถึงกำหนด
                                        Dim daysDiff As Integer = (end_day - Today).Days
                                        Select Case daysDiff
                                            Case 1, 2 ' ใกล้ครบกำหนดถัดไป
                                                If currentDay >= Today AndAlso currentDay <= Today.AddDays(2) Then
                                                    .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Yellow ' สีเหลือง
                                                End If
                                            Case Is <= 0 ' ถึงวันสุดท้าย
                                                If currentDay = end_day AndAlso dt.Rows(I)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                                    .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Red ' สีแดง เกินกำหนด
                                                End If
                                        End Select
                                    End If
                                Else
                                    ' Open tasks take the blue base with the same Yellow rule for
                                    ' 1 or 2 days left and the Red rule for the end day once it is
                                    ' due.
                                    .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีปกติ
                                    ' คำนวณวันเหลือถึงกำหนด
                                    Dim daysDiff As Integer = (end_day - Today).Days
                                    Select Case daysDiff
                                        Case 1, 2 ' ใกล้ครบกำหนดถัดไป
                                            If currentDay >= Today AndAlso currentDay <= Today.AddDays(2) Then
                                                .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Yellow ' สีเหลือง
                                            End If
                                        Case Is <= 0 ' ถึงวันสุดท้าย
                                            If currentDay = end_day AndAlso dt.Rows(I)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                                .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Red ' สีแดง เกินกำหนด
                                            End If
                                    End Select
                                End If

                                Exit For
                            End If
                        End If
                    Next
                    currentDay = currentDay.AddDays(1) ' เลื่อนวันไปวันถัดไป
                End While

            Next
        End With
    End Sub

    ' แสดงผลปี
    Private Sub DisplayYearlyColumns(dt As DataTable, columnIndex_color As Integer)
        ' Fills rows for spans over 365 days. Each timeline column is named "Year" plus the year;
        ' it first gets that year's 31 December as dd/MM/yy filler, then every day of the task is
        ' drawn into the column of its year.
        With Me.DataGridView1
            For I As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(I).Height = 24
                .Rows(I).Cells(1).Value = I + 1
                .Rows(I).Cells(2).Value = dt.Rows(I)("Rowsid").ToString()
                .Rows(I).Cells(3).Value = dt.Rows(I)("detail").ToString()
                .Rows(I).Cells(4).Value = FormatDateTH(CDate(dt.Rows(I)("date_start").ToString())) & " - " & FormatDateTH(CDate(dt.Rows(I)("date_end").ToString()))
                .Rows(I).Cells(5).Value = dt.Rows(I)("Datediff_end_date").ToString()
                .Rows(I).Cells(6).Value = dt.Rows(I)("status").ToString()
                .Rows(I).Cells(7).Value = dt.Rows(I)("status").ToString()
                .Rows(I).Cells(6).Style.ForeColor = Color.Gray
                .Rows(I).Cells(7).Style.ForeColor = Color.Gray

                Dim over_day As Integer = CInt(dt.Rows(I)("over_day").ToString())

                If dt.Rows(I)("status").ToString() = "ดำเนินการสำเร็จ" Then

                    .Rows(I).Cells(6).Value = FormatDateTH(CDate(dt.Rows(I)("date_success").ToString()))
                    .Rows(I).Cells(7).Value = dt.Rows(I)("over_day").ToString()
                    .Rows(I).Cells(8).Value = dt.Rows(I)("over_status").ToString()
                    .Rows(I).Cells(6).Style.ForeColor = Color.Black
                    .Rows(I).Cells(7).Style.ForeColor = Color.Green
                    If over_day > 0 Then
                        .Rows(I).Cells(7).Style.ForeColor = Color.Red
                    End If
                End If

                ' แปลงค่าที่ได้จาก DataTable เป็น DateTime
                Dim start_day As DateTime = Convert.ToDateTime(dt.Rows(I)("date_start"))
                Dim end_day As DateTime = Convert.ToDateTime(dt.Rows(I)("date_end"))
                Dim date_success As DateTime = Convert.ToDateTime(dt.Rows(I)("date_success")) ' เปลี่ยนค่าให้ไม่เป็น null
                Dim currentDay As DateTime = start_day

                ' สร้างคอลัมน์วันที่
                For Each columnPart As DataGridViewColumn In DataGridView1.Columns
                    If columnPart.Index >= columnIndex_color Then
                        Dim YearNum As Integer = Integer.Parse(columnPart.Name.Replace("Year", ""))
                        Dim dayEnd As DateTime = New DateTime(YearNum, 1, 1).AddYears(1).AddDays(-1)
                        .Rows(I).Cells(columnPart.Index).Value = dayEnd.ToString("dd/MM/yy")
                        .Rows(I).Cells(columnPart.Index).Style.ForeColor = Color.Gray
                    End If
                Next

                ' As in the monthly layout, later days replace the year cell, so it ends showing
                ' the last covered date of that year. Example: a task from 1 Mar 2024 to 10 Feb
                ' 2025 shows "31/12/24" under 2024 and "10/02/25" under 2025; a completion day
                ' stays green only if no later covered day falls in its year.
                While currentDay <= end_day
                    ' คำนวณคอลัมน์ที่เหมาะสมสำหรับเดือนนี้เท่านั้น
                    For Each columnPart As DataGridViewColumn In DataGridView1.Columns
                        If columnPart.Index >= columnIndex_color Then
                            Dim YearNum As Integer = Integer.Parse(columnPart.Name.Replace("Year", ""))
                            Dim dayStart As New DateTime(YearNum, 1, 1)
                            Dim dayEnd As DateTime = dayStart.AddYears(1).AddDays(-1)
                            If currentDay >= dayStart AndAlso currentDay <= dayEnd Then
                                ' สร้าง LinkCell แสดงเฉพาะวัน                                          
                                Dim linkCell As New DataGridViewLinkCell()
                                linkCell.Value = currentDay.ToString("dd/MM/yy")
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.LinkColor = Color.Black
                                linkCell.VisitedLinkColor = Color.Black
                                .Rows(I).Cells(columnPart.Index) = linkCell : If .Rows(I).Cells.Count > .Rows(I).DataGridView.ColumnCount Then .Rows(I).Cells.RemoveAt(columnPart.Index + 1) ' เพิ่ม LinkCell ในคอลัมน์

                                If dt.Rows(I)("status").ToString() = "ดำเนินการสำเร็จ" Then
                                    If currentDay = date_success Then
                                        .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.FromArgb(0, 230, 0)
                                    Else
                                        .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีปกติ
                                        ' คำนวณวันเหลือถึงกำหนด
                                        Dim daysDiff As Integer = (end_day - Today).Days
                                        Select Case daysDiff
                                            Case 1, 2 ' ใกล้ครบกำหนดถัดไป
                                                If currentDay >= Today AndAlso currentDay <= Today.AddDays(2) Then
                                                    .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Yellow ' สีเหลือง
                                                End If
                                            Case Is <= 0 ' ถึงวันสุดท้าย
                                                If currentDay = end_day AndAlso dt.Rows(I)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                                    .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Red ' สีแดง เกินกำหนด
                                                End If
                                        End Select
                                    End If

                                Else
                                    .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีปกติ
                                    ' คำนวณวันเหลือถึงกำหนด
                                    Dim daysDiff As Integer = (end_day - Today).Days
                                    Select Case daysDiff
                                        Case 1, 2 ' ใกล้ครบกำหนดถัดไป
                                            If currentDay >= Today AndAlso currentDay <= Today.AddDays(2) Then
                                                .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Yellow ' สีเหลือง
                                            End If
                                        Case Is <= 0 ' ถึงวันสุดท้าย
                                            If currentDay = end_day AndAlso dt.Rows(I)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                                .Rows(I).Cells(columnPart.Index).Style.BackColor = Color.Red ' สีแดง เกินกำหนด
                                            End If
                                    End Select
                                End If

                                Exit For
                            End If
                        End If
                    Next
                    currentDay = currentDay.AddDays(1) ' เลื่อนวันไปวันถัดไป
                End While
            Next
        End With
    End Sub

    ' เพิ่มคอลัมน์ของวัน
    Private Sub AddDateColumns(startDate As DateTime, endDate As DateTime, columnIndex_color As Integer)

        ' Recreates every column of DataGridView1: nine fixed columns, whose indexes 0 to 8 the
        ' Display routines, CellPainting and CellContentClick rely on, then the timeline columns
        ' for the span. EnableHeadersVisualStyles is turned off so the yellow header for today can
        ' show.
        With Me.DataGridView1
            .Columns.Clear()
            .EnableHeadersVisualStyles = False

            ' เพิ่มคอลัมน์ปุ่มดำ
            Dim btnColumn As New DataGridViewButtonColumn()
            ' The button column shows "..." in every cell; CellContentClick recognises it by this
            ' header text to open the task menu.
            btnColumn.Name = "..."
            btnColumn.HeaderText = "..."
            btnColumn.Text = "..."
            btnColumn.UseColumnTextForButtonValue = True ' ใช้คำเดียวกันทั้งหัว & ปุ่ม
            .Columns.Add(btnColumn)
            ' เพิ่มคอลัมน์คงที่
            .Columns.Add("ลำดับ", "ลำดับ")
            .Columns.Add("Rowsid", "Rowsid")
            .Columns.Add("การดำเนินการ", "การดำเนินการ")
            .Columns.Add("วันเริ่ม - วันสิ้นสุด", "วันเริ่ม - วันสิ้นสุด")
            .Columns.Add("วันคงเหลือ", "วันคงเหลือ")
            .Columns.Add("วันเสร็จ", "วันเสร็จ")
            .Columns.Add("เกินกำหนด", "เกินกำหนด")
            .Columns.Add("ผลการประเมิณ", "ผลประเมิณ")
            '' ตั้งค่าความกว้างคอลัมน์ที่ต้องการ
            .Columns(0).Width = 40  ' BtnItem
            .Columns(1).Width = 50  ' ลำดับ
            ' Rowsid and the overdue-days column are hidden but still hold values: Rowsid is read
            ' on every click, and the hidden cell receives over_day.
            .Columns(2).Visible = False  ' Rowsid
            .Columns(3).Width = 500   ' การดำเนินการ
            .Columns(4).Width = 160 ' เลือกช่วงวัน
            .Columns(5).Width = 80  ' วันคงเหลือ
            .Columns(6).Width = 100  ' วันเสร็จ
            .Columns(7).Visible = False  ' เกินกำหนด
            .Columns(8).Width = 90  ' ผลการประเมิณ


            ' เพิ่ม สีคอลัมน์วันคงเหลือ
            .Columns(5).DefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)


            ' ตั้งค่า alignment สำหรับทุกคอลัมน์
            For i As Integer = 0 To .Columns.Count - 1
                ' This loop runs before any timeline column exists, so it aligns only the fixed
                ' ones: all headers centred, cells centred for the order column and from index 5
                ' on; timeline columns carry their own centred style.
                .Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter ' จัดตรงกลางที่ส่วนหัว
                If i = 1 Or i >= 5 Then
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' จัดตรงกลางที่เซลล์
                End If
            Next

            ' Set columns to be frozen
            For colnum As Integer = 0 To 3
                ' Freezing columns 0 to 3 keeps the button, order number and task detail in view
                ' while the timeline scrolls sideways.
                .Columns(colnum).Frozen = True
            Next

            ' สร้างคอลัมน์วันที่
            Dim difTotalDay As Integer = (endDate - startDate).Days
            ' Daily columns cover the whole month of startDate, first to last day, whatever
            ' endDate is, and are named "Day" plus MMdd. Example: startDate 14 Feb 2024 gives 29
            ' columns, Day0201 to Day0229.
            Dim currentDay As DateTime = GetFirstDayOfMonth(startDate)
            Dim currentMonth_end As DateTime = GetLastDayOfMonth(startDate)
            Dim todayDate As DateTime = Date.Today
            If difTotalDay <= 31 Then
                ' Loop ผ่านเดือน
                While currentDay <= currentMonth_end
                    Dim thaiDayShort As String = GetThaiDayShortName(currentDay.DayOfWeek)
                    Dim headerText As String = $"{thaiDayShort}.{currentDay.ToString("dd MMM")}"

                    ' Create column for each day
                    Dim column As New DataGridViewTextBoxColumn() With {
                        .Name = "Day" & currentDay.ToString("MMdd"),
                        .HeaderText = headerText,
                        .Width = 40,
                        .DefaultCellStyle = New DataGridViewCellStyle() With {
                            .Alignment = DataGridViewContentAlignment.MiddleCenter
                        }
                    }

                    DataGridView1.Columns.Add(column)

                    ' เช็คว่าเป็น "วันนี้" ให้ไฮไลต์สี
                    If currentDay = todayDate Then
                        column.HeaderCell.Style.BackColor = Color.Yellow
                        column.HeaderCell.Style.ForeColor = Color.Black
                    End If

                    ' Move to next day
                    currentDay = currentDay.AddDays(1)
                End While

            ElseIf difTotalDay <= 365 Then
                ' Monthly columns run from January of the start year to December of the end year,
                ' so a span from Nov 2024 to Mar 2025 yields 24 columns. Names repeat each year,
                ' "Month01" appears again in the second year, which is why DisplayMonthlyColumns
                ' derives the year from the column position.
                Dim currentMonth As DateTime = New DateTime(startDate.Year, 1, 1)
                Dim endMonth_last As DateTime = New DateTime(endDate.Year, 12, 1)

                ' Loop ผ่านเดือน
                While currentMonth <= endMonth_last
                    ' คำนวณวันสุดท้ายของเดือน
                    Dim currentMonth_end2 As DateTime = currentMonth.AddMonths(1).AddDays(-1)
                    ' The month end is clipped to endDate only for the today test: a month header
                    ' is yellow when today lies between its first day and that clipped end.
                    ' Example: endDate 10 Mar and today 20 Mar leave March unhighlighted.
                    If currentMonth_end2 > endDate Then
                        currentMonth_end2 = endDate
                    End If
                    ' รูปแบบหัวเดือน
                    Dim headerText As String = currentMonth.ToString("MMM yy")

                    ' Create column for each month
                    Dim column As New DataGridViewTextBoxColumn() With {
                        .Name = "Month" & currentMonth.ToString("MM"),
                        .HeaderText = headerText,
                        .Width = 80, ' กว้างขึ้นเพื่อแสดงมากกว่า
                        .DefaultCellStyle = New DataGridViewCellStyle() With {
                            .Alignment = DataGridViewContentAlignment.MiddleCenter
                        }
                    }

                    DataGridView1.Columns.Add(column)

                    If todayDate >= currentMonth AndAlso todayDate <= currentMonth_end2 Then
                        ' เป็น "วัน , เดือน" นี้
                        column.HeaderCell.Style.BackColor = Color.Yellow
                        column.HeaderCell.Style.ForeColor = Color.Black
                    End If

                    ' Move to next month
                    currentMonth = currentMonth.AddMonths(1)
                End While
            Else
                ' Yearly columns add one spare year on each side, so a span from 2023 to 2025
                ' gives Year2022 to Year2026. Headers show the Buddhist Era year, the Gregorian
                ' year plus 543; 2025 is shown as 2568.
                For YearNum As Integer = startDate.Year - 1 To endDate.Year + 1
                    ' รูปแบบหัวปี
                    Dim headerText As String = $"ปี {(YearNum + 543).ToString("####")}"

                    ' Create column for each year
                    Dim column As New DataGridViewTextBoxColumn() With {
                        .Name = "Year" & YearNum.ToString(),
                        .HeaderText = headerText,
                        .Width = 80,
                        .DefaultCellStyle = New DataGridViewCellStyle() With {
                            .Alignment = DataGridViewContentAlignment.MiddleCenter
                        }
                    }
                    DataGridView1.Columns.Add(column)
                    If todayDate.Year = YearNum Then ' เช็คปีนี้
                        column.HeaderCell.Style.BackColor = Color.Yellow
                        column.HeaderCell.Style.ForeColor = Color.Black
                    End If
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' Maps a DayOfWeek to the Thai abbreviation used in daily headers; each of the seven values
    ''' has its own case, so the empty result is only reached for values outside the enum.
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


    ' สร้างหลอดสถานะ
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Paints the rating column as a bar for any row whose detail cell is not empty, which
        ' leaves the blank default row alone. Setting e.Handled stops the grid's own painting, so
        ' the rating text is not drawn; Bar.PintaDegradado2 is called first with white and then
        ' with the rating colour, and an unknown or empty rating exits after the white pass.
        ' Exceptions are swallowed so painting continues.
        Try
            Dim dataGridView3 As DataGridView = Me.DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                ' ตรวจสอบว่าเป็นคอลัมน์ผลประเมินที่เราต้องการ
                If e.ColumnIndex = Columns._Columns Then
                    Dim Task_name As Object = dataGridView3.Rows(e.RowIndex).Cells(3).Value
                    If Task_name IsNot Nothing AndAlso Not IsDBNull(Task_name) AndAlso Task_name.ToString().Trim() <> "" Then
                        e.Handled = True
                        Dim totalTask As Double = 100
                        Dim completeTask As Double = 100
                        Dim colorTask As Color = Color.White


                        Bar.PintaDegradado2(colorTask, e, completeTask, totalTask, Color.White)

                        ' สี progressbar
                        Dim task_status As String = dataGridView3.Rows(e.RowIndex).Cells(Sells_status_colum).Value?.ToString()

                        ' Colours run from Red for 'น้อยที่สุด', 4 or more days late, to Green for
                        ' 'มากที่สุด', finished early, following the over_status bands computed in
                        ' LoadDataToGrid.
                        Select Case task_status
                            Case "น้อยที่สุด" : colorTask = Color.Red
                            Case "น้อย" : colorTask = Color.OrangeRed
                            Case "ปานกลาง" : colorTask = Color.Yellow
                            Case "มาก" : colorTask = Color.LightGreen
                            Case "มากที่สุด" : colorTask = Color.Green
                            Case Else : Exit Sub
                        End Select

                        Bar.PintaDegradado2(colorTask, e, completeTask, totalTask, colorTask)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ' เหตุการณ์เพื่อตรวจสอบเมื่อเปิด ContextMenuStrip1
    Private Sub ContextMenuStrip1_target_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1_target.Opening
        ' ตั้งค่าเริ่มต้น
        Btn_Delete_target.Enabled = False
        ' Each opening resets delete to disabled with its restricted caption, then enables it only
        ' when the user has chk_53 and a target is selected.
        Btn_Delete_target.Text = "3. ลบหัวข้อแผนงาน(จำกัดสิทธิ์)"

        ' ตรวจสอบสิทธิ์ของผู้ใช้งาน
        If M_permiss.HasPermission("chk_53") Then ' เป็นคนสร้าง ถึงลบได้
            Btn_Delete_target.Text = "3. ลบหัวข้อแผนงาน"

            ' ถ้ามี select_tgid ให้เปิดการใช้งาน Btn_Delete
            If Not String.IsNullOrEmpty(select_tgid) Then
                Btn_Delete_target.Enabled = True
            End If
        End If
    End Sub
    ' เหตุการณ์เพื่อตรวจสอบเมื่อเปิด ContextMenuStrip2
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' ตั้งค่าเริ่มต้น
        btn_edit_task.Enabled = False
        ' Both items are reset on every opening: editing needs only a selected task, deleting also
        ' needs chk_53. Rowsid is cleared on each grid click, so a click on a row without a Rowsid
        ' leaves both off.
        btn_edit_task.Text = "2. เปลี่ยนสถานะดำเนินการ"
        btn_delete_task.Enabled = False
        btn_delete_task.Text = "3. ลบการดำเนินการ(จำกัดสิทธิ์)"

        ' ถ้ามี Rowsid ให้เปิดการใช้งาน Btn_edit
        If Not String.IsNullOrEmpty(Rowsid) Then
            btn_edit_task.Enabled = True
        End If

        ' ตรวจสอบสิทธิ์ของผู้ใช้งาน
        If M_permiss.HasPermission("chk_53") Then ' เป็นคนสร้าง ถึงลบได้
            btn_delete_task.Text = "3. ลบการดำเนินการ"
            ' ถ้ามี Rowsid ให้เปิดการใช้งาน Btn_Delete 
            If Not String.IsNullOrEmpty(Rowsid) Then
                btn_delete_task.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rowsid is cleared and then refilled from hidden column 2 of the clicked row, so every click
    ''' redefines the selected task. Clicking a drawn day opens the task editor directly; clicking
    ''' the "..." button cell opens the task menu at the cursor.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Cursor.Current = Cursors.WaitCursor
        Dim dataGridView2 As DataGridView = Me.DataGridView1
        Rowsid = ""
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.RowIndex < dataGridView2.Rows.Count Then
            ' ดึงค่าของเซลล์
            Dim sells_no_Value = dataGridView2.Rows(e.RowIndex).Cells(2).Value
            If sells_no_Value IsNot Nothing Then
                Rowsid = sells_no_Value.ToString()
                Detailtask = CStr(dataGridView2.Rows(e.RowIndex).Cells(3).Value)
            End If

            ' ตรวจสอบว่าคลิกที่ LinkCell ตั้งแต่คอลัมน์ 4 หรือไม่
            If e.ColumnIndex >= 4 AndAlso TypeOf dataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewLinkCell Then
                ' Only drawn days are link cells; filler cells are plain text, so clicking them
                ' does nothing.
                Open_target_ad_task(Rowsid)
            Else
                Dim columnHeaderText As String = dataGridView2.Columns(e.ColumnIndex).HeaderText
                If columnHeaderText = "..." Then
                    Dim mousePoint As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip2.Show(mousePoint)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the new-target dialog for users with chk_32. It fills the dialog's lists from the
    ''' database, preselects the signed-in user's full name and fixes the status to "รอดำเนินการ"
    ''' with the box disabled, so a new target always starts with that status; changing the owner
    ''' needs chk_34. ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub btn_ad_target_name_Click(sender As Object, e As EventArgs) Handles btn_ad_target_name.Click
        If Not M_permiss.HasPermission("chk_32") Then
            M_cd.msg_confirm("คุณไม่ได้รับสิทธิ์ให้ เพิ่มหัวข้อแผนงาน !", "แจ้งเตือน")
            Exit Sub
        End If

        With frm_target_ad_New
            M_cd.Sql = "select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account  Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EmName)

            .Combo_EmName.Text = M_permiss.Login_Fullname

            M_cd.Sql = "SELECT Tg.Group_name,Tgp.User_Permiss FROM TB_target_Group Tg 
               INNER JOIN TB_taget_permiss Tgp ON Tg.Group_name = Tgp.Group_name
               WHERE Tgp.User_Permiss='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_group_Name)
            M_cd.Sql = "SELECT Distinct TOP(100) tg_name from TB_taget_week order by tg_name"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_taget_name)

            .Combo_EmName.Enabled = M_permiss.HasPermission("chk_34") ' ตรวจสอบสิทธิ์
            .clear_textbox()
            .GroupBox1.Enabled = True
            .Btn_Save_taget.Enabled = True
            .CheckEdit_Line_Post.Checked = True
            .ComboBox_status.Text = "รอดำเนินการ"
            .ComboBox_status.Enabled = False
            .Lbl_Title.Text = "บันทึกหัวข้อแผนงาน"
            .Btn_Save_taget.Text = "บันทึกข้อมูล"
            .Btn_Save_taget.ForeColor = Color.Blue
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Opens the same dialog as a new entry prefilled from the selected target: owner, group and
    ''' name come from its row, and the status is pinned to "รอดำเนินการ". lbl_id is not set on this
    ''' path, unlike the edit path, and row 0 is read, so the selected tg_id must still exist in
    ''' TB_taget_week.
    ''' </summary>
    Private Sub btn_adNew_Click(sender As Object, e As EventArgs) Handles btn_adNew.Click
        ' 1. ตรวจสอบ tg_id
        If String.IsNullOrEmpty(select_tgid) Then
            M_cd.msg_confirm("ไม่พบ tgid !", "แจ้งเตือน")
            Exit Sub
        End If

        With frm_target_ad_New
            ' 2. ล้างค่าก่อน
            .clear_textbox()

            ' 3. โหลดข้อมูลหลัก
            M_cd.Sql = $"select 
                tg_id, tg_name, 
                W_em_name, Group_name 
                from TB_taget_week 
                Where tg_id='" & select_tgid.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' 5. โหลด Combo
            M_cd.Sql = "select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account  Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EmName)
            .Combo_EmName.Text = dt.Rows(0)("W_em_name").ToString()

            M_cd.Sql = "SELECT Tg.Group_name,Tgp.User_Permiss 
            FROM TB_target_Group Tg 
            INNER JOIN TB_taget_permiss Tgp ON Tg.Group_name = Tgp.Group_name
            WHERE Tgp.User_Permiss='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_group_Name)
            .Combo_group_Name.Text = dt.Rows(0)("Group_name").ToString()

            M_cd.Sql = "SELECT Distinct TOP(100) tg_name from TB_taget_week order by tg_name"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_taget_name)
            .combo_taget_name.Text = dt.Rows(0)("tg_name").ToString()
            ' 6. สิทธิ์
            .Combo_EmName.Enabled = M_permiss.HasPermission("chk_34")

            ' 7. สถานะฟอร์ม
            .GroupBox1.Enabled = True
            .Btn_Save_taget.Enabled = True
            .CheckEdit_Line_Post.Checked = True
            .ComboBox_status.Text = "รอดำเนินการ"
            .ComboBox_status.Enabled = False

            .Lbl_Title.Text = "บันทึกหัวข้อแผนงาน"
            .Btn_Save_taget.Text = "บันทึกข้อมูล"
            .Btn_Save_taget.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    ' ไปหน้าแก้ไขหัวข้อแผนงาน
    Private Sub Btn_Edit_target_Click(sender As Object, e As EventArgs) Handles Btn_Edit_target.Click

        ' ตรวจสอบ tg_id
        If String.IsNullOrEmpty(select_tgid) Then
            M_cd.msg_confirm("ไม่พบ tgid !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Loads every field of the selected target, including amont_Day from DATEDIFF between its
        ' dates, into frm_target_ad_New in edit mode. Here the status list holds all three values
        ' and is enabled, the completion date defaults to today, chk_64 decides whether GroupBox1
        ' and the completion date can change, and lbl_id carries the tg_id.
        With frm_target_ad_New
            M_cd.Sql = $"select 
                tg_id,
                tg_date_start,
                tg_date_end,
                Group_name,
                W_em_name,
                tg_name,
                DATEDIFF(day,tg_date_start,tg_date_end)as amont_Day,
                tg_date_Success,
                tg_status
            from TB_taget_week
            Where tg_id='" & select_tgid.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            .lbl_id.Text = dt.Rows(0)("tg_id").ToString()

            M_cd.Sql = "select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account  Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EmName)
            .Combo_EmName.Text = dt.Rows(0)("W_em_name").ToString()

            M_cd.Sql = "SELECT Tg.Group_name,Tgp.User_Permiss 
            FROM TB_target_Group Tg 
            INNER JOIN TB_taget_permiss Tgp ON Tg.Group_name = Tgp.Group_name
            WHERE Tgp.User_Permiss='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_group_Name)
            .Combo_group_Name.Text = dt.Rows(0)("Group_name").ToString()

            M_cd.Sql = "SELECT Distinct TOP(100) tg_name from TB_taget_week order by tg_name"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_taget_name)
            .combo_taget_name.Text = dt.Rows(0)("tg_name").ToString()

            .DateTimePicker1_date_Start.Value = CDate(dt.Rows(0)("tg_date_start").ToString())
            .DateTimePicker2_date_End.Value = CDate(dt.Rows(0)("tg_date_end").ToString())
            .Txt_Amont_Day.Text = dt.Rows(0)("amont_Day").ToString()
            .DateTimePicker3_Succes.Value = Date.Today

            .ComboBox_status.Properties.Items.Clear()
            .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
            .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
            .ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")
            .ComboBox_status.Text = dt.Rows(0)("tg_status").ToString()
            .ComboBox_status.Enabled = True

            If M_permiss.HasPermission("chk_64") Then
                .GroupBox1.Enabled = True
                .DateTimePicker3_Succes.Enabled = True
            Else
                .GroupBox1.Enabled = False
                .DateTimePicker3_Succes.Enabled = False
            End If
            ' Edits open with the line post box unchecked, whereas both new-target paths open with
            ' it checked.
            .CheckEdit_Line_Post.Checked = False
            .Lbl_Title.Text = "แก้ไขหัวข้อแผนงาน"
            .Btn_Save_taget.Text = "แก้ไขข้อมูล"
            .Btn_Save_taget.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ' ไปหน้า frm_target_ad_task
    Private Sub Btn_ad_task_Click(sender As Object, e As EventArgs) Handles Btn_ad_task.Click
        Call Open_ad_task()

    End Sub
    Private Sub btn_ad_task_new_Click(sender As Object, e As EventArgs) Handles btn_ad_task_new.Click
        Call Open_ad_task()
    End Sub
    ''' <summary>
    ''' Shared by both add-task buttons: it requires chk_33 and a selected target, then opens
    ''' frm_target_ad_task with the target part read-only. Both task date pickers start at the
    ''' target's start date, the completion date is disabled, and the status list holds only the
    ''' first two values, so a task cannot be created as completed.
    ''' </summary>
    Private Sub Open_ad_task()
        If Not M_permiss.HasPermission("chk_33") Then
            M_cd.msg_confirm("คุณไม่ได้รับสิทธิ์ให้ เพิ่มการดำเนินงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        '1.เช็คเงื่อนไขข้อผิดพลาด
        If String.IsNullOrEmpty(select_tgid) Then
            M_cd.msg_confirm("ไม่พบ tgid กรุณาเลือกหัวข้อแผนงาน !", "แจ้งเตือน")

            Exit Sub
        End If

        With frm_target_ad_task

            M_cd.Sql = $"select 
                tg_id,
                tg_date_start,
                tg_date_end,
                Group_name,
                W_em_name,
                tg_name
            from TB_taget_week
            Where tg_id='" & select_tgid.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            .lbl_id.Text = dt.Rows(0)("tg_id").ToString()

            M_cd.Sql = "select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account  Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EmName)
            .Combo_EmName.Text = dt.Rows(0)("W_em_name").ToString()

            M_cd.Sql = "SELECT Tg.Group_name,Tgp.User_Permiss 
            FROM TB_target_Group Tg 
            INNER JOIN TB_taget_permiss Tgp ON Tg.Group_name = Tgp.Group_name
            WHERE Tgp.User_Permiss='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_group_Name)
            .Combo_group_Name.Text = dt.Rows(0)("Group_name").ToString()
            .combo_taget_name.Text = dt.Rows(0)("tg_name").ToString()

            .DateTimePicker1_target_start.Value = CDate(dt.Rows(0)("tg_date_start").ToString())
            .DateTimePicker2_target_end.Value = CDate(dt.Rows(0)("tg_date_end").ToString())
            .GroupBox1.Enabled = False

            .DateTimePicker3_Start.Value = CDate(dt.Rows(0)("tg_date_start").ToString())
            .DateTimePicker4_End.Value = CDate(dt.Rows(0)("tg_date_start").ToString())
            .DateTimePicker5_Succes.Value = Date.Today
            .DateTimePicker5_Succes.Enabled = False

            .Group2_Operation.Enabled = True
            .DateTimePicker3_Start.Enabled = True
            .DateTimePicker4_End.Enabled = True
            .Txt_Amont_Day.Enabled = True

            .ComboBox_status.Properties.Items.Clear()
            .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
            .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
            .ComboBox_status.Text = "รอดำเนินการ"

            .Lbl_Title.Text = "เพิ่มหัวข้อดำเนินการ"
            .Btn_Save_taget.Text = "บันทึกข้อมูล"
            .Btn_Save_taget.ForeColor = Color.Blue
            .ShowDialog()
        End With

    End Sub

    Private Sub btn_edit_task_Click(sender As Object, e As EventArgs) Handles btn_edit_task.Click
        If String.IsNullOrEmpty(Rowsid) Then
            M_cd.msg_confirm("ไม่พบ Rowsid !", "แจ้งเตือน")

            Exit Sub
        End If
        Open_target_ad_task(Rowsid)
    End Sub
    ' ไปหน้าแก้ไข target_ad_task
    Public Function Open_target_ad_task(Rowsid As String) As String
        ' Loads one task joined to its target on tg_id and opens the task dialog in edit mode. The
        ' Rowsid parameter hides the field of the same name, so the field is not read here; the
        ' status list has all three values, chk_64 decides whether the task dates and completion
        ' date can change, and the received Rowsid is returned once the dialog closes.
        Dim otherForm As frm_target_ad_task = My.Forms.frm_target_ad_task
        ' เรียกใช้ฟังก์ชันจัดการฐานข้อมูลและคืนค่าเป็น DataTable
        M_cd.Sql = $"select 
                Rowsid,
                tg_date_start,
                tg_date_end,
                Group_name,
                tg_name,
                detail,
                W_em_name,
                date_start,
                date_end,
                date_success,
                status,
                DATEDIFF(day,date_start,date_end)as amont_Day
            from TB_taget_week W
			INNER JOIN TB_taget_week_sub Ws ON W.tg_id=Ws.tg_id
            Where Rowsid='" & Replace(Rowsid, "'", "''") & "'"

        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        With otherForm
            .lbl_id.Text = dt.Rows(0)("Rowsid").ToString()

            M_cd.Sql = "select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account  Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EmName)
            .Combo_EmName.Text = dt.Rows(0)("W_em_name").ToString()

            M_cd.Sql = "SELECT Tg.Group_name,Tgp.User_Permiss 
            FROM TB_target_Group Tg 
            INNER JOIN TB_taget_permiss Tgp ON Tg.Group_name = Tgp.Group_name
            WHERE Tgp.User_Permiss='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_group_Name)
            .Combo_group_Name.Text = dt.Rows(0)("Group_name").ToString()

            .combo_taget_name.Text = dt.Rows(0)("tg_name").ToString()
            .DateTimePicker1_target_start.Value = CDate(dt.Rows(0)("tg_date_start").ToString())
            .DateTimePicker2_target_end.Value = CDate(dt.Rows(0)("tg_date_end").ToString())
            .Txt_Amont_Day.Text = dt.Rows(0)("amont_Day").ToString()
            .GroupBox1.Enabled = False

            .Txt_detail.Text = dt.Rows(0)("detail").ToString()
            .DateTimePicker3_Start.Value = CDate(dt.Rows(0)("date_start").ToString())
            .DateTimePicker4_End.Value = CDate(dt.Rows(0)("date_end").ToString())
            .DateTimePicker5_Succes.Value = Date.Today

            .ComboBox_status.Properties.Items.Clear()
            .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
            .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
            .ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")
            .ComboBox_status.Text = dt.Rows(0)("status").ToString()

            If M_permiss.HasPermission("chk_64") Then
                .DateTimePicker3_Start.Enabled = True
                .DateTimePicker4_End.Enabled = True
                .Txt_Amont_Day.Enabled = True
                .DateTimePicker5_Succes.Enabled = True
            Else
                .DateTimePicker3_Start.Enabled = False
                .DateTimePicker4_End.Enabled = False
                .Txt_Amont_Day.Enabled = False
                .DateTimePicker5_Succes.Enabled = False
            End If

            .Lbl_Title.Text = "แก้ไขการดำเนินการ"
            .Btn_Save_taget.Text = "แก้ไขข้อมูล"
            .Btn_Save_taget.ForeColor = Color.Red
            .ShowDialog()
        End With

        ' ส่งค่า Rowsid กลับไป
        Return Rowsid
    End Function


    ' ลบหัวข้อแผนงาน 
    Private Sub Btn_Delete_target_Click(sender As Object, e As EventArgs) Handles Btn_Delete_target.Click

        ' ตรวจสอบ tgid
        If String.IsNullOrEmpty(select_tgid) Then
            M_cd.msg_confirm("ไม่พบ tgid !", "แจ้งเตือน")
            Exit Sub
        End If

        ' กำหนดความยาวสูงสุดของข้อความที่จะแสดง
        targetName = If(targetName.Length > 20, targetName.Substring(0, 20), targetName) ' ใช้ฟังก์ชัน Substring หากหัวข้อยาวกว่าให้ตัดออก

        ' แจ้งยืนยันการลบ
        If M_cd.confirm("คุณต้องการลบ ( " & targetName & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            ' Answering No leaves everything unchanged. The prompt shows at most the first 20
            ' characters of the name, so a 27-character name is cut after its 20th, and targetName
            ' keeps the shortened value.
            Exit Sub
        End If
        ' Task rows of the target are deleted first inside their own Try, whose failure is
        ' ignored, then the target row; only the row count of the target delete decides success.
        Cursor.Current = Cursors.WaitCursor

        '2.ลบข้อมูลตาราง TB_taget_week_sub ===========================
        Try
            Sql = "delete from TB_taget_week_sub where tg_id = '" & select_tgid.Replace("'", "''") & "'"
            cmd_excuteNonquery()
        Catch ex As Exception
        End Try

        '1.ลบข้อมูลตาราง TB_taget_week ===========================
        Sql = "delete from TB_taget_week where tg_id = '" & select_tgid.Replace("'", "''") & "'"
        Dim affectedRows As Integer
        affectedRows = cmd_excuteNonquery()

        If affectedRows = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            M_cd.msg_ok("ลบรายการ สำเร็จ", "สำเร็จ")
            ' The master reload clears select_tgid, so the following LoadDataToGrid runs with no
            ' target selected.
            Call getdata_GridControl1()
            Call LoadDataToGrid() ' รีเฟรชข้อมูลกริด
        End If
    End Sub

    ' ลบการดำเนินการ 
    Private Sub btn_delete_task_Click(sender As Object, e As EventArgs) Handles btn_delete_task.Click

        ' ตรวจสอบ Rowsid
        If String.IsNullOrEmpty(Rowsid) Then
            M_cd.msg_confirm("ไม่พบ Rowsid !", "แจ้งเตือน")
            Exit Sub
        End If

        ' กำหนดความยาวสูงสุดของข้อความที่จะแสดง
        Detailtask = If(Detailtask.Length > 20, Detailtask.Substring(0, 20), Detailtask) ' ใช้ฟังก์ชัน Substring หากหัวข้อยาวกว่าให้ตัดออก

        ' แจ้งยืนยันการลบ
        If M_cd.confirm("คุณต้องการลบ ( " & Detailtask & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            ' Answering No cancels; Detailtask keeps its shortened value, as targetName does in
            ' the target delete.
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        '2.ลบข้อมูลตาราง TB_taget_week_sub ===========================
        Sql = "delete from TB_taget_week_sub where Rowsid = '" & Rowsid.Replace("'", "''") & "'"
        ' This delete touches one task row only; on success the timeline is refreshed before the
        ' success message.
        Dim affectedRows As Integer
        affectedRows = cmd_excuteNonquery()

        If affectedRows = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            Call LoadDataToGrid() ' รีเฟรชข้อมูลกริด
            M_cd.msg_ok("ลบรายการ สำเร็จ", "สำเร็จ")
        End If

    End Sub
    ' พิมพ์        
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' Shows the print menu at the cursor's screen position.
        Dim mousePoint As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)
        ContextMenuStrip3_prit.Show(mousePoint)
    End Sub

    ' พิมพ์แผนงาน
    Private Sub btn_print_target_name_Click(sender As Object, e As EventArgs) Handles btn_print_target_name.Click

        ' Rebuilds the master list query with the current filters, differing only in giving an
        ' empty string instead of the status text in tg_date_SuccessTH. The SQL text is handed to
        ' a Telerik SqlDataSource that the report runs itself, so dt is not bound to the report.
        Dim frm_preview As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        Dim date_start As Date = DateTimePicker1.Value
        Dim date_end As Date = DateTimePicker2.Value
        Dim Text_search As String = M_gn.CleanTextinput(SearchControl1.Text)
        Dim emName As String = Frm_main.Lbl_Username.Text
        Dim group_name As String = Combo_group_Name.Text

        Dim sql_datesearch As String = "W.tg_date_start BETWEEN '" & M_gn.GetdateStart(date_start) & "' AND '" & M_gn.GetdateStart(date_end) & "' And Tpm.User_Permiss = '" & emName.Replace("'", "''") & "'AND (W.Group_name LIKE '%" & Text_search & "%' OR W.tg_name LIKE '%" & Text_search & "%')"

        Dim sql_group As String = If(group_name = "ทั้งหมด", "", " AND W.Group_name = '" & group_name.Replace("'", "''") & "'")

        Sql = $"SELECT TOP(1000)
			W.tg_id,
            W.Group_name,
            W.tg_name,
            FORMAT(W.tg_date_start, 'dd MMM yy', 'TH') AS start_dateTH,
            FORMAT(W.tg_date_End, 'dd MMM yy', 'TH') AS end_dateTH,
            FORMAT(
                    CASE 
                        WHEN W.tg_status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, W.tg_date_Success, W.tg_date_End)  
                        ELSE DATEDIFF(DAY, GETDATE(), W.tg_date_End)  
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
			CASE 
				WHEN W.tg_status = 'ดำเนินการสำเร็จ' THEN FORMAT(W.tg_date_Success, 'dd MMM yy', 'TH') 
				ELSE ''  
			END AS tg_date_SuccessTH,
            W.tg_status
        FROM TB_taget_week W
        INNER JOIN TB_taget_permiss Tpm ON W.Group_name = Tpm.Group_name
        WHERE {sql_datesearch} {sql_group}
        ORDER BY Group_name,tg_name ASC"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' สร้าง Report
        Dim Report1 As New Report_target_list()
        Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()

        ' ตั้งค่าเชื่อมต่อฐานข้อมูล
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report and any other
            ' value Cn_Report2; both receive the same SQL.
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = Sql
        Else
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = Sql
        End If
        Report1.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  " & "ถึง" & "  " & Format(DateTimePicker2.Value, "dd MMM yy")
        ' ดึงข้อมูลชื่อร้าน และโลโก้
        Sql = $"select * from tb_Shop"
        ' Sql is reused for the shop query only after SelectCommand has taken the report SQL, so
        ' the report keeps the list query. Row 0 of tb_Shop supplies the header name and address,
        ' so that table needs at least one row.
        Dim dt_Shop As DataTable = cmd_excuteTeDataTable()
        Report1.txt_shop_name.Value = dt_Shop.Rows(0)("Shop_Name").ToString()
        Report1.txt_shop_add.Value = dt_Shop.Rows(0)("Shop_Address").ToString() & " " & dt_Shop.Rows(0)("Shop_Address2").ToString() & " " & dt_Shop.Rows(0)("Shop_Phone").ToString()

        ' A missing or unreadable logo leaves the picture empty instead of stopping the print.
        Try
            ' สมมติว่า dt_Shop เป็น DataTable ที่มีโลโก้
            Dim imageBytes As Byte() = DirectCast(dt_Shop.Rows(0)("Pic"), Byte())
            Report1.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
        Catch ex As Exception
        End Try

        ' ผูกข้อมูลรายงาน
        Report1.DataSource = sqlDataSource1
        frm_preview.ReportViewer_PrintPreview.ReportSource = Report1
        frm_preview.ReportViewer_PrintPreview.RefreshReport()

        ' เปิดฟอร์มแสดงรายงาน
        frm_preview.ShowDialog()
    End Sub

    ' พิมพ์การดำเนินการ
    Private Sub btn_print_task_Click(sender As Object, e As EventArgs) Handles btn_print_task.Click

        ' Prints tasks of every target matching the master filters, not only the selected one: the
        ' date filter is on task date_start, the search text matches detail, target name or group,
        ' and the task panel's status box adds a status condition. Unlike LoadDataToGrid, over_day
        ' is NULL for tasks not completed.
        Dim frm_preview As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor
        Dim date_start As Date = DateTimePicker1.Value
        Dim date_end As Date = DateTimePicker2.Value

        Dim Text_search As String = M_gn.CleanTextinput(SearchControl1.Text)
        Dim emName As String = Frm_main.Lbl_Username.Text
        Dim status As String = ComboBox_status.Text
        Dim group_name As String = Combo_group_Name.Text
        Dim sql_datesearch As String = "date_start BETWEEN '" & M_gn.GetdateStart(date_start) & "' AND '" & M_gn.GetdateStart(date_end) & "' " & "AND (detail LIKE '%" & Text_search & "%' OR tg_name LIKE '%" & Text_search & "%' OR W.Group_name LIKE '%" & Text_search & "%') AND Tpm.User_Permiss='" & emName.Replace("'", "''") & "'"
        Dim sql_status As String = If(status = "ทั้งหมด", "", " AND status = '" & status.Replace("'", "''") & "'")

        Dim sql_group As String = If(group_name = "ทั้งหมด", "", " AND W.Group_name = '" & group_name.Replace("'", "''") & "'")


        Sql = $"SELECT 
            date_start, 
            date_end,
	        W.W_em_name,
            W.Group_name,
            W.tg_name,
            detail,
            MIN(date_start) OVER() AS min_start_date,
            MAX(date_end) OVER() AS max_end_date,
            FORMAT(date_start,'dd MMM yy','TH') AS tg_dateTH, 
            FORMAT(date_start,'dd MMM yy','TH') AS date_startTH, 
            FORMAT(date_end,'dd MMM yy','TH') AS date_endTH,
	        FORMAT(
                CASE 
			        WHEN status = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, date_success, date_end)  
                    ELSE DATEDIFF(DAY, GETDATE(), date_end)  
                END, 
                            '#,0'
             ) AS Datediff_end_date,
	         date_success,
             status,
                CASE 
                    WHEN status = 'ดำเนินการสำเร็จ' THEN FORMAT(date_success,'dd MMM yy','TH')
                    ELSE status
                END AS status_result,
    
            -- คำนวณจำนวนวันที่เลยกำหนด
	            CASE 
                WHEN status = 'ดำเนินการสำเร็จ' THEN 
		         DATEDIFF(DAY, date_end, date_success)
                ELSE NULL
            END AS over_day,

            -- ประเมินระดับจาก over_day
        CASE 
            WHEN status = 'ดำเนินการสำเร็จ' THEN
                CASE 
                    WHEN DATEDIFF(DAY, date_end, date_success) >= 4 THEN 'น้อยที่สุด'
                    WHEN DATEDIFF(DAY, date_end, date_success) BETWEEN 2 AND 3 THEN 'น้อย'
                    WHEN DATEDIFF(DAY, date_end, date_success) = 1 THEN 'ปานกลาง'
                    WHEN DATEDIFF(DAY, date_end, date_success) = 0 THEN 'มาก'
                    WHEN DATEDIFF(DAY, date_end, date_success) < 0 THEN 'มากที่สุด'
                END
            ELSE NULL
        END AS over_status

        FROM TB_taget_week W
        INNER JOIN TB_taget_week_sub Ws ON w.tg_id=Ws.tg_id
        INNER JOIN TB_taget_permiss Tpm ON W.Group_name = Tpm.Group_name
            WHERE {sql_datesearch} {sql_status} {sql_group}  
            ORDER BY tg_name,date_start ASC"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' สร้าง Report
        Dim Report1 As New Report_target_task()
        Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()

        ' ตั้งค่าเชื่อมต่อฐานข้อมูล
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = Sql
        Else
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = Sql
        End If
        Report1.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  " & "ถึง" & "  " & Format(DateTimePicker2.Value, "dd MMM yy")
        ' ดึงข้อมูลชื่อร้าน และโลโก้
        Sql = $"select * from tb_Shop"
        Dim dt_Shop As DataTable = cmd_excuteTeDataTable()
        Report1.txt_shop_name.Value = dt_Shop.Rows(0)("Shop_Name").ToString()
        Report1.txt_shop_add.Value = dt_Shop.Rows(0)("Shop_Address").ToString() & " " & dt_Shop.Rows(0)("Shop_Address2").ToString() & " " & dt_Shop.Rows(0)("Shop_Phone").ToString()

        Try
            ' สมมติว่า dt_Shop เป็น DataTable ที่มีโลโก้
            Dim imageBytes As Byte() = DirectCast(dt_Shop.Rows(0)("Pic"), Byte())
            Report1.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
        Catch ex As Exception
        End Try

        ' ผูกข้อมูลรายงาน
        Report1.DataSource = sqlDataSource1
        frm_preview.ReportViewer_PrintPreview.ReportSource = Report1
        frm_preview.ReportViewer_PrintPreview.RefreshReport()

        ' เปิดฟอร์มแสดงรายงาน
        frm_preview.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes the selected tg_id to frm_target_Chat through its label and opens it modally; without
    ''' a selection only the warning is shown.
    ''' </summary>
    Private Sub btn_post_message_Click(sender As Object, e As EventArgs) Handles btn_post_message.Click
        ' 1. ตรวจสอบ tg_id
        If String.IsNullOrEmpty(select_tgid) Then
            M_cd.msg_confirm("ไม่พบ tgid !", "แจ้งเตือน")
            Exit Sub
        End If

        With frm_target_Chat
            .lbl_tg_id.Text = select_tgid
            .ShowDialog()
        End With
    End Sub
End Class
