''' <summary>
''' Lists expense categories in one grid and the items of the chosen category in a second grid, each
''' filled by a text-filtered query capped at 100 rows. A category row's Tag carries its id and
''' name. Clicking a row stores them in the form's fields, and the item grid then reloads for that
''' id. Clicking the "..." column instead opens a context menu whose edit and delete entries are
''' enabled only when an id is stored. Typing in either search box hands a reload to a delayed
''' action, and each reload clears its grid and either refills it or adds one tagless placeholder
''' row. The edit entries read the stored record again by id, copy it into the create dialog,
''' relabel its confirm button and show the dialog modally.
''' </summary>
Public Class frm_categories_list

    ''' <summary>
    ''' Id and name of the last clicked category row, read from that row's Tag; both become Nothing
    ''' when the clicked row has no Tag, such as the placeholder row.
    ''' </summary>
    Dim category_id As String
    Dim categorie_name As String
    ''' <summary>
    ''' Same pair for the item grid; item_id alone decides whether the item menu's edit and delete
    ''' entries are enabled.
    ''' </summary>
    Dim item_id As String
    Dim item_name As String
    ''' <summary>
    ''' Starts False so the first activation of the form loads the category grid.
    ''' </summary>
    Dim skip_activated_search As Boolean = False

    Private Sub frm_categories_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '................................
        btn_delete.Visible = False
        btn_delete_item.Visible = False
        '................................

        'placeholder
        M_gn.SetSearchPlaceholder(txt_search_cate, "ค้นหา")
        M_gn.SetSearchPlaceholder(txt_search_item, "ค้นหา")

        '................... set dgv
        '-------------------DataGrid View Master-------------
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'จัดกลาง

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'กว้างเท่าๆกัน
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'click เลือกทั้งแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'ตัดคำอัตโนมัติ
            .EnableHeadersVisualStyles = False
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            ' Sorting is off for every column so rows keep the query's ORDER BY and the numbers in
            ' column 1 stay in sequence.
            For Each dgvc As DataGridViewColumn In .Columns
                dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
        '------------------DataGrid View 2---------------------------
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'จัดกลาง

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'กว้างเท่าๆกัน
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'click เลือกทั้งแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'ตัดคำอัตโนมัติ
            .EnableHeadersVisualStyles = False
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            ' Column 2 holds the item code and column 4 the unit, as the fill loop below writes
            ' them.
            .Columns(2).Width = 90
            .Columns(4).Width = 60
            For Each dgvc As DataGridViewColumn In .Columns
                dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub
    Private Sub frm_categories_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while a search runs or after one failed, so closing its error box does not search
        ' again; the next search that succeeds turns it back on.
        If skip_activated_search Then Exit Sub
        skip_activated_search = True
        Call Search_Data_To_DataGridView1()
    End Sub
    ''' <summary>
    ''' Adds a single 28-pixel row with "..." in its first cell and no Tag, so an empty result still
    ''' leaves a row to click; clicking it clears the stored id, leaving only create enabled.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim i As Integer = dgv.Rows.Add()
        With dgv.Rows(i)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    '--------------------------------Data Grid Master-------------------------------
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search_cate.Enter
        ' Clears the box only while it shows the placeholder, so text the user typed survives
        ' re-entering the box.
        If txt_search_cate.Text = "ค้นหา" Then
            txt_search_cate.Text = ""
            txt_search_cate.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_cate_Leave(sender As Object, e As EventArgs) Handles txt_search_cate.Leave
        ' Whitespace-only text counts as empty and brings the placeholder back.
        If String.IsNullOrWhiteSpace(txt_search_cate.Text) Then
            M_gn.SetSearchPlaceholder(txt_search_cate, "ค้นหา")
        End If
    End Sub
    Private Sub txt_search_cate_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_search_cate.KeyUp
        ' The reload is passed as a lambda with a 1500 delay under this key; the item box uses a
        ' different key.
        M_gn.StartDelayedAction("frm_categorie_list_search1", 1500, Sub() Search_Data_To_DataGridView1())
    End Sub
    ''' <summary>
    ''' Friend, so it can be called from outside this form as well as from Activated and the delayed
    ''' key handler.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Doubling single quotes keeps a typed quote inside the SQL literal; typing O'Neil
                ' gives the pattern '%O''Neil%'.
                Dim searchText As String = Replace(M_gn.GetSearchText(txt_search_cate, "ค้นหา"), "'", "''")

                ' The text may appear anywhere in either column; an empty search gives '%%', which
                ' matches every non-null value.
                Dim whereSql As String =
                "(description Like '%" & searchText & "%' OR category_name Like '%" & searchText & "%')"

                ' TOP(100) with ORDER BY category_name shows at most the first 100 matches by
                ' name.
                M_cd.Sql = String.Format(" 
                SELECT TOP(100)
	                category_id, 
	                category_name, 
	                description
                FROM  dbo.tbl_expense_category
                WHERE {0}
                ORDER BY category_name;", whereSql)
                ' Runs the statement just assigned to M_cd.Sql, so that assignment must come
                ' first.
                Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable
                '----------------------------------------------

                .Rows.Clear()

                If dtb.Rows.Count > 0 Then
                    For i As Integer = 0 To dtb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The Tag holds a Tuple(Of String, String), which is exactly the type the
                        ' click handler casts back to.
                        .Rows(i).Tag = Tuple.Create(dtb.Rows(i)("category_id").ToString(), dtb.Rows(i)("category_name").ToString())
                        ' Numbering is 1-based: the third row from the query shows 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dtb.Rows(i)("category_name").ToString()
                        .Rows(i).Cells(3).Value = dtb.Rows(i)("description").ToString()
                    Next
                Else
                    Call addNew_row(DataGridView1)
                End If
            End With
            ' Re-enables the Activated reload only after the grid was filled without error.
            skip_activated_search = False
        Catch ex As Exception
            skip_activated_search = True
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Reached on both paths because the Catch does not rethrow.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks arrive with index -1 and are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)

                ' A tagless placeholder row clears the stored id, which disables edit and delete
                ' when the menu opens.
                If row.Tag IsNot Nothing Then
                    Dim t = CType(row.Tag, Tuple(Of String, String))
                    category_id = t.Item1
                    categorie_name = t.Item2
                Else
                    category_id = Nothing
                    categorie_name = Nothing
                End If

                ' The stored id is updated before the menu shows, so its Opening handler sees the
                ' row just clicked.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim pos As System.Drawing.Point = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                    Me.ContextMenuStrip1.Show(pos)
                Else

                    ' Any other column loads that category's items: the item panel takes its name
                    ' and the item box is reset to the placeholder before search_item reads it,
                    ' dropping old item filter text.
                    If Not String.IsNullOrEmpty(category_id) Then
                        GroupControl2_item.Text = categorie_name
                        M_gn.SetSearchPlaceholder(txt_search_item, "ค้นหา")
                        Call search_item()

                    End If
                End If
            End If
        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Create is always enabled; edit and delete follow whether a category id is stored.
        btn_create.Enabled = True
        btn_edit.Enabled = False
        btn_delete.Enabled = False

        If Not String.IsNullOrEmpty(category_id) Then
            btn_edit.Enabled = True
            btn_delete.Enabled = True
        Else
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        ' Uses the default instance of the dialog, so Clear_TextBox empties fields left from an
        ' earlier edit before it is shown modally.
        With frm_categories_create
            .Clear_TextBox()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reads the category again by the stored id instead of the grid cells, so the dialog gets the
    ''' database's current values.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_categories_create
            M_cd.Sql = String.Format("
            SELECT
	            category_id, 
	            category_name, 
	            description
            FROM  dbo.tbl_expense_category
            Where category_id='" & Replace(category_id, "'", "''") & "'")
            Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable
            If dtb.Rows.Count > 0 Then
                ' The dialog gets the id along with the text, and its confirm button is relabelled
                ' and turned red; ShowDialog blocks until it closes.
                .category_id = dtb.Rows(0)("category_id").ToString
                .txt_category_name.Text = dtb.Rows(0)("category_name").ToString
                .txt_categorie_description.Text = dtb.Rows(0)("description").ToString

                .btn_Confirm.Text = "แก้ไขข้อมูล"
                .btn_Confirm.ForeColor = Color.Red

                .ShowDialog()
            Else
                ' Reached when no row has the stored id, for example one removed after the grid
                ' loaded.
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End With
    End Sub
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click


    End Sub
    '---------------------------------------------------
    Private Sub txt_search_item_Enter(sender As Object, e As EventArgs) Handles txt_search_item.Enter
        If txt_search_item.Text = "ค้นหา" Then
            txt_search_item.Text = ""
            txt_search_item.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_item_Leave(sender As Object, e As EventArgs) Handles txt_search_item.Leave
        If String.IsNullOrWhiteSpace(txt_search_item.Text) Then
            M_gn.SetSearchPlaceholder(txt_search_item, "ค้นหา")
        End If
    End Sub
    ''' <summary>
    ''' Always filters by the category stored from the last category click, never by the item rows.
    ''' </summary>
    Friend Sub search_item()
        Dim textSeach As String = M_gn.GetSearchText(txt_search_item, "ค้นหา")
        Call Search_Data_To_DataGridView2(category_id, textSeach)
    End Sub
    Private Sub txt_search_item_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_search_item.KeyUp
        ' Separate key from the category box's delayed search.
        M_gn.StartDelayedAction("frm_categorie_list_search2", 1500, Sub() search_item())
    End Sub

    '--------------------------------Data Grid 2-------------------------------
    Private Sub Search_Data_To_DataGridView2(ByVal category_id As String, ByVal textSeach As String)
        ' ---------------------------------------------------------------------------------------------------
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView2
                ' Both inputs go through CleanTextinput here, rather than the quote doubling used
                ' for the category grid.
                Dim safeCategoryId As String = M_gn.CleanTextinput(category_id)
                Dim searchText As String = M_gn.CleanTextinput(textSeach)
                ' With no search text only the category filter applies, listing up to 100 items of
                ' that category.
                Dim hasSearch As Boolean = Not String.IsNullOrWhiteSpace(searchText)

                Dim whereClause As String = "category_id = '" & safeCategoryId & "'"

                If hasSearch Then
                    ' For category C1 and search ab the clause becomes category_id = 'C1' AND
                    ' (item_code LIKE '%ab%' OR item_name LIKE '%ab%').
                    whereClause &= " AND (item_code LIKE '%" & searchText & "%' OR item_name LIKE '%" & searchText & "%')"
                End If

                ' Items come highest code first, with equal codes ordered by name.
                M_cd.Sql = String.Format("
                SELECT TOP(100)
                    item_id, 
                    category_id, 
                    item_code,
                    item_name,
                    item_unit, 
                    description
                FROM dbo.tbl_expense_category_item 
                WHERE {0} 
                ORDER BY item_code DESC , item_name;", whereClause)

                Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable

                '----------------------------------------------

                .Rows.Clear()

                If dtb.Rows.Count > 0 Then
                    For i As Integer = 0 To dtb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Tag = Tuple.Create(dtb.Rows(i)("item_id").ToString(), dtb.Rows(i)("item_name").ToString())
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dtb.Rows(i)("item_code").ToString
                        .Rows(i).Cells(3).Value = dtb.Rows(i)("item_name").ToString
                        .Rows(i).Cells(4).Value = dtb.Rows(i)("item_unit").ToString
                        .Rows(i).Cells(5).Value = dtb.Rows(i)("description").ToString
                    Next
                Else
                    ' An empty result still leaves the tagless "..." row, which clears item_id
                    ' when clicked.
                    Call addNew_row(DataGridView2)
                End If
            End With

            '...................................
        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        Finally
            ' Finally resets the cursor whether the load worked or failed.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks on DataGridView2 despite its name, storing the clicked item's id and name the
    ''' same way as for categories.
    ''' </summary>
    Private Sub DataGridView1_CellClick_2(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        With DataGridView2
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)

                If row.Tag IsNot Nothing Then
                    Dim t = CType(row.Tag, Tuple(Of String, String))
                    item_id = t.Item1
                    item_name = t.Item2
                Else
                    item_id = Nothing
                    item_name = Nothing
                End If

                ' The item menu opens only once a category is stored, so create always has a
                ' category_id to pass on.
                If Not String.IsNullOrEmpty(category_id) Then
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim pos As System.Drawing.Point = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                        Me.ContextMenuStrip2.Show(pos)
                    End If
                End If
            End If
        End With
    End Sub
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Create is always enabled; edit and delete depend on a stored item id.
        btn_create_item.Enabled = True
        btn_edit_item.Enabled = False
        btn_delete_item.Enabled = False

        If Not String.IsNullOrEmpty(item_id) Then
            btn_edit_item.Enabled = True
            btn_delete_item.Enabled = True
        Else
            btn_edit_item.Enabled = False
            btn_delete_item.Enabled = False
        End If
    End Sub

    Private Sub btn_create_item_Click(sender As Object, e As EventArgs) Handles btn_create_item.Click
        With frm_item_create
            .Clear_TextBox()
            ' The new item is tied to the category currently shown in the item grid.
            .category_id = category_id
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reads the item again by its stored id, with quotes doubled, and copies every field into the
    ''' dialog.
    ''' </summary>
    Private Sub btn_edit_item_Click(sender As Object, e As EventArgs) Handles btn_edit_item.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_item_create
            M_cd.Sql = String.Format("
            SELECT
	            item_id, 
                category_id,
	            item_code,
                item_name,
                item_unit,
	            description
            FROM  dbo.tbl_expense_category_item
            Where item_id='" & Replace(item_id, "'", "''") & "'")
            Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable
            If dtb.Rows.Count > 0 Then
                .category_id = dtb.Rows(0)("category_id").ToString
                .item_id = dtb.Rows(0)("item_id").ToString
                ' The code is stored both in itemCode and in the editable text box.
                .itemCode = dtb.Rows(0)("item_code").ToString
                .txt_item_code.Text = dtb.Rows(0)("item_code").ToString
                .txt_item_name.Text = dtb.Rows(0)("item_name").ToString
                ' The unit list is filled with every distinct unit in the table first; only then
                ' is its Text set to this item's unit.
                M_cd.Sql = "select Distinct item_unit from tbl_expense_category_item  Order by item_unit ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.combo_item_unit)
                .combo_item_unit.Text = dtb.Rows(0)("item_unit").ToString
                .txt_item_description.Text = dtb.Rows(0)("description").ToString

                .btn_Confirm.Text = "แก้ไขข้อมูล"
                .btn_Confirm.ForeColor = Color.Red

                .ShowDialog()
            Else
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End With
    End Sub

    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click

    End Sub
End Class
