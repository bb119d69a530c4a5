' Lists construction-plan houses in a DevExpress grid grouped by project and, for the house the
' user clicks, draws that house's tasks as a Gantt-style chart in DataGridView1. Context menus
' add, edit and delete houses and tasks, and a print button feeds a Telerik report. Search text,
' the project combo and the house-status combo feed getdata_GridControl1, which writes its query
' into the shared Sql variable, runs it and binds the result. A row click stores homeid and calls
' Getdata_home_task, which builds day, month or year columns through AddDateColumns and then fills
' them with the matching Display method. homeid and taskid are form-level state shared by the
' click handlers, the menus and the edit and delete actions, so a house row or a task cell must be
' clicked before those actions have an id to work on.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository


Public Class frm_plan_home_gantt_chart
    ''' <summary>
    ''' Id of the house last picked, set by a grid row click or the grid's edit button. Task
    ''' loading, task adding, house editing and house deleting all read it. Reloading the house grid
    ''' does not clear it, so it can still name a house that the current filter hides.
    ''' </summary>
    Dim homeid As String
    ''' <summary>
    ''' Task id read from hidden column 2 of the clicked chart row in DataGridView1_CellClick. The
    ''' task edit and task delete menu items use it.
    ''' </summary>
    Dim taskid As String
    ''' <summary>
    ''' The first three entries are status values that the SQL filters compare with the status
    ''' columns. The last entry, ทั้งหมด, is the no-filter choice: whenever a combo's text equals
    ''' it, the matching WHERE clause is left out.
    ''' </summary>
    Dim statusList As String() = New String() {"รอดำเนินการ", "ดำเนินการแล้ว", "ดำเนินการสำเร็จ", "ทั้งหมด"}
    ''' <summary>
    ''' Evaluated once, when the form instance is created. Admin queries skip the tb_User_Project
    ''' join, so admins see every project. Other users see only projects linked to their username.
    ''' </summary>
    Dim isAdmin As Boolean = (M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้จัดการ" OrElse M_permiss.Division = "Admin")
    ''' <summary>
    ''' Copied from the main form's label when this form is constructed, so a later change to that
    ''' label does not reach this form. Each use doubles single quotes before the value goes into
    ''' SQL.
    ''' </summary>
    Dim User_Permiss As String = Frm_main.Lbl_Username.Text
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Fills the project combo first and then sets both status combos to the no-filter entry. The
    ''' house grid itself is loaded by the Activated handler, which runs after Load.
    ''' </summary>
    Private Sub frm_plan_home_gantt_chart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetComboProjectName()
        PopulateComboBox(Me.ComboStatus_home)
        PopulateComboBox(Me.ComboStatus_task)
    End Sub

    ''' <summary>
    ''' Replaces all items with statusList and selects the no-filter entry through Text, so calling
    ''' it again also resets that filter.
    ''' </summary>
    Public Sub PopulateComboBox(combo As ComboBox)
        combo.Items.Clear()
        combo.Items.AddRange(statusList)
        combo.Text = "ทั้งหมด"
    End Sub

    Friend Sub GetComboProjectName()
        ' Admins get up to 500 project names from TB_Project. Other users get only projects joined
        ' to their username through tb_User_Project. In both branches the no-filter entry is
        ' appended after the names and then selected.
        If isAdmin Then
            'ดึงข้อมูลเเสดง combobox ชื่อโครงการ
            Sql = "SELECT TOP(500) PJ_Name FROM TB_Project ORDER BY PJ_Name"
            ' The combo helper takes only the target control, so the query has to be placed in Sql
            ' right before this call.
            cmd_excuteComboBoxAndListBox(ComboProjectName)
            ComboProjectName.Items.Add("ทั้งหมด")
            ComboProjectName.Text = "ทั้งหมด"
        Else
            'ดึงข้อมูลเเสดง combobox ชื่อโครงการ
            Sql = "SELECT TOP(500) 
            pj.PJ_Name
            FROM tb_project pj 
            INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
			WHERE a.username='" & User_Permiss.Replace("'", "''") & "' ORDER BY pj.PJ_Name"
            cmd_excuteComboBoxAndListBox(ComboProjectName)
            ComboProjectName.Items.Add("ทั้งหมด")
            ComboProjectName.Text = "ทั้งหมด"
        End If
    End Sub

    Private Sub frm_plan_home_gantt_chart_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while a load runs or after one failed, so closing an error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        getdata_GridControl1()
    End Sub

    'ตัวกรอง
    Private Sub ComboHomeName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProjectName.SelectedIndexChanged
        ' A project change reloads the house grid. That reload also clears the task chart, because
        ' the previously chosen house may no longer be listed.
        getdata_GridControl1()
    End Sub

    Private Sub ComboStatus_home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStatus_home.SelectedIndexChanged
        getdata_GridControl1()
    End Sub

    'ค้นหา
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key press passes a per-control key and 1500 to StartDelayedAction instead of
        ' querying at once. The search button's ButtonClick handler runs the load immediately.
        StartDelayedAction("frm_plan_home_gantt_chart_SearchControl1", 1500, Sub()
                                                                                 getdata_GridControl1()
                                                                             End Sub)
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub

    'ดึงข้อมูลบ้าน
    Friend Sub getdata_GridControl1()
        ' Builds the house query from the search text, project filter, status filter and the
        ' user's rights, then binds the result. On the first load with rows it also sets up the
        ' grid columns, grouping, edit button and cell painting. The Remove/Add handler pairs and
        ' the add-if-absent checks let this setup run again on every reload.
        Cursor.Current = Cursors.WaitCursor

        'เเบ่งสิทธิ์ในการมอได้ข้อมูลของตัวเอง
        Dim Sql_Permiss As String = "AND a.Username = '" & User_Permiss.Replace("'", "''") & "'"

        ' คำสั่ง SQL สำหรับค้นหาข้อความ
        Dim SearchText As String = CleanTextinput(SearchControl1.Text)
        ' The search clause is always present and comes first in WHERE, so each optional filter
        ' can begin with AND. An empty search gives LIKE '%%', which matches every non-null value
        ' in those three columns.
        Dim Sql_SearchText As String = "(h.H_Name LIKE '%" & SearchText & "%' 
            OR h.H_Detail LIKE '%" & SearchText & "%' OR pj.PJ_Name LIKE '%" & SearchText & "%')"

        ' คำสั่ง SQL สำหรับกรองชื่อโครงการ
        Dim sql_ProjectName As String = ""
        ' Skipped when the combo is empty or shows the no-filter entry. Quotes in the project name
        ' are doubled.
        If Not String.IsNullOrEmpty(ComboProjectName.Text) AndAlso ComboProjectName.Text <> "ทั้งหมด" Then
            sql_ProjectName = "AND pj.PJ_Name = '" & ComboProjectName.Text.Replace("'", "''") & "'"
        End If

        ' คำสั่ง SQL สำหรับกรองสถานะ
        Dim sql_Status_home As String = ""
        ' Uses the same skip rule as the project filter, applied to the house plan status.
        If Not String.IsNullOrEmpty(ComboStatus_home.Text) AndAlso ComboStatus_home.Text <> "ทั้งหมด" Then
            sql_Status_home = "AND h.H_Status_plan ='" & ComboStatus_home.Text.Replace("'", "''") & "'"
        End If

        ' The two queries differ only in the tb_User_Project join and the permission clause, which
        ' sits in the non-admin WHERE. Datediff_end_date for the success status ดำเนินการสำเร็จ
        ' counts the days from the success date to the end date, where a positive value means the
        ' house finished early. For any other status it counts the days from today to the end
        ' date; for example, an end date three days away gives "3". The '#,0' format adds
        ' thousands separators, which GridView_CustomDrawCell strips before parsing.
        If isAdmin Then
            ' คำสั่ง SQL สำหรับดึงข้อมูล
            Sql = String.Format("SELECT TOP(1000) 
                pj.PJ_ID,
				pj.PJ_Name,
                h.H_ID,
                h.H_Name, 
                h.H_Detail,
                FORMAT(h.H_Date_Start, 'dd MMM yy', 'TH') AS start_dateTH,
                FORMAT(h.H_Date_End, 'dd MMM yy', 'TH') AS end_dateTH,
                FORMAT(
                    CASE 
                        WHEN h.H_Status_plan = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, h.H_Date_Success, h.H_Date_End)
                        ELSE DATEDIFF(DAY, GETDATE(), h.H_Date_End)  
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
					CASE 
						WHEN h.H_Status_plan = 'ดำเนินการสำเร็จ' THEN FORMAT(h.H_Date_Success, 'dd MMM yy', 'TH') 
						ELSE h.H_Status_plan  
					END AS H_Date_SuccessTH,
                h.H_Date_Success,
                h.H_Status_plan
            FROM tb_project pj
			INNER JOIN tb_home h ON pj.PJ_ID=h.PJ_ID
        WHERE {0} {1} {2} 
        ORDER BY PJ_Name ASC", Sql_SearchText, sql_ProjectName, sql_Status_home)   'ใส่การค้นหาเเละเเบ่ง status 
        Else
            ' คำสั่ง SQL สำหรับดึงข้อมูล
            Sql = String.Format("SELECT TOP(1000) 
                pj.PJ_ID,
				pj.PJ_Name,
                h.H_ID,
                h.H_Name, 
                h.H_Detail,
                FORMAT(h.H_Date_Start, 'dd MMM yy', 'TH') AS start_dateTH,
                FORMAT(h.H_Date_End, 'dd MMM yy', 'TH') AS end_dateTH,
                FORMAT(
                    CASE 
                        WHEN h.H_Status_plan = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, h.H_Date_Success, h.H_Date_End)
                        ELSE DATEDIFF(DAY, GETDATE(), h.H_Date_End)  
                    END, 
                    '#,0'
                ) AS Datediff_end_date,
					CASE 
						WHEN h.H_Status_plan = 'ดำเนินการสำเร็จ' THEN FORMAT(h.H_Date_Success, 'dd MMM yy', 'TH') 
						ELSE h.H_Status_plan  
					END AS H_Date_SuccessTH,
                h.H_Date_Success,
                h.H_Status_plan
            FROM tb_project pj
			INNER JOIN tb_home h ON pj.PJ_ID=h.PJ_ID
			INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
             WHERE {0} {1} {2} {3} 
            ORDER BY PJ_Name ASC", Sql_SearchText, sql_ProjectName, Sql_Permiss, sql_Status_home)   'ใส่การค้นหาเเละเเบ่ง status 
        End If

        'clear gridcontrol
        GridControl1.DataSource = Nothing

        ' ดำเนินการ SQL และกำหนด DataSource
        Dim dt As DataTable = cmd_excutedatatable()

        ' With no rows the DataSource stays Nothing and none of the column setup below runs, so
        ' the grid shows nothing.
        If dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt
            ' Assumes that the grid's main view is a GridView.
            Dim gridView As GridView = CType(GridControl1.MainView, GridView)

            ' เพิ่มคอลัมน์ลำดับ
            If gridView.Columns("RowNumber") Is Nothing Then
                ' The row-number column is inserted only when absent, so repeated loads do not
                ' stack copies of it.
                Dim rowNumberColumn As New DevExpress.XtraGrid.Columns.GridColumn()
                rowNumberColumn.Caption = "ลำดับ"
                rowNumberColumn.FieldName = "RowNumber"
                rowNumberColumn.VisibleIndex = 0 ' ตั้งให้เป็นคอลัมน์แรก
                rowNumberColumn.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                rowNumberColumn.OptionsColumn.AllowEdit = False ' ไม่อนุญาตให้แก้ไขในคอลัมน์นี้
                gridView.Columns.Insert(0, rowNumberColumn)
            End If
            ' Detaching before attaching keeps exactly one subscription across reloads. Without
            ' the RemoveHandler, each load would add another handler and the event would run
            ' several times.
            RemoveHandler gridView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            AddHandler gridView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData

            'ซ่อนคอลัมน์
            gridView.Columns("PJ_ID").Visible = False
            gridView.Columns("PJ_Name").Visible = False
            gridView.Columns("H_Date_Success").Visible = False
            gridView.Columns("H_ID").Visible = False
            ' Groups by the hidden project name. GroupFormat "{1}" shows only the value in group
            ' rows, without the column caption.
            gridView.Columns("PJ_Name").GroupIndex = 0 ' จัดกลุ่มตามชื่อโครงการ
            gridView.GroupFormat = "{1}" ' จัดรูปแบบ text ในการจัดกลุ่ม

            '''กำหนดค่าหัว-ท้ายของคอลัมน์'''
            gridView.Columns("H_Name").Caption = "ชื่อบ้าน"
            gridView.Columns("H_Detail").Caption = "รายละเอียด"
            gridView.Columns("start_dateTH").Caption = "วันเริ่มต้น"
            gridView.Columns("end_dateTH").Caption = "วันสิ้นสุด"
            gridView.Columns("Datediff_end_date").Caption = "วันคงเหลือ"
            gridView.Columns("H_Date_SuccessTH").Caption = "วันดำเนินการเสร็จ"
            gridView.Columns("H_Status_plan").Caption = "สถานะ"
            ' Datediff_end_date arrives as formatted text, so its alignment is set explicitly.
            gridView.Columns("Datediff_end_date").AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            gridView.Appearance.Row.Font = New Font("Tahoma", 9)
            gridView.Appearance.HeaderPanel.Font = New Font("Tahoma", 9, FontStyle.Bold)
            gridView.OptionsBehavior.Editable = False
            gridView.OptionsView.ShowGroupPanel = False ' ซ่อนส่วนที่ลากคอลัมน์มาจัดกลุ่มได้
            gridView.OptionsFind.AlwaysVisible = False '' ซ่อน Find Panel

            ' ตรวจสอบว่าเงื่อนไขการค้นหาหรือการกรองมีการใช้งาน
            If (Not String.IsNullOrEmpty(SearchText)) OrElse (ComboProjectName.Text <> "ทั้งหมด") OrElse (ComboStatus_home.Text <> "ทั้งหมด") Then
                ' Project groups stay collapsed while no filter is active. Once any search text,
                ' project or status filter is set, every group is expanded so the matching houses
                ' are shown directly.
                gridView.ExpandAllGroups()  'เเสดง gridview เต็ม
            End If

            ' เพิ่ม Event RowClick
            RemoveHandler gridView.RowClick, AddressOf GridView_RowClick
            AddHandler gridView.RowClick, AddressOf GridView_RowClick

            ' ไม่ให้ Sort คอลัมน์ใน GridView
            If gridView IsNot Nothing Then
                ' Sorting is turned off on every column present at this point, so rows keep the
                ' SQL ORDER BY PJ_Name order.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                    column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If

            'สร้าง column เเก้ไข เเบบ button
            If gridView.Columns("btn_edit") IsNot Nothing Then
                ' The button column is removed and rebuilt on each load so that it can be bound to
                ' the new repository item created below.
                gridView.Columns.Remove(gridView.Columns("btn_edit"))
            End If

            Dim buttonColumn_edit As New DevExpress.XtraGrid.Columns.GridColumn()
            buttonColumn_edit.Caption = "แก้ไข"
            buttonColumn_edit.FieldName = "btn_edit" ' ชื่อ field ของคอลัมน์
            buttonColumn_edit.UnboundType = DevExpress.Data.UnboundColumnType.String ' กำหนดให้คอลัมน์เป็น Unbound
            buttonColumn_edit.Visible = True ' แสดงคอลัมน์
            buttonColumn_edit.Width = 80 ' ตั้งความกว้างของคอลัมน์
            gridView.Columns.Add(buttonColumn_edit) ' เพิ่มคอลัมน์ใน GridView

            ' The whole view is made editable only so that the button cell can open its editor and
            ' raise ButtonClick. The loop below turns AllowEdit off for every other column, so
            ' those cells stay read-only.
            gridView.OptionsBehavior.Editable = True ' ให้แก้ไขข้อมูลใน GridView ได้

            buttonColumn_edit.OptionsColumn.AllowEdit = True ' อนุญาตแก้ไขในคอลัมน์ปุ่ม เเต่ค้างการ focus ไว้เเค่ช่องปุ่มเเก้ไข
            ' กำหนดไม่ให้แก้ไขคอลัมน์อื่น
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                If column.FieldName <> "btn_edit" Then ' ปุ่มเเก้ไขอนุญาติเเก้ไขให้ใช้งาน button ปุ่มได้
                    column.OptionsColumn.AllowEdit = False
                End If
            Next

            ' ลบปุ่มแบบเก่าออกก่อน
            For Each item As DevExpress.XtraEditors.Repository.RepositoryItem In GridControl1.RepositoryItems
                ' Exit For is required, because removing an item while For Each is still
                ' enumerating the collection would break the enumeration. Since one button item is
                ' added per load, removing one per load keeps a single button item in the grid.
                If TypeOf item Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(item)
                    Exit For
                End If
            Next

            ' สร้าง ButtonEdit ใหม่
            Dim btnRepositoryItem As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
            ' DisableTextEditor makes the cell act only as a button. BtnEdit_Click is attached to
            ' each new item, and the old item is dropped together with its handler.
            btnRepositoryItem.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            btnRepositoryItem.Buttons(0).Caption = "แก้ไข"
            btnRepositoryItem.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            btnRepositoryItem.Buttons(0).Appearance.ForeColor = Color.Red
            btnRepositoryItem.Buttons(0).Appearance.Options.UseForeColor = True
            AddHandler btnRepositoryItem.ButtonClick, AddressOf BtnEdit_Click
            ' เพิ่ม RepositoryItems ลงใน GridControl
            GridControl1.RepositoryItems.Add(btnRepositoryItem)

            ' กำหนด ColumnEdit โดยใช้ RepositoryItem ที่สร้าง
            buttonColumn_edit.ColumnEdit = btnRepositoryItem

            'ระบายสี ชื่อคอลัมน์
            RemoveHandler gridView.CustomDrawCell, AddressOf GridView_CustomDrawCell
            ' Uses the same detach-then-attach pattern as the other handlers, so cell painting
            ' runs once per cell.
            AddHandler gridView.CustomDrawCell, AddressOf GridView_CustomDrawCell
        End If

        ' Clears the task chart on every house reload, including when the query returns nothing.
        ' The chart's columns stay until the next task load rebuilds them.
        DataGridView1.Rows.Clear()
        LoadErrorShown = False
        ' End if the loagding times
        Cursor.Current = Cursors.Default
    End Sub

    ' สร้าง event method สำหรับตั้งค่าหมายเลขลำดับ อัตโนมัติ เเทนค่า primary ของตาราง
    Private Sub gridView_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs)
        ' ListSourceRowIndex is the row's position in the bound DataTable, so the number follows
        ' the query order and not the visual order. For example, the third row returned gets 3,
        ' whichever project group it falls in.
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            ' คำนวณหมายเลขลำดับตาม ListSourceRowIndex
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub

    Private Sub GridView_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs)
        ' Runs for each painted cell. Group rows have no DataRow, so GetDataRow returns Nothing
        ' for them and they are skipped.
        Dim view As GridView = CType(sender, GridView)
        Dim row As DataRow = view.GetDataRow(e.RowHandle)
        If row Is Nothing Then Exit Sub

        ' ดึงค่าคอลัมน์ Datediff_end_date เพื่อคำนวณ diff_days
        Dim datediffEndDateStr As String = row("Datediff_end_date").ToString().Replace(",", "")
        Dim diff_days As Integer
        ' When the text is not a number, TryParse leaves diff_days at 0, and that value falls into
        ' the OrangeRed case below.
        Integer.TryParse(datediffEndDateStr, diff_days)

        ' ดึงค่าคอลัมน์สถานะ
        Dim status As String = row("H_Status_plan").ToString()

        ' กำหนดการระบายสีตามคอลัมน์
        Select Case e.Column.FieldName
            ' Applies only to houses not yet in the success status. A value of 1, 0 or any
            ' negative number (overdue) paints OrangeRed. A value of 2 paints Yellow, and 3 or
            ' more leaves the cell unpainted.
            Case "end_dateTH"
                ' ระบายสีเฉพาะเมื่อ status ไม่ใช่ "ดำเนินการสำเร็จ"
                If status <> "ดำเนินการสำเร็จ" Then
                    ' ถ้าเหลือระยะเวลาไม่เกิน 1 วัน => สีแดงส้ม, ไม่เกิน 2 วัน => สีเหลือง
                    If diff_days <= 1 Then
                        e.Appearance.BackColor = Color.OrangeRed
                    ElseIf diff_days <= 2 Then
                        e.Appearance.BackColor = Color.Yellow
                    End If
                End If

            Case "Datediff_end_date"
                ' ตัวอักษรหนาในคอลัมน์ Datediff_end_date
                e.Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold)

            Case "H_Status_plan"
                ' ตรวจสอบว่าสถานะเป็น "ดำเนินการสำเร็จ" หรือไม่
                If status = "ดำเนินการสำเร็จ" Then
                    e.Appearance.BackColor = Color.LightGreen
                End If

            ' For unfinished houses this column holds the status text instead of a date, so it is
            ' greyed out.
            Case "H_Date_SuccessTH"
                ' ตรวจสอบเฉพาะเมื่อ status ไม่ใช่ "ดำเนินการสำเร็จ"
                If status <> "ดำเนินการสำเร็จ" Then e.Appearance.ForeColor = Color.LightGray   'สีตัวอักษร
        End Select
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ' Works from the focused row instead of the event arguments. Group rows have negative
        ' handles and are ignored.
        Dim view As GridView = CType(GridControl1.MainView, GridView)
        Dim rowHandle As Integer = view.FocusedRowHandle ' ตรวจสอบแถวที่ถูกเลือกใน GridView

        If rowHandle >= 0 Then
            ' Stores the house id that Btn_Edit_home_Click and Btn_Delete_home_Click read after
            ' the user picks a menu item.
            homeid = view.GetRowCellValue(rowHandle, "H_ID").ToString()

            ' แสดง ContextMenuStrip เมื่อคลิกปุ่ม ButtonEdit
            Dim menuLocation As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)

            'ต้องเลือกแถวก่อน ถึงจะโชว์เมนู
            If homeid <> "" Then
                ' Shown at the mouse position in screen coordinates.
                ' ContextMenuStrip1_home_Opening then sets which items are enabled.
                ContextMenuStrip1_home.Show(menuLocation)
            End If
        End If
    End Sub

    Private Sub GridView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        ' Only data rows have non-negative handles, so clicks on group rows do nothing.
        Dim view As GridView = CType(sender, GridView)
        Dim rowHandle As Integer = e.RowHandle ' ใช้ RowHandle ของแถวที่ถูกคลิก

        ' ตรวจสอบว่า rowHandle ไม่ใช่แถวว่าง หรือเป็นหัวข้อกลุ่ม
        If rowHandle >= 0 Then
            ' ดึงค่า homeid จากคอลัมน์ "H_ID"
            homeid = view.GetRowCellValue(rowHandle, "H_ID")

            ' reset ComboStatus_task
            ComboStatus_task.Text = "ทั้งหมด"
            ' reset SearchControl2
            SearchControl2.Text = ""

            ' Loads the chart with no search text. The task search box and status filter were
            ' reset just above, so the chart starts unfiltered for the newly chosen house.
            Getdata_home_task(homeid)
        End If
    End Sub

    'tastlstกิจกรรมย่อย
    Private Sub ComboStatus_phase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStatus_task.SelectedIndexChanged
        ' Reloads the tasks of the stored house using the new status and the current search text.
        Getdata_home_task(homeid, CleanTextinput(SearchControl2.Text))
    End Sub

    'ค้นหา กิจกรรมย่อย
    Private Sub SearchControl2_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl2.KeyUp
        StartDelayedAction("frm_plan_home_gantt_chart_SearchControl2", 1500, Sub()
                                                                                 Getdata_home_task(homeid, CleanTextinput(SearchControl2.Text))
                                                                             End Sub)
    End Sub

    Private Sub SearchControl2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl2.ButtonClick
        Getdata_home_task(homeid, CleanTextinput(SearchControl2.Text))
    End Sub

    'ดึงข้อมูลกิจกรรม
    Friend Sub Getdata_home_task(homeid As String, Optional SearchText As String = Nothing)

        ' Fetches the tasks of one house, rebuilds the date columns to fit the tasks' overall
        ' span, and fills one chart row per task. The span decides the layout: up to 31 days gives
        ' a daily layout, up to 365 days a monthly one, and anything longer a yearly one.
        Cursor.Current = Cursors.WaitCursor

        ' คำสั่ง SQL หลัก
        Dim Sql_homeid As String = "home_id='" & Replace(homeid, "'", "''") & "'"

        ' คำสั่ง SQL สำหรับค้นหาข้อความ
        Dim Sql_SearchText As String = ""
        ' Unlike the house grid, the search clause is added only when search text is given.
        If Not String.IsNullOrEmpty(SearchText) Then
            Sql_SearchText = " AND (task_name LIKE '%" & SearchText & "%' OR description LIKE '%" & SearchText & "%')"
        End If

        ' คำสั่ง SQL สำหรับกรองสถานะ
        Dim sql_status As String = ""
        If Not String.IsNullOrEmpty(ComboStatus_task.Text) AndAlso ComboStatus_task.Text <> "ทั้งหมด" Then
            sql_status = "AND status ='" & ComboStatus_task.Text.Replace("'", "''") & "'"
        End If

        ' รวมคำสั่ง SQL
        Sql = String.Format("SELECT TOP(1000)
			task_id,
			task_name,
			home_id,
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
        FROM tbl_plan_home_task
        WHERE {0} {1} {2} 
        ORDER BY start_date,task_name ASC", Sql_homeid, Sql_SearchText, sql_status)

        ' ดำเนินการ SQL
        Dim dt As DataTable = cmd_excutedatatable()

        ' ล้างข้อมูลก่อนใส่ใหม่
        With DataGridView1
            ' Rows are always cleared. Columns are replaced only when rows come back, so an empty
            ' result leaves the previous date headers in place.
            .Rows.Clear()

            If dt.Rows.Count > 0 Then
                ' ตรวจสอบความแตกต่างของ start_date และ end_date เพื่อกำหนดเลเอาท์
                Dim min_start_date As Date = dt.Rows(0)("min_start_date")
                Dim max_end_date As Date = dt.Rows(0)("max_end_date")
                ' Whole days between the earliest start and the latest end. For example, a task
                ' span from day 3 to day 28 of one month gives 25 (daily layout), a 40-day span
                ' gives the monthly layout, and a 400-day span gives the yearly one. Date cells
                ' begin at index 8, after the button, number, hidden task id, name, hidden
                ' description, date range, days-left and success columns that AddDateColumns
                ' creates.
                Dim diffInDays As Integer = (max_end_date - min_start_date).Days
                'กำหนด column วันที่
                Dim columnIndex_color As Integer = 8

                ' เพิ่ม Column วันที่
                AddDateColumns(min_start_date, max_end_date, columnIndex_color)

                ' These thresholds must stay equal to the ones in AddDateColumns. Otherwise the
                ' Display method would read columns built for a different layout; the yearly one,
                ' for instance, parses year numbers out of column names.
                If diffInDays <= 31 Then ' ถ้าห่างไม่เกิน 31 วัน => แบบ รายวัน

                    ' เรียกใช้ฟังก์ชัน แสดง-เน้นสีข้อมูลวันที่
                    DisplayDailyColumns(dt, columnIndex_color, min_start_date)

                ElseIf diffInDays <= 365 Then ' ถ้าห่างไม่เกิน 365 วัน => แบบ เป็นเดือน(columm ปัจจุบัน เดือนที่ เป็นสีเหลือง)

                    ' เรียกใช้ฟังก์ชัน แสดง-เน้นสีข้อมูลเดือน
                    DisplayMonthlyColumns(dt, columnIndex_color)

                Else ' ถ้าห่างมากกว่า 365 วัน => แบบ เป็น ปี(columm ปัจจุบัน เดือนที่ เป็นสีเหลือง)

                    ' เรียกใช้ฟังก์ชัน แสดง-เน้นสีข้อมูลปี
                    DisplayYearlyColumns(dt, columnIndex_color)

                End If
            End If

        End With
        ' End if the loagding times
        Cursor.Current = Cursors.Default
    End Sub

    ' ฟังก์ชัน แสดง-เน้นสีข้อมูลระหว่างวันใน DataGridView
    Private Sub DisplayDailyColumns(dt As DataTable, columnIndex_color As Integer, min_start_date As DateTime)
        ' Fills one chart row per task, writing rows at index i, which works because the rows were
        ' just cleared. Columns 1–7 get fixed values, every date column gets a grey filler day
        ' number, and the days the task covers are then replaced with link cells coloured by
        ' deadline and completion.
        With DataGridView1
            ' แสดงข้อมูล row
            For i As Integer = 0 To dt.Rows.Count - 1

                ' เพิ่มแถวว่างใน DataGridView
                .Rows.Add()
                .Rows(i).Height = 23

                ' These fixed cell indices must match the column order built in AddDateColumns.
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i)("task_id").ToString()
                .Rows(i).Cells(3).Value = dt.Rows(i)("task_name").ToString()
                .Rows(i).Cells(4).Value = dt.Rows(i)("description").ToString()
                ' Dates are converted to text and back with CDate, so this parsing goes through
                ' the current culture before FormatDateTH.
                .Rows(i).Cells(5).Value = FormatDateTH(CDate(dt.Rows(i)("start_date").ToString())) & " - " & FormatDateTH(CDate(dt.Rows(i)("end_date").ToString()))
                .Rows(i).Cells(6).Value = dt.Rows(i)("Datediff_end_date").ToString()
                .Rows(i).Cells(7).Value = dt.Rows(i)("Date_SuccessTH").ToString()

                'สีตัวเสร็จ
                If dt.Rows(i)("status").ToString() <> "ดำเนินการสำเร็จ" Then .Rows(i).Cells(7).Style.ForeColor = Color.Gray

                'ใส่สีระยะเวลา
                Dim tsk_star_date As Date = Convert.ToDateTime(dt.Rows(i)("start_date"))
                Dim tsk_end_date As Date = Convert.ToDateTime(dt.Rows(i)("end_date"))
                ' Converted for every task, but used only to place the green success cell of
                ' completed tasks.
                Dim tsk_date_success As Date = Convert.ToDateTime(dt.Rows(i)("date_success"))
                Dim currentDate As Date = tsk_star_date
                'วนลูปตั้งเเต่ columnIndex เพื่อให้เริ่มแสดงข้อมูลที่คอลัมน์นั้น
                For colIndex As Integer = columnIndex_color To .Columns.Count - 1
                    ' Filler: each date column shows its day of the month, with column 8 showing 1
                    ' and column 9 showing 2. This holds because daily columns begin on the 1st of
                    ' the start month.
                    .Rows(i).Cells(colIndex).Value = colIndex - columnIndex_color + 1
                    .Rows(i).Cells(colIndex).Style.ForeColor = Color.Gray
                Next colIndex

                ' Only the month numbers are compared, not the years.
                If tsk_star_date.Month = tsk_end_date.Month Then
                    ' ถ้าเริ่มต้นและสิ้นสุดอยู่ในเดือนเดียวกัน
                    While currentDate <= tsk_end_date
                        ' Maps a date to its column as the days since the 1st of the earliest
                        ' task's month plus 8. For example, day 5 of that month gives 4 + 8 = 12.
                        ' The bounds check drops days that fall outside the columns built for that
                        ' one month.
                        Dim columnIndex As Integer = (currentDate.Date - GetFirstDayOfMonth(min_start_date)).Days + columnIndex_color
                        If columnIndex >= columnIndex_color And columnIndex < .Columns.Count Then

                            ' สร้าง cell แบบ link เเละใส่ข้อมูล color
                            Dim linkCell As New DataGridViewLinkCell()
                            linkCell.Value = currentDate.Day.ToString()
                            ' ปรับแต่ง LinkBehavior เพื่อส่งผลกระทบต่อการแสดงผล
                            linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            linkCell.LinkColor = Color.Black
                            linkCell.VisitedLinkColor = Color.Black
                            ' เพิ่ม cell ลงใน DataGridView
                            .Rows(i).Cells(columnIndex) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(columnIndex + 1)
                            ' Light blue is the base bar colour. The deadline cases below may
                            ' override it.
                            .Rows(i).Cells(columnIndex).Style.BackColor = Color.FromArgb(128, 179, 255)

                            ' คำนวณค่า diff_days
                            Dim diff_days As Integer = (tsk_end_date - Today).Days
                            Select Case diff_days
                                ' With 1 or 2 days left, the bar days from today through today+2
                                ' turn yellow. For example, if the end is 2 days away, the cells
                                ' for today, tomorrow and the end day all turn yellow.
                                Case 1, 2
                                    If currentDate >= Today AndAlso currentDate <= Today.AddDays(2) Then
                                        .Rows(i).Cells(columnIndex).Style.BackColor = Color.Yellow ' สีเหลือง
                                    End If
                                ' On or past the deadline, only the end-date cell turns red, and
                                ' only if the task is not in the success status. The other bar
                                ' days stay blue.
                                Case Is <= 0
                                    ' ถึงกำหนดหรือเลยกำหนดแล้วยังไม่สำเร็จ ใส่สีแดงที่วันสิ้นสุด
                                    If currentDate = tsk_end_date AndAlso dt.Rows(i)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                        .Rows(i).Cells(columnIndex).Style.BackColor = Color.Red  ' สีแดง
                                    End If
                            End Select
                        End If
                        currentDate = currentDate.AddDays(1)
                    End While

                    ' ใส่สีบ้านที่เสร็จเเล้ว วันเสร็จ
                    If dt.Rows(i)("status").ToString() = "ดำเนินการสำเร็จ" Then
                        ' Runs after the bar loop, so the green success cell overrides any blue or
                        ' red already there. It can also land outside the bar, as long as the
                        ' success date falls within the built columns.
                        Dim columnIndex_date_success As Integer = (tsk_date_success.Date - GetFirstDayOfMonth(min_start_date)).Days + columnIndex_color
                        If columnIndex_date_success >= columnIndex_color And columnIndex_date_success < .Columns.Count Then
                            .Rows(i).Cells(columnIndex_date_success).Style.BackColor = Color.FromArgb(0, 230, 0)
                        End If
                    End If
                Else
                    ' ถ้าเริ่มต้นและสิ้นสุดอยู่ต่างเดือนกัน
                    While currentDate.Month = tsk_star_date.Month AndAlso currentDate <= tsk_end_date
                        ' When a task crosses into the next month, only its days in the start
                        ' month are drawn, because the loop stops when the month changes. No
                        ' deadline or success colours are applied in this case.
                        Dim columnIndex As Integer = (currentDate.Date - GetFirstDayOfMonth(min_start_date)).Days + columnIndex_color
                        If columnIndex >= columnIndex_color And columnIndex < .Columns.Count Then
                            ' สร้าง cell แบบ link เเละใส่ข้อมูล color
                            Dim linkCell As New DataGridViewLinkCell()
                            linkCell.Value = currentDate.Day.ToString()
                            ' ปรับแต่ง LinkBehavior เพื่อส่งผลกระทบต่อการแสดงผล
                            linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            linkCell.LinkColor = Color.Black
                            linkCell.VisitedLinkColor = Color.Black
                            ' เพิ่ม cell ลงใน DataGridView
                            .Rows(i).Cells(columnIndex) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(columnIndex + 1)
                            .Rows(i).Cells(columnIndex).Style.BackColor = Color.FromArgb(128, 179, 255)

                        End If
                        currentDate = currentDate.AddDays(1)
                    End While

                End If
            Next
        End With
    End Sub
    ' ฟังก์ชัน แสดง-เน้นสีข้อมูลเดือนใน DataGridView
    Private Sub DisplayMonthlyColumns(dt As DataTable, columnIndex_color As Integer)
        ' Monthly layout. Date column 8+k stands for the k-th month counted from January of the
        ' earliest task's year. As in the daily layout, each row gets grey fillers first, then
        ' link-cell bars, then the green success month.
        With DataGridView1
            'แสดงข้อมูล row
            For i As Integer = 0 To dt.Rows.Count - 1

                ' เพิ่มแถวว่างใน DataGridView
                .Rows.Add()
                .Rows(i).Height = 23

                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i)("task_id").ToString()
                .Rows(i).Cells(3).Value = dt.Rows(i)("task_name").ToString()
                .Rows(i).Cells(4).Value = dt.Rows(i)("description").ToString()
                .Rows(i).Cells(5).Value = FormatDateTH(CDate(dt.Rows(i)("start_date").ToString())) & " - " & FormatDateTH(CDate(dt.Rows(i)("end_date").ToString()))
                .Rows(i).Cells(6).Value = dt.Rows(i)("Datediff_end_date").ToString()
                .Rows(i).Cells(7).Value = dt.Rows(i)("Date_SuccessTH").ToString()

                'สีตัวเสร็จ
                If dt.Rows(i)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                    .Rows(i).Cells(7).Style.ForeColor = Color.Gray
                End If

                'ข้อมูลวันที่
                Dim tsk_star_date As Date = Convert.ToDateTime(dt.Rows(i)("start_date"))
                Dim tsk_end_date As Date = Convert.ToDateTime(dt.Rows(i)("end_date"))
                Dim tsk_date_success As Date = Convert.ToDateTime(dt.Rows(i)("date_success"))
                Dim currentDate As Date = tsk_star_date

                ' เฟเเต่ line สีเทา
                For Each column As DataGridViewColumn In DataGridView1.Columns
                    If column.Index >= columnIndex_color Then
                        ' Create a DateTime object for the first day of the current month
                        Dim firstDayOfMonth As DateTime = New DateTime(Convert.ToDateTime(dt.Rows(0)("min_start_date")).Year, 1, 1).AddMonths(column.Index - columnIndex_color)

                        ' Create a DateTime object for the last day of the current month
                        Dim lastDayOfMonth As DateTime = firstDayOfMonth.AddMonths(1).AddDays(-1)

                        ' The filler shows the day number of the month's last day, such as "31"
                        ' for a 31-day month.
                        .Rows(i).Cells(column.Index).Value = lastDayOfMonth.ToString("dd")
                        .Rows(i).Cells(column.Index).Style.ForeColor = Color.Gray
                    End If
                Next

                'ใส่สี ระยะเวลา
                While currentDate <= tsk_end_date
                    ' For each task day, the columns are scanned until the one whose month
                    ' contains that day is found, and Exit For stops the scan there. Each day
                    ' rewrites that month's cell with a fresh link cell, so the cell ends up
                    ' showing the task's last day in that month. For example, a task running from
                    ' day 10 to day 20 of one month leaves "20". Its colour is also set by the
                    ' last day written.
                    For Each column As DataGridViewColumn In DataGridView1.Columns
                        If column.Index >= columnIndex_color Then

                            ' Create a DateTime object for the first day of the current month
                            Dim firstDayOfMonth As DateTime = New DateTime(Convert.ToDateTime(dt.Rows(0)("min_start_date")).Year, 1, 1).AddMonths(column.Index - columnIndex_color)

                            ' Create a DateTime object for the last day of the current month
                            Dim lastDayOfMonth As DateTime = firstDayOfMonth.AddMonths(1).AddDays(-1)

                            ' Check if the current date is within the month
                            If currentDate >= firstDayOfMonth AndAlso currentDate <= lastDayOfMonth Then

                                ' สร้าง cell แบบ link เเละใส่ตัวเลข
                                Dim linkCell As New DataGridViewLinkCell()
                                linkCell.Value = currentDate.ToString("dd")
                                ' ปรับแต่ง LinkBehavior เพื่อส่งผลกระทบต่อการแสดงผล
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.LinkColor = Color.Black
                                linkCell.VisitedLinkColor = Color.Black
                                ' เพิ่ม cell ลงใน DataGridView
                                .Rows(i).Cells(column.Index) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(column.Index + 1)

                                ' ใส่สี
                                If dt.Rows(i)("status").ToString = "ดำเนินการสำเร็จ" AndAlso tsk_date_success >= firstDayOfMonth AndAlso tsk_date_success <= lastDayOfMonth Then
                                    ' For a completed task, every bar cell in the month that holds
                                    ' the success date is green.
                                    .Rows(i).Cells(column.Index).Style.BackColor = Color.FromArgb(0, 230, 0) ' สีเขียว
                                Else
                                    .Rows(i).Cells(column.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีฟ้าอ่อน

                                    ' คำนวณค่า diff_days(กรณีที่ตำแหน่ง column ถึงเดือนปัจจุบัน)
                                    Dim diff_days As Integer = (tsk_end_date - Today).Days
                                    ' Uses the same deadline rules as the daily layout. Since each
                                    ' day replaces the cell, whichever colour the month's last
                                    ' written day gets is the colour that stays.
                                    Select Case diff_days
                                        Case 1, 2
                                            If currentDate >= Today AndAlso currentDate <= Today.AddDays(2) Then
                                                .Rows(i).Cells(column.Index).Style.BackColor = Color.Yellow ' สีเหลือง
                                            End If
                                        Case Is <= 0
                                            ' ถึงกำหนดหรือเลยกำหนดแล้วยังไม่สำเร็จ ใส่สีแดงที่วันสิ้นสุด
                                            If currentDate = tsk_end_date AndAlso dt.Rows(i)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                                .Rows(i).Cells(column.Index).Style.BackColor = Color.Red  ' สีแดง
                                            End If
                                    End Select

                                End If
                                Exit For
                            End If
                        End If
                    Next
                    currentDate = currentDate.AddDays(1)
                End While

                'ใส่สีบ้านที่เสร็จเเล้ว วันเสร็จ
                If dt.Rows(i)("status").ToString() = "ดำเนินการสำเร็จ" Then
                    ' After the bar is drawn, the success month of a completed task is painted
                    ' green, even when that month lies outside the task's start-to-end range.
                    For Each column As DataGridViewColumn In DataGridView1.Columns
                        If column.Index >= columnIndex_color Then

                            ' Create a DateTime object for the first day of the current month
                            Dim firstDayOfMonth As DateTime = New DateTime(Convert.ToDateTime(dt.Rows(0)("min_start_date")).Year, 1, 1).AddMonths(column.Index - columnIndex_color)

                            ' Create a DateTime object for the last day of the current month
                            Dim lastDayOfMonth As DateTime = firstDayOfMonth.AddMonths(1).AddDays(-1)

                            'วันสำเร็จ
                            Dim successDate As Date = tsk_date_success
                            ' Check if the success date is within the month
                            If successDate >= firstDayOfMonth AndAlso successDate <= lastDayOfMonth Then
                                ' ใส่สีเขียว
                                .Rows(i).Cells(column.Index).Style.BackColor = Color.FromArgb(0, 230, 0) ' สีเขียว
                                ' The success date falls in exactly one month, so the scan stops
                                ' after painting it.
                                Exit For
                            End If
                        End If
                    Next
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Yearly layout. Each date column's year is read back from the "Year" + year name that
    ''' AddDateColumns gives it. Each row gets grey fillers first, then link-cell bars with deadline
    ''' and success colours.
    ''' </summary>
    Private Sub DisplayYearlyColumns(dt As DataTable, columnIndex_color As Integer)
        With DataGridView1
            'แสดงข้อมูล row
            For i As Integer = 0 To dt.Rows.Count - 1

                ' เพิ่มแถวว่างใน DataGridView
                .Rows.Add()
                .Rows(i).Height = 23

                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i)("task_id").ToString()
                .Rows(i).Cells(3).Value = dt.Rows(i)("task_name").ToString()
                .Rows(i).Cells(4).Value = dt.Rows(i)("description").ToString()
                .Rows(i).Cells(5).Value = FormatDateTH(CDate(dt.Rows(i)("start_date").ToString())) & " - " & FormatDateTH(CDate(dt.Rows(i)("end_date").ToString()))
                .Rows(i).Cells(6).Value = dt.Rows(i)("Datediff_end_date").ToString()
                .Rows(i).Cells(7).Value = dt.Rows(i)("Date_SuccessTH").ToString()

                'สีตัวเสร็จ
                If dt.Rows(i)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                    .Rows(i).Cells(7).Style.ForeColor = Color.Gray
                End If

                'ข้อมูลวันที่
                Dim tsk_star_date As Date = Convert.ToDateTime(dt.Rows(i)("start_date"))
                Dim tsk_end_date As Date = Convert.ToDateTime(dt.Rows(i)("end_date"))
                Dim tsk_date_success As Date = Convert.ToDateTime(dt.Rows(i)("date_success"))
                Dim currentDate As Date = tsk_star_date

                'เฟเเต่ line year
                For Each column As DataGridViewColumn In DataGridView1.Columns
                    ' Columns before index 8 are skipped, so only year columns reach the name
                    ' parsing, which needs the exact naming used in AddDateColumns.
                    If column.Index >= columnIndex_color Then

                        ' Parse the year from the column name
                        Dim yearIndex As Integer = Integer.Parse(column.Name.Replace("Year", ""))

                        ' Create a DateTime object for the first day of the current year
                        Dim firstDayOfYear As New DateTime(yearIndex, 1, 1)

                        ' Create a DateTime object for the last day of the current year
                        Dim lastDayOfYear As DateTime = firstDayOfYear.AddYears(1).AddDays(-1)

                        ' The filler shows the year's last day in dd/MM/yy form.
                        .Rows(i).Cells(column.Index).Value = lastDayOfYear.ToString("dd/MM/yy")
                        .Rows(i).Cells(column.Index).Style.ForeColor = Color.Gray
                    End If

                Next

                ' ใส่สี ระหว่าง ระยะเวลา-----------------------------------------------------
                While currentDate <= tsk_end_date
                    ' Each task day finds its year column and replaces that cell, so the cell ends
                    ' up showing the task's last day within that year in dd/MM/yy form. Green
                    ' survives only if that last written day equals the success date exactly;
                    ' otherwise the last day's blue, yellow or red stays.
                    For Each column As DataGridViewColumn In DataGridView1.Columns
                        If column.Index >= columnIndex_color Then

                            ' Parse the year from the column name
                            Dim yearIndex As Integer = Integer.Parse(column.Name.Replace("Year", ""))

                            ' Create a DateTime object for the first day of the current year
                            Dim firstDayOfYear As New DateTime(yearIndex, 1, 1)

                            ' Create a DateTime object for the last day of the current year
                            Dim lastDayOfYear As DateTime = firstDayOfYear.AddYears(1).AddDays(-1)

                            ' Check if the current date is within the year
                            If currentDate >= firstDayOfYear AndAlso currentDate <= lastDayOfYear Then

                                ' สร้าง cell แบบ link เเละใส่ข้อมูล color
                                Dim linkCell As New DataGridViewLinkCell()
                                linkCell.Value = currentDate.ToString("dd/MM/yy")
                                ' ปรับแต่ง LinkBehavior เพื่อส่งผลกระทบต่อการแสดงผล
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.LinkColor = Color.Black
                                linkCell.VisitedLinkColor = Color.Black
                                ' เพิ่ม cell ลงใน DataGridView
                                .Rows(i).Cells(column.Index) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(column.Index + 1)
                                ' ใส่สี
                                If dt.Rows(i)("status").ToString() = "ดำเนินการสำเร็จ" AndAlso currentDate = tsk_date_success Then
                                    .Rows(i).Cells(column.Index).Style.BackColor = Color.FromArgb(0, 230, 0) ' สีเขียว
                                Else
                                    .Rows(i).Cells(column.Index).Style.BackColor = Color.FromArgb(128, 179, 255) ' สีฟ้าอ่อน

                                    ' คำนวณค่า diff_days
                                    Dim diff_days As Integer = (tsk_end_date - Today).Days
                                    Select Case diff_days
                                        Case 1, 2
                                            If currentDate >= Today AndAlso currentDate <= Today.AddDays(2) Then
                                                .Rows(i).Cells(column.Index).Style.BackColor = Color.Yellow ' สีเหลือง
                                            End If
                                        Case Is <= 0
                                            ' ถึงกำหนดหรือเลยกำหนดแล้วยังไม่สำเร็จ ใส่สีแดงที่วันสิ้นสุด
                                            If currentDate = tsk_end_date AndAlso dt.Rows(i)("status").ToString() <> "ดำเนินการสำเร็จ" Then
                                                .Rows(i).Cells(column.Index).Style.BackColor = Color.Red  ' สีแดง
                                            End If
                                    End Select
                                End If
                                Exit For
                            End If
                        End If
                    Next
                    currentDate = currentDate.AddDays(1)
                End While
            Next
        End With
    End Sub

    ' ฟังก์ชันการเพิ่ม DataGridViewTextBoxColumn ใน DataGridView
    Private Sub AddDateColumns(startDate As DateTime, endDate As DateTime, columnIndex_color As Integer)
        ' Rebuilds every column of the chart: eight fixed columns, then date columns for the
        ' chosen layout. Each date column's header centring is set, and the column for today's
        ' day, month or year gets a yellow header.
        With DataGridView1
            ' เพิ่ม property ของ datagridview เเละ ใส่ข้อมูลเมื่อมีการ refresh or กรองข้อมูล
            .Columns.Clear()

            .EnableHeadersVisualStyles = False
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Add the new ellipsis column (...) at the leftmost position
            Dim ellipsisColumn As New DataGridViewButtonColumn()
            ' The header text "..." is what DataGridView1_CellClick checks to open the task menu.
            ellipsisColumn.Name = "..."
            ellipsisColumn.HeaderText = "..."
            ellipsisColumn.Text = "..."
            ellipsisColumn.UseColumnTextForButtonValue = True
            ellipsisColumn.Width = 40
            .Columns.Add(ellipsisColumn)

            ' Columns 1–7 are the fixed cells filled by the Display methods. Column 2 holds the
            ' task id even though its name says phase_id.
            .Columns.Add("ลำดับ", "ลำดับ") '1
            .Columns.Add("phase_id", "phase_id") '2
            .Columns.Add("หัวข้อแผนงาน", "หัวข้อแผนงาน") '3
            .Columns.Add("รายละเอียดดำเนินการ", "รายละเอียดดำเนินการ") '4
            .Columns.Add("วันเริ่ม - วันสิ้นสุด", "วันเริ่ม - วันสิ้นสุด") '5
            .Columns.Add("วันคงเหลือ", "วันคงเหลือ") '6
            .Columns.Add("วันสำเร็จ", "วันสำเร็จ") '7

            .Columns(1).Width = 40
            ' The task id column is hidden but is still read on click.
            .Columns(2).Visible = False
            .Columns(3).Width = 300
            .Columns(4).Visible = False
            .Columns(5).Width = 160
            .Columns(6).Width = 80
            .Columns(7).Width = 80
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).DefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)

            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            'ล็อค column ลำดับ เลขที่ ไม่ให้เลื่อน
            For i As Integer = 0 To columnIndex_color - 1
                ' Freezes the eight fixed columns, so they stay in view while the date columns
                ' scroll.
                .Columns(i).Frozen = True
            Next
        End With

        ' The same span test as Getdata_home_task, so the columns built here match the Display
        ' method chosen there.
        Dim diffInDays As Integer = (endDate - startDate).Days
        Dim currentMonthStart As Date = GetFirstDayOfMonth(startDate)
        Dim currentMonthEnd As Date = GetLastDayOfMonth(startDate)
        Dim today As Date = Date.Today

        ' Builds one column per day of the start month only, from its 1st to its last day,
        ' whatever the end date is. Names take the form "Day" + MMdd, and headers show the Thai
        ' weekday abbreviation plus the day and month.
        If diffInDays <= 31 Then ' ถ้าห่างไม่เกิน 31 วัน => แบบ รายวัน
            While currentMonthStart <= currentMonthEnd

                Dim dayOfWeek As String = GetThaiDayShortName(currentMonthStart.DayOfWeek)
                Dim formattedDate As String = dayOfWeek & "." & currentMonthStart.ToString("dd MMM")
                Dim column As New DataGridViewTextBoxColumn With {
                .Name = "Day" & currentMonthStart.ToString("MMdd"),
                .HeaderText = formattedDate,
                .Width = 40,
                .DefaultCellStyle = New DataGridViewCellStyle With {
                    .Alignment = DataGridViewContentAlignment.MiddleCenter
                    }
                }

                ' จัดหัวตาราง column date
                column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' เน้นวันที่ปัจจุบัน
                DataGridView1.Columns.Add(column)
                ' Highlights today's column only when today falls in the start month.
                If currentMonthStart = today Then
                    column.HeaderCell.Style.BackColor = Color.Yellow
                    column.HeaderCell.Style.ForeColor = Color.Black
                End If

                ' เลื่อนไปยังวันถัดไป
                currentMonthStart = currentMonthStart.AddDays(1)
            End While
        ElseIf diffInDays <= 365 Then ' ถ้าห่างไม่เกิน 365 วัน => แบบ เป็นเดือน(columm ปัจจุบัน เดือนที่ เป็นสีเหลือง)
            ' Builds columns from January of the start year through December of the end year. For
            ' example, a span crossing one year boundary gives 24 columns. Names use only the
            ' month number.
            Dim currentDateMonth As Date = New Date(startDate.Year, 1, 1)
            Dim endMonth As Date = New Date(endDate.Year, 12, 1) ' Set end month to December of the endDate year
            While currentDateMonth <= endMonth

                ' หาวันที่สิ้นสุดของเดือน
                Dim lastDayOfMonth As Date = currentDateMonth.AddMonths(1).AddDays(-1)
                ' Clipping the month end to endDate affects only the test for which header is
                ' today's month.
                If lastDayOfMonth > endDate Then
                    lastDayOfMonth = endDate
                End If

                Dim column As New DataGridViewTextBoxColumn With {
                    .Name = "Month" & currentDateMonth.ToString("MM"),
                    .HeaderText = currentDateMonth.ToString("MMM yy"),
                    .Width = 80,
                    .DefaultCellStyle = New DataGridViewCellStyle With {
                    .Alignment = DataGridViewContentAlignment.MiddleCenter
                    }
                }

                ' จัดหัวตาราง column date
                column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' เน้นเดือนปัจจุบัน
                DataGridView1.Columns.Add(column)
                If today >= currentDateMonth AndAlso today <= lastDayOfMonth Then
                    column.HeaderCell.Style.BackColor = Color.Yellow
                    column.HeaderCell.Style.ForeColor = Color.Black
                End If

                ' เลื่อนไปยังเดือนถัดไป
                currentDateMonth = currentDateMonth.AddMonths(1)
            End While
        Else ' ถ้าห่างมากกว่า 365 วัน => แบบ เป็น ปี(columm ปัจจุบัน เดือนที่ เป็นสีเหลือง)
            ' Adds one extra year on each side. For example, a start year Y and an end year Y+2
            ' give columns for Y-1 through Y+3, five in all.
            Dim startYear As Integer = startDate.Year - 1
            Dim endYear As Integer = endDate.Year + 1

            For yearIndex As Integer = startYear To endYear
                Dim column As New DataGridViewTextBoxColumn With {
            .Name = "Year" & yearIndex.ToString(),
            .HeaderText = "ปี " & (yearIndex + 543).ToString("####"), ' เพิ่ม 543 เพื่อแสดงเป็นปี พ.ศ.
            .Width = 80,
            .DefaultCellStyle = New DataGridViewCellStyle With {
            .Alignment = DataGridViewContentAlignment.MiddleCenter
            }
        }

                ' จัดหัวตาราง column date
                column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' เน้นปีปัจจุบัน
                DataGridView1.Columns.Add(column)
                ' Highlights the current year's header.
                If today.Year = yearIndex Then
                    column.HeaderCell.Style.BackColor = Color.Yellow
                    column.HeaderCell.Style.ForeColor = Color.Black
                End If
            Next
        End If
    End Sub

    ' ฟังก์ชันเพื่อรับชื่อวันในภาษาไทย
    Private Function GetThaiDayShortName(dayOfWeek As DayOfWeek) As String
        ' Turns a weekday into the Thai abbreviation used in daily headers. The Else case returns
        ' an empty string for values outside the enum.
        Select Case dayOfWeek
            Case DayOfWeek.Sunday  ' อาทิตย์
                Return "อา"
            Case DayOfWeek.Monday  ' จันทร์
                Return "จ"
            Case DayOfWeek.Tuesday  ' อังคาร
                Return "อ"
            Case DayOfWeek.Wednesday  ' พุธ
                Return "พ"
            Case DayOfWeek.Thursday  ' พฤหัสบดี
                Return "พฤ"
            Case DayOfWeek.Friday  ' ศุกร์
                Return "ศ"
            Case DayOfWeek.Saturday  ' เสาร์
                Return "ส"
            Case Else
                Return ""
        End Select
    End Function

    'เพิ่มข้อมูลกิจกรรม
    Private Sub Btn_ad_task_Click(sender As Object, e As EventArgs) Handles Btn_ad_task.Click

        ' A house must be picked first, through a grid row click or the edit button.
        If homeid = "" Then
            msg_confirm("กรุณาคลิกเลือกชื่อแผนงานสร้างบ้าน !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Rereads the house by id, so the title uses the stored name. String.Format has no
        ' placeholders here and returns the text unchanged.
        Sql = String.Format(" SELECT H_ID, H_Name from tb_home WHERE H_ID = '" & Replace(homeid, "'", "''") & "'")

        Dim dt As DataTable = cmd_excutedatatable()

        If dt.Rows.Count > 0 Then
            Dim home_id As String = dt.Rows(0)("H_ID").ToString
            Dim home_name As String = dt.Rows(0)("H_Name").ToString

            ' Prepares the shared default instance of the task form and opens it modally. New
            ' tasks are offered only the first two statuses, and the status group stays disabled.
            ' The chart is not reloaded here after the dialog closes.
            With frm_plan_task_ad
                .clear_textbox()
                .lbl_home_id.Text = home_id
                .Lbl_Title.Text = "แผนงานดำเนินการ " & home_name
                .ComboBox_status.Properties.Items.Clear()
                .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
                .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
                .ComboBox_status.Text = "รอดำเนินการ"
                .GroupBox1.Enabled = True
                .GroupBox2_status.Enabled = False
                .ShowDialog()
            End With
        End If
    End Sub

    'เมนูคลิกขวา ข้อมูลบ้าน
    Private Sub ContextMenuStrip1_home_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1_home.Opening
        ' Every time the menu opens, both items are reset to their restricted labels and disabled,
        ' then re-enabled per permission: chk_64 for edit and chk_65 for delete.
        Btn_Edit_home.Text = "1. แก้ไขแผนสร้างบ้าน(จำกัดสิทธิ์)"
        Btn_Delete_home.Text = "2. ลบข้อมูล(จำกัดสิทธิ์)"
        Btn_Edit_home.Enabled = False
        Btn_Delete_home.Enabled = False

        ' ตรวจสอบสิทธิ์สำหรับการเเก้ไข
        If M_permiss.HasPermission("chk_64") Then '' เนื่องจากtbl_plan_home และ tbl_plan_home_task ใช้ permiss มีการตรวจสอบระบบแผน เลยดึง permiss chk_64 แผนกmoduleเเผนงาน
            Btn_Edit_home.Enabled = True
            Btn_Edit_home.Text = "1. แก้ไขแผนสร้างบ้าน"
        End If

        ' ตรวจสอบสิทธิ์สำหรับการสั่งลบ
        If M_permiss.HasPermission("chk_65") Then '' เนื่องจากtbl_plan_home และ tbl_plan_home_task ใช้ permiss มีการตรวจสอบระบบแผน เลยดึง permiss chk_65 แผนกmoduleเเผนงาน
            Btn_Delete_home.Text = "2. ลบข้อมูล"
            Btn_Delete_home.Enabled = True
        End If

    End Sub

    'เเก้ไขข้อมูลบ้าน
    Private Sub Btn_Edit_home_Click(sender As Object, e As EventArgs) Handles Btn_Edit_home.Click

        ' Datediff_end is the planned duration in days from start to end, shown in the form's
        ' day-count box.
        Sql = String.Format("SELECT 
	            pj.PJ_Name,
	            h.H_ID,
	            h.H_Name,
	            h.H_Date_Start,
	            h.H_Date_End,
                DATEDIFF(DAY, H_Date_Start, H_Date_End) AS Datediff_end,
	            h.H_Date_Success,
	            h.H_Status_plan
            from TB_Home h 
            INNER JOIN TB_Project pj ON h.PJ_ID=pj.PJ_ID
            WHERE h.H_ID = '" & Replace(homeid, "'", "''") & "'")

        Dim dt As DataTable = cmd_excutedatatable()

        ' Fills the house form, offers all three statuses and enables the status group, then opens
        ' it modally.
        If dt.Rows.Count > 0 Then
            With frm_plan_home_ad
                .lbl_home_id.Text = dt.Rows(0)("H_ID").ToString
                .Txt_project_name.Text = dt.Rows(0)("PJ_Name").ToString
                .Txt_home_name.Text = dt.Rows(0)("H_Name").ToString
                .DateTimePicker1_Start.Value = CDate(dt.Rows(0)("H_Date_Start").ToString)
                .DateTimePicker2_End.Value = CDate(dt.Rows(0)("H_Date_End").ToString)
                .Txt_Amont_Day.Text = dt.Rows(0)("Datediff_end").ToString
                .DateTimePicker3_Succes.Value = CDate(dt.Rows(0)("H_Date_Success").ToString)
                .ComboBox_status.Properties.Items.Clear()
                .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
                .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
                .ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")
                .ComboBox_status.Text = dt.Rows(0)("H_Status_plan").ToString
                .GroupBox2_status.Enabled = True
                .Btn_Save.Text = "แก้ไขข้อมูล"
                .Btn_Save.ForeColor = Color.Red
                .ShowDialog()
            End With
        Else
            msg_confirm("ไม่พบข้อมูล !", "แจ้งเตือน")
        End If
    End Sub

    'ลบข้อมูลบ้าน
    Private Sub Btn_Delete_home_Click(sender As Object, e As EventArgs) Handles Btn_Delete_home.Click

        Sql = String.Format("SELECT 
	        H_ID AS home_id,
	        H_Name AS home_name
        from tb_home WHERE H_ID = '" & Replace(homeid, "'", "''") & "'")

        Dim dt As DataTable = cmd_excutedatatable()

        If dt.Rows.Count > 0 Then

            Dim home_id As String = dt.Rows(0)("home_id").ToString
            Dim home_name As String = dt.Rows(0)("home_name").ToString

            ' Choosing No stops here, before any delete runs.
            If confirm("คุณต้องการลบข้อมูล (" & home_name & ")
หากมีรายการดำเนินการ ระบบจะดำเนินการลบออกไปด้วย

ต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

            'delete tbl_plan_home_task
            Sql = "select count (*) from tbl_plan_home_task WHERE home_id = '" & Replace(home_id, "'", "''") & "'"
            ' Tasks are deleted only when the count shows some exist.
            If cmd_excuteScalar() > 0 Then
                Sql = "delete from tbl_plan_home_task WHERE home_id = '" & Replace(home_id, "'", "''") & "'"
                If cmd_excuteNonquery() > 0 Then
                    ' Reloads the chart for the removed house. That now returns no rows, so the
                    ' chart rows are cleared.
                    Getdata_home_task(home_id)
                End If
            End If

            'delete tbl_plan_home
            Sql = "delete from tbl_plan_home WHERE home_id = '" & Replace(home_id, "'", "''") & "'"
            ' Runs whether or not any tasks existed, then the house grid is reloaded.
            cmd_excuteNonquery()
            msg_ok("ดำเนินการลบ (" & home_name & ") สำเร็จ", "สำเร็จ")
            getdata_GridControl1()
        Else
            msg_confirm("ไม่พบข้อมูล !", "แจ้งเตือน")
        End If
    End Sub

    'เมนูคลิกขวา ข้อมูลกิจกรรม
    Private Sub ContextMenuStrip2_task_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2_task.Opening
        ' Only delete is gated by permission here. The edit item is left as it is.
        btn_delete_task.Text = "2. ลบข้อมูล(จำกัดสิทธิ์)"
        btn_delete_task.Enabled = False

        ' ตรวจสอบสิทธิ์สำหรับการสั่งลบ
        If M_permiss.HasPermission("chk_65") Then '' เนื่องจากtbl_plan_home และ tbl_plan_home_task ใช้ permiss มีการตรวจสอบระบบแผน เลยดึง permiss chk_65 แผนกmoduleเเผนงาน
            btn_delete_task.Text = "2. ลบข้อมูล"
            btn_delete_task.Enabled = True
        End If

    End Sub

    '''Datagridview1
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Takes the task id from hidden column 2 of the clicked row. A click on the "..." column
        ' opens the task menu, and a click on a bar link cell at column 5 or beyond opens the
        ' editor directly. Grey filler text cells do nothing. A header click has row index -1, so
        ' reading the row throws; the Catch shows a message only for non-negative indices, so such
        ' clicks pass silently.
        Try
            With DataGridView1
                Dim menuLocation As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)

                ' ดึงค่า taskid จากคอลัมน์ task_id
                taskid = .Rows(e.RowIndex).Cells(2).Value

                '''2.เเก้ไขหรือลบข้อมูล สถานะ task
                'คลิกตรง ... เพื่อ เเก้ไขหรือลบ
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' Rows hold an empty task id only when nothing was written to them.
                    If taskid <> "" Then
                        ContextMenuStrip2_task.Show(menuLocation)
                    End If
                End If

                '''1.เเก้ไข วันเริ่ม-สิ้นสุด
                'คลิกช่องวันที่ เพื่อแก้ไข ข้อมูล วันเริ่ม-สิ้นสุด
                If e.ColumnIndex >= 5 AndAlso TypeOf .Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewLinkCell Then
                    ' Only bar cells are link cells, so clicking an empty part of the timeline
                    ' does not open the editor.
                    If taskid <> "" Then
                        Call Open_edit_task(taskid)
                    End If
                End If
            End With
        Catch ex As Exception
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then msg_confirm(ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    'เเก้ไขข้อมูลกิจกรรม
    Private Sub btn_edit_task_Click(sender As Object, e As EventArgs) Handles btn_edit_task.Click
        Open_edit_task(taskid)
    End Sub

    ''' <summary>
    ''' Loads one task joined with its house name and opens the shared task form for editing.
    ''' Datediff_end is the planned task duration in days.
    ''' </summary>
    Private Sub Open_edit_task(taskid As String)
        'เรียกใช้มีเมธอดโชว์ค่าจากตาราง tbl_plan_home_task มาแสดง แก้ไข
        If taskid = "" Then
            msg_confirm("ยังไม่พบรหัส task id !", "แจ้งเตือน") : Exit Sub
        End If

        Sql = String.Format("SELECT 
	        h.H_Name,
	        t.home_id,
	        t.task_id,
	        t.task_name,
	        t.start_date,
	        t.end_date,
            DATEDIFF(DAY, t.start_date, t.end_date) AS Datediff_end,
	        t.description,
	        t.date_success,
	        t.status
        FROM tbl_plan_home_task t
        INNER JOIN tb_home h ON t.home_id=h.H_ID
        WHERE t.task_id = '" & Replace(taskid, "'", "''") & "'")

        Dim dt As DataTable = cmd_excutedatatable()

        ' Dates and the success date are locked by default and unlocked only for users holding
        ' chk_64. The status group is always enabled, so every user can change the status.
        If dt.Rows.Count > 0 Then
            With frm_plan_task_ad
                .lbl_home_id.Text = dt.Rows(0)("home_id").ToString
                .Lbl_Title.Text = "แผนงานดำเนินการ " & dt.Rows(0)("H_Name").ToString 'แสดงชื่อบ้าน
                .lbl_task_id.Text = dt.Rows(0)("task_id").ToString
                .Txt_task_name.Text = dt.Rows(0)("task_name").ToString
                .DateTimePicker1_Start.Value = CDate(dt.Rows(0)("start_date").ToString)
                .DateTimePicker2_End.Value = CDate(dt.Rows(0)("end_date").ToString)
                .Txt_Amont_Day.Text = dt.Rows(0)("Datediff_end").ToString
                .DateTimePicker3_Succes.Value = CDate(dt.Rows(0)("date_success").ToString)
                .ComboBox_status.Properties.Items.Clear()
                .ComboBox_status.Properties.Items.Add("รอดำเนินการ")
                .ComboBox_status.Properties.Items.Add("ดำเนินการแล้ว")
                .ComboBox_status.Properties.Items.Add("ดำเนินการสำเร็จ")
                .ComboBox_status.Text = dt.Rows(0)("status").ToString
                .GroupBox1.Enabled = False
                .DateTimePicker3_Succes.Enabled = False

                ' ตรวจสอบสิทธิ์เฉพาะ admin เพื่อแก้ไข วันเริ่ม-สิ้นสุด
                If M_permiss.HasPermission("chk_64") Then '' เนื่องจากtbl_plan_home และ tbl_plan_home_task ใช้ permiss มีการตรวจสอบระบบแผน เลยดึง permiss chk_64 แผนกmoduleเเผนงาน
                    .GroupBox1.Enabled = True
                    .DateTimePicker3_Succes.Enabled = True
                End If
                .GroupBox2_status.Enabled = True

                .Btn_Save.Text = "แก้ไขข้อมูล"
                .Btn_Save.ForeColor = Color.Red
                .ShowDialog()
            End With
        End If
    End Sub

    'ลบข้อมูลกิจกรรม
    Private Sub btn_delete_task_Click(sender As Object, e As EventArgs) Handles btn_delete_task.Click

        ' Follows the same pattern as the house delete: reread by id, confirm, check the count,
        ' delete, then reload the chart of the stored house.
        Sql = String.Format("SELECT 
	        task_id,
	        task_name
        from tbl_plan_home_task WHERE task_id = '" & Replace(taskid, "'", "''") & "'")

        Dim dt As DataTable = cmd_excutedatatable()

        If dt.Rows.Count > 0 Then

            Dim task_id As String = dt.Rows(0)("task_id").ToString
            Dim task_name As String = dt.Rows(0)("task_name").ToString

            If confirm("คุณต้องการลบข้อมูล (" & task_name & ")
ต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

            'delete 
            Sql = "select count (*) from tbl_plan_home_task WHERE task_id = '" & Replace(task_id, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                Sql = "delete from tbl_plan_home_task WHERE task_id = '" & Replace(task_id, "'", "''") & "'"
                If cmd_excuteNonquery() > 0 Then
                    msg_ok("ดำเนินการลบ (" & task_name & ") สำเร็จ", "สำเร็จ")
                    Getdata_home_task(homeid)
                End If
            End If

        Else
            msg_confirm("ไม่พบข้อมูล !", "แจ้งเตือน")
        End If
    End Sub

    'พิมพ์รายงาน
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click

        ' Builds a report query with the same search, project, status and user filters as the
        ' house grid. It joins each house to its tasks, so only houses that have tasks appear. The
        ' filter clauses use bare column names, which resolve to the Plan_Home CTE's output
        ' columns.
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            '''เเบ่งสิทธิ์ในการมอได้ข้อมูลของตัวเอง
            Dim Sql_Permiss As String = "AND a.Username = '" & User_Permiss.Replace("'", "''") & "'"

            ' คำสั่ง SQL สำหรับค้นหาข้อความ
            Dim SearchText As String = CleanTextinput(SearchControl1.Text)
            Dim Sql_SearchText As String = "(H_Name LIKE '%" & SearchText & "%' 
            OR H_Detail LIKE '%" & SearchText & "%' OR PJ_Name LIKE '%" & SearchText & "%')"

            ' คำสั่ง SQL สำหรับการกรอง ข้อมูลตามโครงการ
            Dim sql_ProjectName As String = ""
            If Not String.IsNullOrEmpty(ComboProjectName.Text) AndAlso ComboProjectName.Text <> "ทั้งหมด" Then
                sql_ProjectName = "AND PJ_Name = '" & ComboProjectName.Text.Replace("'", "''") & "'"
            End If

            ' คำสั่ง SQL สำหรับการกรอง ข้อมูลสถานะ
            Dim sql_Status_home As String = ""
            If Not String.IsNullOrEmpty(ComboStatus_home.Text) AndAlso ComboStatus_home.Text <> "ทั้งหมด" Then
                sql_Status_home = "AND H_Status_plan ='" & ComboStatus_home.Text.Replace("'", "''") & "'"
            End If

            ' Non-admin users get the extra tb_User_Project join, which the permission clause
            ' refers to through alias a.
            If isAdmin Then
                'ดึงข้อมูลมา Report
                Sql = String.Format("WITH Plan_Home AS (
                    SELECT 
                        pj.PJ_ID,
                        pj.PJ_Name,
                        h.H_ID,
                        h.H_Name, 
                        h.H_Detail,
                        FORMAT(h.H_Date_Start, 'dd MMM yy', 'TH') AS H_start_dateTH,
                        FORMAT(h.H_Date_End, 'dd MMM yy', 'TH') AS H_end_dateTH,
                        FORMAT(
                            CASE 
								WHEN h.H_Status_plan = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, h.H_Date_Success, h.H_Date_End)
								ELSE DATEDIFF(DAY, GETDATE(), h.H_Date_End)  
                            END, 
                            '#,0'
                        ) AS H_Datediff_end_date,
                        h.H_Date_Success,
                        h.H_Status_plan
                    FROM tb_project pj
                    INNER JOIN tb_home h ON pj.PJ_ID = h.PJ_ID
                ),

                home_task AS (
                    SELECT
                        task_id,
                        task_name,
                        home_id,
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
                    FROM tbl_plan_home_task
                )

                SELECT 
                    Ph.PJ_Name,
                    Ph.H_ID,
                    Ph.H_Name, 
                    Ph.H_Detail,
                    Ph.H_start_dateTH,
                    Ph.H_end_dateTH,
                    Ph.H_Datediff_end_date,
                    Ph.H_Date_Success,
                    Ph.H_Status_plan,
                    ht.task_name,
                    ht.start_dateTH,
                    ht.end_dateTH,
                    ht.Datediff_end_date,
                    ht.date_success,
                    ht.status
                FROM Plan_Home Ph 
                INNER JOIN home_task ht ON Ph.H_ID = ht.home_id
                WHERE {0} {1} {2} 
                ORDER BY PJ_Name ASC", Sql_SearchText, sql_ProjectName, sql_Status_home)
            Else
                'ดึงข้อมูลมา Report
                Sql = String.Format("WITH Plan_Home AS (
                SELECT 
                    pj.PJ_ID,
                    pj.PJ_Name,
                    h.H_ID,
                    h.H_Name, 
                    h.H_Detail,
                    FORMAT(h.H_Date_Start, 'dd MMM yy', 'TH') AS H_start_dateTH,
                    FORMAT(h.H_Date_End, 'dd MMM yy', 'TH') AS H_end_dateTH,
                    FORMAT(
                        CASE 
							WHEN h.H_Status_plan = 'ดำเนินการสำเร็จ' THEN DATEDIFF(DAY, h.H_Date_Success, h.H_Date_End)
							ELSE DATEDIFF(DAY, GETDATE(), h.H_Date_End)  
                        END, 
                        '#,0'
                    ) AS H_Datediff_end_date,
                    h.H_Date_Success,
                    h.H_Status_plan
                FROM tb_project pj
                INNER JOIN tb_home h ON pj.PJ_ID = h.PJ_ID
            ),

            home_task AS (
                SELECT
                    task_id,
                    task_name,
                    home_id,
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
                FROM tbl_plan_home_task
            )

            SELECT 
                Ph.PJ_Name,
                Ph.H_ID,
                Ph.H_Name, 
                Ph.H_Detail,
                Ph.H_start_dateTH,
                Ph.H_end_dateTH,
                Ph.H_Datediff_end_date,
                Ph.H_Date_Success,
                Ph.H_Status_plan,
                ht.task_name,
                ht.start_dateTH,
                ht.end_dateTH,
                ht.Datediff_end_date,
                ht.date_success,
                ht.status
            FROM Plan_Home Ph 
            INNER JOIN home_task ht ON Ph.H_ID = ht.home_id
            INNER JOIN tb_User_Project a ON Ph.PJ_ID= a.PJ_ID
            WHERE {0} {1} {2} {3} 
            ORDER BY PJ_Name ASC", Sql_SearchText, sql_ProjectName, Sql_Permiss, sql_Status_home)

            End If


            Dim dt As DataTable = cmd_excutedatatable()

            Dim report = New Report_frm_plan_home
            Dim sqlds = New Telerik.Reporting.SqlDataSource

            '''เรียกดูฐานข้อมูล
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' An empty setting selects Cn_Report; any other value selects Cn_Report2.
                ' SelectCommand copies Sql here, before Sql is overwritten with the shop query
                ' below, so this order must stay.
                sqlds.ConnectionString = Cn_Report
                sqlds.SelectCommand = Sql
            Else
                sqlds.ConnectionString = Cn_Report2
                sqlds.SelectCommand = Sql
            End If

            'ดึงข้อมูลบริษัท
            Sql = String.Format("select * from tb_Shop")
            ' Uses a different helper to read shop data and needs at least one row in tb_Shop.
            Dim dt_shop As DataTable = cmd_excuteTeDataTable()
            report.txt_shop_name.Value = dt_shop.Rows(0)("Shop_Name").ToString
            report.txt_shop_add.Value = dt_shop.Rows(0)("Shop_Address").ToString & " " & dt_shop.Rows(0)("Shop_Address2").ToString & " " & dt_shop.Rows(0)("Shop_Phone").ToString
            '''ดึงรูปภาพบริษัท เพื่อเเสดงในรายงาน
            Try
                ' ดึงรูปภาพจากข้อมูลบริษัท
                Dim Pic As Byte() = DirectCast(dt_shop.Rows(0)("Pic"), Byte())
                ' The logo is decoded from the stored bytes. Any failure, such as a missing value
                ' or bytes that are not an image, is swallowed and the report prints without a
                ' logo.
                report.PictureBox1.Value = Image.FromStream(New MemoryStream(Pic)) '''เเสดงภาพ

            Catch ex As Exception
            End Try

            ' The report takes its rows from the SQL data source built above.
            report.DataSource = sqlds
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub


End Class
