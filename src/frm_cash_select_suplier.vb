' Shows dealers from TB_Dealer in a grouped grid that is filtered by a search box and a category
' combo, and hands the picked dealer's DL_ID to frm_cash_expense_create. Load fills the combo and
' runs the first query. Combo changes, the search button and key-up in the search box all lead to
' getdata_GridControl1. That method rebuilds the WHERE clause, reloads the grid, and re-creates
' the row-number column, the button column and their handlers on each call. Every query sets the
' shared M_cd.Sql before calling an M_cd execute method, so that order must be kept.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Public Class frm_cash_select_suplier
    Private Sub frm_cash_select_suplier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' โหลดหมวดหมู่
        M_cd.Sql = "SELECT DISTINCT TOP(200) DL_Group FROM TB_Dealer ORDER BY DL_Group"
        ' Puts up to 200 distinct DL_Group values, sorted by name, into the combo as the category
        ' choices.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)

        ' The "ทั้งหมด" entry is added after the groups and set as the text. getdata_GridControl1
        ' treats this text as meaning no category filter, so the first load shows every group.
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"

        ' ให้โหลดครั้งแรก

        Dim view1 As GridView = CType(GridControl1.MainView, GridView)
        ' The query runs here only if the grid has no rows yet.
        If view1.RowCount = 0 Then
            getdata_GridControl1()
        End If

    End Sub

    ''' <summary>
    ''' Reacts only while the combo has focus. This keeps a programmatic change, such as Load
    ''' setting the text, from running an extra query.
    ''' </summary>
    Private Sub ComboProjectName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        If Combo_category.Focused = True Then
            getdata_GridControl1()
        End If
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        getdata_GridControl1()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Passes the reload to M_gn.StartDelayedAction under a fixed key with a 1500 value,
        ' instead of querying directly on each key-up. The search button reloads at once.
        M_gn.StartDelayedAction("frm_cash_select_suplier_SearchControl1", 1500, Sub()
                                                                                    getdata_GridControl1()
                                                                                End Sub)
    End Sub

    ''' <summary>
    ''' Builds the filter, runs the query and sets up the grid. If the query gives Nothing or no
    ''' rows, the grid is left empty and none of the column setup runs.
    ''' </summary>
    Friend Sub getdata_GridControl1()
        Cursor.Current = Cursors.WaitCursor

        ' The cleaned text is used both for the filter and later to decide whether groups are
        ' expanded.
        Dim textSearch As String = M_gn.CleanTextinput(SearchControl1.Text)

        ' เงื่อนไข search
        Dim whereList As New List(Of String)()

        ' The filters are joined with AND. With neither filter the clause becomes "1=1", which
        ' returns all dealers.
        If Not String.IsNullOrEmpty(textSearch) Then
            ' Doubles single quotes so the text stays inside the SQL string literal; for example,
            ' O'Hara becomes O''Hara.
            Dim likeSearch As String = textSearch.Replace("'", "''")
            ' A row matches if the text appears anywhere in the group, name or phone column.
            whereList.Add("(DL_Group LIKE '%" & likeSearch & "%' OR DL_Name LIKE '%" & likeSearch & "%' OR DL_Phone LIKE '%" & likeSearch & "%')")
        End If

        ' เงื่อนไขประเภท
        If Not String.IsNullOrEmpty(Combo_category.Text) AndAlso Combo_category.Text <> "ทั้งหมด" Then
            ' The category filter needs an exact match on DL_Group, with quotes doubled the same
            ' way.
            whereList.Add("DL_Group = '" & Combo_category.Text.Replace("'", "''") & "'")
        End If

        ' สร้าง WHERE String จาก List
        Dim whereString As String = If(whereList.Count > 0, String.Join(" AND ", whereList), "1=1") ' ถ้าว่าง แสดงทั้งหมด

        ' SQL หลัก
        M_cd.Sql = $"
        SELECT DL_Group, DL_ID, DL_Name FROM  TB_Dealer
        WHERE {whereString}
        ORDER BY DL_Group, DL_Name"

        '------------------------------------------------------------------------------------------------------
        ' SQL Create Gridcontrol
        '------------------------------------------------------------------------------------------------------
        GridControl1.DataSource = Nothing
        ' The data source was cleared just before this, so a failed or empty query leaves no old
        ' rows on screen.
        Dim dt As DataTable = M_cd.cmd_excutedatatable()


        If dt IsNot Nothing Then
            If dt.Rows.Count > 0 Then

                '------------------------------------------------------------------------------------------------------
                'Gridcontrol ที่ 1 
                '------------------------------------------------------------------------------------------------------
                GridControl1.DataSource = dt

                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                view.OptionsFind.AlwaysVisible = False

                view.OptionsFind.AllowFindPanel = False ' ไม่ให้ค้นหา

                ' The row-number column stays on the view between reloads, so it is created only
                ' once.
                If view.Columns("RowNumber") Is Nothing Then
                    Dim colRowNumber As New DevExpress.XtraGrid.Columns.GridColumn
                    colRowNumber.Caption = "ลำดับ"
                    colRowNumber.FieldName = "RowNumber"
                    colRowNumber.VisibleIndex = 0
                    colRowNumber.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                    colRowNumber.OptionsColumn.AllowEdit = False
                    view.Columns.Insert(0, colRowNumber)
                End If

                ' Removing the handler before adding it keeps exactly one subscription, however
                ' many times the grid is reloaded.
                RemoveHandler view.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData
                AddHandler view.CustomUnboundColumnData, AddressOf gridView_CustomUnboundColumnData

                view.OptionsView.ColumnAutoWidth = False ' ปิด autowidth

                If view.Columns("RowNumber") IsNot Nothing Then
                    With view.Columns("RowNumber")
                        .Width = 60 ' ความกว้าง
                        .MinWidth = 40 ' กว้างน้อยสุด
                        .MaxWidth = 80 ' กว้างได้สูงสุด
                    End With
                End If

                ' Columns are looked up by the names in the SELECT list, so renaming a selected
                ' column would leave these lookups with Nothing.
                With view.Columns("DL_Name")
                    .Width = 350 ' ความกว้าง
                    .MinWidth = 200 ' กว้างน้อยสุด
                    .MaxWidth = 500 ' กว้างได้สูงสุด
                End With

                ' DL_ID is hidden but stays in the data, where BtnSelect_Click reads it.
                view.Columns("DL_ID").Visible = False  ' ซ่อน DL_ID
                ' Groups rows by DL_Group. "{1}" makes each group row show only the group value.
                view.Columns("DL_Group").GroupIndex = 0  ' 0 = Group ก่อน Column อื่น
                view.GroupFormat = "{1}"
                view.Columns("DL_Group").Caption = "หมวดหมู่"
                view.Columns("DL_Name").Caption = "ชื่อผู้จำหน่าย"

                view.Appearance.Row.Font = New Font("Tahoma", 10) ' ฟ้อนข้อมูลใน Cell
                view.Appearance.HeaderPanel.Font = New Font("Tahoma", 10, FontStyle.Bold) ' ฟ้อนหัวข้อ Column

                view.OptionsBehavior.Editable = False
                view.OptionsView.ShowGroupPanel = False ' ไม่แสดงแถบ Group By บนสุด
                view.OptionsFind.AlwaysVisible = False ' ไม่แสดง Find

                ' Groups are expanded only while a search or a category filter is active; the full
                ' list opens with its groups collapsed.
                If Not String.IsNullOrEmpty(textSearch) OrElse Combo_category.Text <> "ทั้งหมด" Then
                    view.ExpandAllGroups()
                End If

                Dim col As DevExpress.XtraGrid.Columns.GridColumn

                If view IsNot Nothing Then
                    ' With sorting turned off, the row order stays as the SQL ORDER BY gave it.
                    For Each col In view.Columns
                        col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                    Next
                End If


                '------------------------------------------------------------------------------------------------------
                'ปุ่ม btn_select
                '------------------------------------------------------------------------------------------------------

                ' ลบ Column เก่าถ้ามี
                If view.Columns("btn_select") IsNot Nothing Then
                    ' The button column is removed and rebuilt on each reload, so it never appears
                    ' twice.
                    view.Columns.Remove(view.Columns("btn_select"))
                End If

                ' สร้าง Column ปุ่ม
                Dim colbtn_select As New DevExpress.XtraGrid.Columns.GridColumn()
                colbtn_select.Caption = "เลือก"
                colbtn_select.FieldName = "btn_select"
                colbtn_select.UnboundType = DevExpress.Data.UnboundColumnType.String
                colbtn_select.Visible = True
                colbtn_select.Width = 80
                view.Columns.Add(colbtn_select)

                ' อย่าใช้ view.OptionsBehavior.Editable = True ให้แก้คอลัมน์เดียว
                ' GridView เปิด Editable เต็มที่ แก้ทุกคอลัมน์ เราจึง "ล็อคทุกคอลัมน์ยกเว้น btn_select"
                view.OptionsBehavior.Editable = True   ' เปิดให้แก้คอลัมน์ได้
                ' Editing is switched on for the view so that the button can be clicked. The loop
                ' below then locks every other column, which leaves btn_select as the only
                ' editable cell.
                colbtn_select.OptionsColumn.AllowEdit = True

                For Each col In view.Columns
                    If col.FieldName <> "btn_select" Then
                        col.OptionsColumn.AllowEdit = False
                    End If
                Next

                ' Removes the button editor added by the previous reload. Exit For is needed
                ' because changing a collection during For Each would throw. Since each reload
                ' adds one editor, at most one remains.
                For Each item As RepositoryItem In GridControl1.RepositoryItems
                    If TypeOf item Is RepositoryItemButtonEdit Then
                        GridControl1.RepositoryItems.Remove(item)
                        Exit For
                    End If
                Next

                ' A new editor is made on each reload, and BtnSelect_Click is attached to this new
                ' instance only.
                Dim btn As New RepositoryItemButtonEdit()
                ' 1. TextEditStyle
                btn.TextEditStyle = TextEditStyles.DisableTextEditor

                ' 2. ปุ่ม
                btn.Buttons(0).Caption = "เลือก"         ' ข้อความบนปุ่ม
                ' Glyph kind shows the icon only, so the caption and colour set here may not be
                ' seen.
                btn.Buttons(0).Kind = ButtonPredefines.Glyph    ' แสดงแค่ไอคอน
                btn.Buttons(0).Appearance.ForeColor = Color.Red  ' สีข้อความบนปุ่ม
                btn.Buttons(0).Appearance.Options.UseForeColor = True

                ' เปลี่ยนเคอเซอร์เป็นมือตอนเอาเมาส์ไปชี้ที่คอลัมน์ btn_select
                RemoveHandler view.MouseMove, AddressOf gridView_MouseMove
                ' Same remove-then-add pattern as the unbound-data handler, so the cursor logic
                ' runs once per mouse move.
                AddHandler view.MouseMove, AddressOf gridView_MouseMove

                ' 3. ClickRow
                AddHandler btn.ButtonClick, AddressOf BtnSelect_Click

                GridControl1.RepositoryItems.Add(btn)

                ' Links the button editor to the column, so each cell in btn_select shows the
                ' button.
                colbtn_select.ColumnEdit = btn


            End If
        End If
        '------------------------------------------------------------------------------------------------------
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Switches to the hand cursor over btn_select cells and back to the default cursor everywhere
    ''' else, including headers and empty space.
    ''' </summary>
    Private Sub gridView_MouseMove(sender As Object, e As MouseEventArgs)
        Dim view As GridView = CType(sender, GridView)
        Dim hitInfo As GridHitInfo = view.CalcHitInfo(e.Location)

        ' InRowCell is checked first, so Column is read only when the hit is on a data cell.
        If hitInfo.InRowCell AndAlso hitInfo.Column.FieldName = "btn_select" Then
            ' เคอเซอร์เป็นมือชี้สำหรับคอลัมน์ btn_select
            GridControl1.Cursor = Cursors.Hand
        Else
            ' คอลัมน์อื่น เคอเซอร์ปกติ
            GridControl1.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub BtnSelect_Click(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim view As GridView = CType(GridControl1.MainView, GridView)
        Dim row As Integer = view.FocusedRowHandle
        ' Group rows have negative handles, as does the case where no row is focused; both exit
        ' without making a selection.
        If row < 0 Then Exit Sub

        ' Reads the hidden DL_ID of the focused row, which is the row where the button was
        ' clicked.
        Dim varDL_ID As String = view.GetRowCellValue(row, "DL_ID").ToString()
        ' Writes into the default instance of frm_cash_expense_create and calls Show_supplierAdd
        ' after setting the ID, so that method can use it.
        With frm_cash_expense_create
            .txt_suplier_id.Text = varDL_ID
            .Show_supplierAdd()
        End With
        ' Closing ends the selection, and the list is not refreshed again.
        Me.Close()
    End Sub

    '------------------------------------------------------------------------------------------------------
    'ทำเลขลำดับใน Gridcontrol
    '------------------------------------------------------------------------------------------------------
    Private Sub gridView_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs)
        ' The number is based on the row's position in the DataTable, not its visible position.
        ' The row at index 0 shows 1, the row at index 4 shows 5.
        If e.Column.FieldName = "RowNumber" AndAlso e.IsGetData Then
            e.Value = e.ListSourceRowIndex + 1
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------
End Class
