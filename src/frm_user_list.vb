' Lists user accounts from tb_User_Account in a DevExpress grid, filtered by a name search box and
' a division combo and grouped by division. Every query follows the same order: assign the shared
' Sql variable, then call one of the cmd_excute helpers, which runs whatever Sql holds at that
' moment. Each grid row has an edit button. It stores the row's user_id in select_id and opens a
' context menu. The menu's Edit item loads that account into frm_user_create, and its Delete item
' removes every match of the account's username across the database tables. The add button
' prepares the same frm_user_create instance in create mode instead.
Imports System.Drawing.Text
Imports DevExpress.Utils.MVVM.Services
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Public Class frm_user_list
    ''' <summary>
    ''' Set by BtnEdit_Click from the focused row's user_id and read by Btn_Edit_Click and
    ''' Btn_Delete_Click, which both exit while it is still empty.
    ''' </summary>
    Private select_id As String
    ''' <summary>
    ''' Filled together with select_id from the same row's FullName column.
    ''' </summary>
    Private select_FullName As String
    ''' <summary>
    ''' Fills the division filter with the distinct Division values, then appends the "all" entry
    ''' and selects it.
    ''' </summary>
    Private Sub frm_User_Account_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Sql must be assigned before the helper call below, because the helper reads this shared
        ' variable instead of taking the query as an argument.
        Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
        cmd_excuteComboBoxAndListBox_Dev(ComboEdit_Division)
        ' The "all" entry is added after the query results, so it appears last in the list.
        ' Search_UserAccount treats this exact text as "no division filter".
        ComboEdit_Division.Properties.Items.Add("ทั้งหมด")
        ComboEdit_Division.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Opens frm_user_create for a new account, resetting the form that Btn_Edit_Click also fills
    ''' for editing.
    ''' </summary>
    Private Sub btn_ad_user_Click(sender As Object, e As EventArgs) Handles btn_ad_user.Click
        PlaySoundEffect_Click()

        With frm_user_create
            ' The form instance is shared with edit mode, so earlier values and the disabled
            ' username box must be reset before reuse.
            .Claer_Textbox()
            .txt_Username.Enabled = True

            ' Items are cleared before adding so that repeated openings don't duplicate the three
            ' roles. The first role becomes the default.
            .Combo_Classified.Items.Clear()
            .Combo_Classified.Items.Add("ผู้ปฏิบัติงาน")
            .Combo_Classified.Items.Add("หัวหน้าควบคุมงาน")
            .Combo_Classified.Items.Add("admin")
            .Combo_Classified.Text = "ผู้ปฏิบัติงาน"

            Sql = "SELECT category_name FROM TB_Emproyee_Category ORDER BY category_name;"
            cmd_excuteComboBoxAndListBox(.Combo_category_division)

            ' One employee query feeds three combos. Each combo is cleared first for the same
            ' reuse reason.
            Sql = "SELECT Em_Name FROM TB_Emproyee ORDER BY Em_Name"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            .Combo_Brodt_Master_CEO.Items.Clear()
            .Combo_manage.Items.Clear()
            .Combo_supervisor.Items.Clear()
            For Each row As DataRow In dt.Rows
                .Combo_Brodt_Master_CEO.Items.Add(row("Em_Name").ToString())
                .Combo_manage.Items.Add(row("Em_Name").ToString())
                .Combo_supervisor.Items.Add(row("Em_Name").ToString())
            Next
            ' Blue caption and "save" text mark create mode; Btn_Edit_Click sets red "edit" text
            ' on the same button.
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Typing starts a delayed action under a fixed key after 1500 ms, while the search button
        ' and division change search immediately.
        StartDelayedAction("frm_user_account_list_SearchControl1", 1500, Sub()
                                                                             Search_UserAccount()
                                                                         End Sub)
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Search_UserAccount()
    End Sub

    Private Sub ComboEdit_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEdit_Division.SelectedIndexChanged
        Search_UserAccount()
    End Sub

    ''' <summary>
    ''' Rebuilds the query from the search box and division combo, rebinds the grid, and reapplies
    ''' the full column setup whenever rows come back. It runs again after each delete.
    ''' </summary>
    Friend Sub Search_UserAccount()
        ' Quotes are doubled so the text can sit inside a SQL string literal, for example O'Neil
        ' becomes O''Neil.
        Dim textinput As String = CleanTextinput(SearchControl1.Text).Replace("'", "''")
        Dim Serach_Division As String = ComboEdit_Division.Text

        ' An empty search box gives LIKE '%%', which matches any non-null name, so all accounts
        ' are listed.
        Dim name_condition As String =
            "(FirstName LIKE '%" & textinput & "%' OR LastName LIKE '%" & textinput & "%')"

        ' The "all" entry yields an empty fragment. Any other division, for example Train, yields
        ' " AND Division = 'Train'".
        Dim part_division As String = If(Serach_Division = "ทั้งหมด", "",
            " AND Division = '" & Serach_Division.Replace("'", "''") & "'")

        ' CONCAT_WS joins the names with a space and skips nulls. Ordering by Division first
        ' matches the grouping applied below.
        Sql = $"SELECT 
            user_id,
            Division, 
            manage,
            Supervisor_name, 
            Username, 
            CONCAT_WS(' ', FirstName, LastName) AS FullName
            FROM tb_User_Account 
            WHERE {name_condition} {part_division} ORDER BY Division, FirstName"

        ' The grid is cleared first so that a search with no rows leaves it empty. All
        ' configuration below runs only when rows are returned.
        GridControl1.DataSource = Nothing
        Dim dt = cmd_excutedatatable()
        If dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt

            Dim gridView As GridView = CType(GridControl1.MainView, GridView)

            ' เพิ่มคอลัมน์ลำดับก่อน
            If gridView.Columns("RowNumber") Is Nothing Then
                ' The check above creates the unbound row-number column only once, since this
                ' method runs on every search.
                Dim colRowNumber As New DevExpress.XtraGrid.Columns.GridColumn()
                colRowNumber.Caption = "ลำดับ"
                colRowNumber.FieldName = "RowNumber"
                colRowNumber.VisibleIndex = 0
                colRowNumber.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                colRowNumber.OptionsColumn.AllowEdit = False
                gridView.Columns.Insert(0, colRowNumber)
            End If

            ' --- จัดความกว้างคอลัมน์ ---
            gridView.OptionsView.ColumnAutoWidth = False ' ปิด auto fit เพื่อให้จัดเองได้
            ' Widths stay within each MinWidth and MaxWidth. Auto width was turned off just before
            ' so that these fixed sizes apply.
            If gridView.Columns("RowNumber") IsNot Nothing Then
                With gridView.Columns("RowNumber")
                    .Width = 40 ' คุณสามารถปรับขนาดนี้ได้ตามต้องการ
                    .MinWidth = 30
                    .MaxWidth = 60
                End With
            End If

            ' These With blocks rely on the SELECT above returning columns with exactly these
            ' names.
            With gridView.Columns("manage")
                .Width = 150
                .MinWidth = 100
                .MaxWidth = 300
            End With

            With gridView.Columns("Supervisor_name")
                .Width = 150
                .MinWidth = 100
                .MaxWidth = 300
            End With

            With gridView.Columns("Username")
                .Width = 100
                .MinWidth = 80
                .MaxWidth = 200
            End With

            With gridView.Columns("FullName")
                .Width = 500
                .MinWidth = 300
                .MaxWidth = 7000
            End With
            ' --- จบส่วนความกว้าง ---


            RemoveHandler gridView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
            ' The handler is removed before being added, so each search keeps a single
            ' subscription instead of firing once per past search.
            AddHandler gridView.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData

            ' --- จัดกลุ่ม ---

            gridView.Columns("user_id").Visible = False


            ' Grouping by Division makes each division a collapsible group row.
            gridView.Columns("Division").GroupIndex = 0 ' จัดกลุ่มตามฝ่าย

            ' In a DevExpress group format, {1} is the group value, so the header shows just the
            ' division instead of the caption and value.
            gridView.GroupFormat = "{1}" ' แสดงเฉพาะค่าของฝ่าย เช่น "Train"

            '---แปลหน้าหัว---
            gridView.Columns("manage").Caption = "แผนกฝ่าย - ผู้จัดการ"
            gridView.Columns("Supervisor_name").Caption = "หัวหน้างาน"
            gridView.Columns("Username").Caption = "ยูเชอร์เนม"
            gridView.Columns("FullName").Caption = "ชื่อ-นามสกุลยูเชอร์"


            ' --- จัดฟอนต์คอลัมน์ ---
            gridView.Appearance.Row.Font = New Font("Tahoma", 10)
            gridView.Appearance.HeaderPanel.Font = New Font("Tahoma", 9, FontStyle.Bold)

            '---ปิด filter---'
            gridView.OptionsBehavior.Editable = False

            gridView.OptionsView.ShowGroupPanel = False        ' ปิด panel ด้านบน
            gridView.OptionsFind.AlwaysVisible = False        ' ซ่อน find ถาวร

            ' Expanding all groups after grouping shows every row without clicks.
            gridView.ExpandAllGroups() ' ขยายทุกกลุ่มให้เห็น

            '---เรียงลำดับ---'

            If gridView IsNot Nothing Then
                ' Sorting is disabled on every column, keeping the SQL order within the groups.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                    column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                Next
            End If

            '---เพิ่มปุ่มแก้ไข---'
            If gridView.Columns("btn_edit") IsNot Nothing Then
                ' The edit column is dropped and recreated on every search so that exactly one
                ' exists.
                gridView.Columns.Remove(gridView.Columns("btn_edit"))
            End If

            Dim colEdit As New DevExpress.XtraGrid.Columns.GridColumn()
            colEdit.Caption = "แก้ไข"
            colEdit.FieldName = "btn_edit"
            colEdit.UnboundType = DevExpress.Data.UnboundColumnType.String
            colEdit.Visible = True
            colEdit.Width = 80
            gridView.Columns.Add(colEdit)

            ' The view must be editable for the button column to take clicks. The loop below locks
            ' every other column.
            gridView.OptionsBehavior.Editable = True
            colEdit.OptionsColumn.AllowEdit = True

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                If col.FieldName <> "btn_edit" Then
                    col.OptionsColumn.AllowEdit = False
                End If
            Next

            ' Only the first earlier button editor is removed. Exit For stops the enumeration
            ' right after the collection changes.
            For Each item As DevExpress.XtraEditors.Repository.RepositoryItem In GridControl1.RepositoryItems
                If TypeOf item Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit Then
                    GridControl1.RepositoryItems.Remove(item)
                    Exit For
                End If
            Next

            ' HideTextEditor shows only the button, so a click goes straight to BtnEdit_Click.
            Dim BtnEdit As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
            BtnEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            BtnEdit.Buttons(0).Caption = "แก้ไข"
            BtnEdit.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            BtnEdit.Buttons(0).Appearance.ForeColor = Color.Red
            BtnEdit.Buttons(0).Appearance.Options.UseForeColor = True

            AddHandler BtnEdit.ButtonClick, AddressOf BtnEdit_Click

            GridControl1.RepositoryItems.Add(BtnEdit)
            colEdit.ColumnEdit = BtnEdit
            ' เปิดใช้งาน CustomDrawCell เพื่อปรับแต่งแต่ละ Cell

            RemoveHandler gridView.CustomDrawCell, AddressOf GridView_CustomDrawCell
            ' Same remove-then-add pattern, keeping one CustomDrawCell subscription across
            ' searches.
            AddHandler gridView.CustomDrawCell, AddressOf GridView_CustomDrawCell
        End If

        ' Resets the cursor whether or not any rows were found.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Supplies RowNumber values from the row's index in the bound DataTable plus one. The numbers
    ''' therefore follow the SQL ORDER BY, not the on-screen position; the third DataTable row shows
    ''' 3.
    ''' </summary>
    Private Sub gridView_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            e.Value = e.ListSourceRowIndex + 1 ' แสดง 1, 2, 3, ...
        End If
    End Sub

    ''' <summary>
    ''' Draws FullName cells in bold blue. Group rows have no DataRow, so they return early and keep
    ''' their default look.
    ''' </summary>
    Private Sub GridView_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim row As DataRow = view.GetDataRow(e.RowHandle)
        If row Is Nothing Then Return

        Select Case e.Column.FieldName
            Case "FullName"
                e.Appearance.ForeColor = Color.Blue
                e.Appearance.Font = New Font("Tahoma", 9, FontStyle.Bold)
        End Select
    End Sub


    ''' <summary>
    ''' Delete is disabled and labelled as restricted each time the menu opens. It is re-enabled
    ''' only when the permission chk_65 is present.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Delete.Enabled = False
        Btn_Delete.Text = "2. ลบยูเชอร์ออก(จำกัดกรรมการบริหาร)"
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบยูเชอร์ออก"
        End If
    End Sub
    ''' <summary>
    ''' Takes the focused row's id and name and shows the context menu at the current screen cursor
    ''' position.
    ''' </summary>
    Private Sub BtnEdit_Click(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim gridView As GridView = CType(GridControl1.MainView, GridView)
        Dim index As Integer = gridView.FocusedRowHandle
        ' Negative handles, such as group rows, carry no account and are ignored.
        If Not index >= 0 Then
            Return
        End If
        select_id = gridView.GetRowCellValue(index, "user_id").ToString()
        select_FullName = gridView.GetRowCellValue(index, "FullName").ToString()
        Dim mousePos = New Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)

        ' The menu appears only when an id was read, so the Edit and Delete handlers always see
        ' the row chosen here.
        If Not String.IsNullOrEmpty(select_id) Then
            ContextMenuStrip1.Show(mousePos)
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected account with its shop and employee names and opens frm_user_create in
    ''' edit mode.
    ''' </summary>
    Private Sub Btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Edit.Click
        If String.IsNullOrEmpty(select_id) Then
            Exit Sub
        End If
        ' LEFT JOIN keeps accounts without a matching tb_Shop row or employee link, and their
        ' Shop_Name or Em_Name is then empty.
        Sql = "select 
	                sh.Shop_Name,
	                em.Em_Name,
	                us.* 
                from tb_User_Account us 
	                LEFT JOIN tb_Shop sh ON us.Shop_ID = sh.Shop_ID 
	                LEFT JOIN TB_Emproyee em ON us.Em_ID=em.Em_ID 
                    where user_id='" & select_id.Replace("'", "''") & "'"
        ' Rows(0) requires the account to exist. If no row comes back, the indexing throws.
        Dim dt = cmd_excuteTeDataTable()
        With frm_user_create
            .lbl_user_id.Text = dt.Rows(0)("user_id").ToString()
            .lbl_em_id.Text = dt.Rows(0)("Em_ID").ToString()
            .txt_Emproyee_Name.Text = dt.Rows(0)("Em_Name").ToString()
            .txt_Username.Text = dt.Rows(0)("Username").ToString()
            .txt_password.Text = dt.Rows(0)("Password").ToString()
            .Lbl_Shop_ID.Text = dt.Rows(0)("Shop_ID").ToString()
            .txt_first_name.Text = dt.Rows(0)("Firstname").ToString()
            .txt_Last_name.Text = dt.Rows(0)("Lastname").ToString()
            ' The original first and last names are also kept in separate labels beside the
            ' editable boxes.
            .Lbl_Firt_name_old.Text = dt.Rows(0)("Firstname").ToString()
            .Lbl_Last_name_old.Text = dt.Rows(0)("Lastname").ToString()
            .txt_Remark.Text = dt.Rows(0)("Remark").ToString()

            .Combo_Classified.Items.Clear()
            .Combo_Classified.Items.Add("ผู้ปฏิบัติงาน")
            .Combo_Classified.Items.Add("หัวหน้าควบคุมงาน")
            .Combo_Classified.Items.Add("admin")
            ' Roles are re-added before the stored role is applied, so the combo holds the three
            ' options plus the saved text.
            .Combo_Classified.Text = dt.Rows(0)("Classified").ToString()

            Sql = "SELECT category_name FROM TB_Emproyee_Category ORDER BY category_name;"
            cmd_excuteComboBoxAndListBox(.Combo_category_division)
            .Combo_category_division.Text = dt.Rows(0)("Division").ToString()

            Sql = "SELECT Em_Name FROM TB_Emproyee ORDER BY Em_Name"
            Dim dt2 As DataTable = cmd_excuteTeDataTable()
            .Combo_Brodt_Master_CEO.Items.Clear()
            .Combo_manage.Items.Clear()
            .Combo_supervisor.Items.Clear()
            For Each row As DataRow In dt2.Rows
                .Combo_Brodt_Master_CEO.Items.Add(row("Em_Name").ToString())
                .Combo_manage.Items.Add(row("Em_Name").ToString())
                .Combo_supervisor.Items.Add(row("Em_Name").ToString())
            Next
            ' The admin column fills the first employee combo; manage and Supervisor_name fill the
            ' other two.
            .Combo_Brodt_Master_CEO.Text = dt.Rows(0)("admin").ToString()
            .Combo_manage.Text = dt.Rows(0)("manage").ToString()
            .Combo_supervisor.Text = dt.Rows(0)("Supervisor_name").ToString()
            ' Only "1" turns the toggle on and enables the token box; any other value leaves both
            ' off.
            If dt.Rows(0)("Line_Post_ON_OFF") = "1" Then
                .ToggleSwitch1.IsOn = True
                .Txt_Token_Line.Enabled = True
            Else
                .ToggleSwitch1.IsOn = False
                .Txt_Token_Line.Enabled = False
            End If
            .Txt_Token_Line.Text = dt.Rows(0)("Line_Token").ToString()
            .txt_Userid_line.Text = dt.Rows(0)("Line_Userid").ToString()
            ' These loaders run after the id labels above are filled.
            .Get_datagridview_project()
            .Get_datagridview_contac()
            .Get_datagridview_Book_Permiss()
            .Get_datagridview_Target_group_Permiss()
            .Get_DataGridView_em_bill_category()

            ' The username is locked in edit mode, matching the red edit caption.
            .txt_Username.Enabled = False
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Deletes the selected account. It refuses if follow-ups remain or if the account is the
    ''' logged-in user's own. Otherwise it lists every table and column holding the username,
    ''' confirms, and deletes each listed match.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If String.IsNullOrEmpty(select_id) Then
            Exit Sub
        End If

        '----เช็คว่ามีผู้สนใจบ้านค้างอยู่ คือคนเดิยวกันไม่ให้ลบ ต้องติดตามก่อน-------
        Sql = "select count (*) from TB_Home_Interested where IR_user_id='" & select_id.Replace("'", "''") & "'"
        ' Any TB_Home_Interested row still assigned to this user blocks the delete before anything
        ' else runs.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ยูเชอร์นี้ยังมีรายการที่ต้องติดตามผู้สนใจบ้านอยู่ ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor


        Sql = "select user_id,Username,FirstName,LastName from tb_User_Account where user_id='" & select_id.Replace("'", "''") & "'"
        ' Rows(0) again requires the id to still match an account.
        Dim dt = cmd_excuteTeDataTable()

        Dim del_Username As String = dt.Rows(0)("Username").ToString()
        Dim deleName As String = dt.Rows(0)("FirstName").ToString() & " " & dt.Rows(0)("LastName").ToString()

        ' Compared with the username shown on Frm_main so that the logged-in user cannot delete
        ' their own account.
        Dim usernam As String = Frm_main.Lbl_Username.Text
        '------เอาไว้ป้องกันไม่ให้ลบตัวเอง------
        If del_Username = usernam Then
            msg_confirm("คุณไม่สามารถลบยูเชอร์ตัวเองได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        'คำสั่งที่ใช้ลบทั้งระบบเพื่อลบ มาตรวางชั่วคราวเอาไว้ก่อน
        Dim searchValue As String = del_Username.Replace("'", "''")
        ' Scans every non-system table and every char, varchar, nchar, nvarchar, int and bigint
        ' column. A dynamic SELECT runs per column, with QUOTENAME brackets around names and the
        ' username passed as a parameter. Integer columns are compared after casting, so an
        ' all-digit username also matches integers with that value. Username somchai returns, for
        ' example, (tb_User_Account, Username, somchai).
        Sql = $"DECLARE @SearchValue NVARCHAR(100) = '{searchValue}'
                    DECLARE @TableName NVARCHAR(256)
                    DECLARE @ColumnName NVARCHAR(128)
                    DECLARE @DataType NVARCHAR(128)
                    DECLARE @sql NVARCHAR(MAX)

                    -- สร้างตารางเก็บผลลัพธ์
                    CREATE TABLE #Results (
                        TableName NVARCHAR(256),
                        ColumnName NVARCHAR(128),
                        ValueFound NVARCHAR(4000)
                    )

                    -- Cursor: วนลูปตาราง/คอลัมน์ทั้งหมดที่ชนิดข้อมูลเหมาะสม
                    DECLARE cur CURSOR FOR
                    SELECT 
                        t.name AS TableName,
                        c.name AS ColumnName,
                        ty.name AS DataType
                    FROM 
                        sys.columns c
                    JOIN 
                        sys.tables t ON c.object_id = t.object_id
                    JOIN 
                        sys.types ty ON c.user_type_id = ty.user_type_id
                    WHERE 
                        ty.name IN ('varchar', 'nvarchar', 'char', 'nchar', 'int', 'bigint')
                        AND t.is_ms_shipped = 0 -- ข้ามระบบตาราง

                    OPEN cur
                    FETCH NEXT FROM cur INTO @TableName, @ColumnName, @DataType

                    WHILE @@FETCH_STATUS = 0
                    BEGIN
                        SET @sql = '
                        INSERT INTO #Results (TableName, ColumnName, ValueFound)
                        SELECT ''' + @TableName + ''', ''' + @ColumnName + ''', CAST(' + QUOTENAME(@ColumnName) + ' AS NVARCHAR)
                        FROM ' + QUOTENAME(@TableName) + '
                        WHERE TRY_CAST(' + QUOTENAME(@ColumnName) + ' AS NVARCHAR) = @Value'

                        EXEC sp_executesql @sql, N'@Value NVARCHAR(100)', @Value = @SearchValue

                        FETCH NEXT FROM cur INTO @TableName, @ColumnName, @DataType
                    END

                    CLOSE cur
                    DEALLOCATE cur

                    -- แสดงผล
                    SELECT DISTINCT TableName, ColumnName, ValueFound
                    FROM #Results
                    ORDER BY TableName, ColumnName

                    DROP TABLE #Results"

        Dim dt_delAllTable = cmd_excuteTeDataTable()
        ' Matches in these tables are neither listed nor deleted. The name comparison ignores
        ' case.
        Dim exceptList As String() = {"TB_Home_Interested", "TB_Emproyee_Query_bil", "TB_Home_Interested"}
        Dim successCount As Integer = 0
        Dim Log_del_check = ""

        Log_del_check &= "ข้อมูลที่เกี่ยวข้องจะถูกลบทั้งหมดดังนี้:" & vbCrLf & vbCrLf
        If dt_delAllTable.Rows.Count > 0 Then
            For i As Integer = 0 To dt_delAllTable.Rows.Count - 1
                Dim tableName As String = dt_delAllTable.Rows(i)("TableName").ToString()
                If Not exceptList.Contains(tableName, StringComparer.OrdinalIgnoreCase) Then
                    ' Numbering uses the row index over all matches, so excluded tables leave
                    ' gaps; if match 2 is excluded, the list shows 1 then 3.
                    Log_del_check &= $"{i + 1}." & tableName & " " & dt_delAllTable.Rows(i)("ColumnName").ToString & " " & dt_delAllTable.Rows(i)("ValueFound").ToString & vbCrLf
                End If
            Next
            Log_del_check &= vbCrLf
        Else
            ' No match anywhere means nothing to delete, and the method stops before asking for
            ' confirmation.
            msg_confirm("ไม่พบรายการนี้ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Answering No leaves every table untouched, since nothing has been deleted yet.
        If confirm(Log_del_check, "ยืนยันการลบข้อมูล ใช่หรือไม่ ?") = MsgBoxResult.No Then Exit Sub

        If dt_delAllTable.Rows.Count > 0 Then
            For i As Integer = 0 To dt_delAllTable.Rows.Count - 1
                Dim tableName As String = dt_delAllTable.Rows(i)("TableName").ToString()
                Dim colName As String = dt_delAllTable.Rows(i)("ColumnName").ToString()
                Dim valueFound As String = dt_delAllTable.Rows(i)("ValueFound").ToString()

                If Not exceptList.Contains(tableName, StringComparer.OrdinalIgnoreCase) Then
                    ' DeleteIfExists receives the table, column and found value of each listed
                    ' match. successCount counts these calls.
                    DeleteIfExists(tableName, colName, valueFound)
                    successCount += 1
                End If
            Next
        End If
        ' If every match was in an excluded table, the count stays zero and an error is shown.
        ' Otherwise the list refreshes.
        If successCount > 0 Then
            msg_ok(Log_del_check & vbCrLf & "ลบข้อมูลสำเร็จ", "สำเร็จ")
            Search_UserAccount()
        Else
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        End If

    End Sub

End Class
