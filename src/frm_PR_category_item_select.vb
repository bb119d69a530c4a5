' Lets the user pick expense categories and their items from two linked grids, then sends the
' ticked items into one of two entry forms. On load, DataGridView1 is filled with categories.
' Clicking a category stores its id and name in the form fields and fills DataGridView2 with that
' category's items. Both grids are rebuilt from M_cd queries filtered by the search boxes. Context
' menus on the "..." column open the create and edit dialogs, gated by the "Chk_21" permission.
' Confirm walks the ticked item rows, re-reads each item by id, appends it to the form selected by
' Lbl_Title's text, and then closes this window.
Imports DevExpress.XtraEditors
Public Class frm_PR_category_item_select
    ''' <summary>
    ''' Set from the Tag of the clicked DataGridView1 row. It is read when loading items, editing a
    ''' category and creating an item, so a category row must be clicked before those steps have an
    ''' id. Clicking a row without a Tag sets it back to Nothing.
    ''' </summary>
    Dim category_id As String
    Dim categorie_name As String
    ''' <summary>
    ''' Set from the Tag of the clicked DataGridView2 row, the same way as category_id. The
    ''' edit-item menu entry is enabled only while it holds a value.
    ''' </summary>
    Dim item_id As String
    Dim item_name As String
    Private Sub frm_PR_category_item_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        btn_delete.Visible = False
        btn_delete_item.Visible = False

        '*****************DataGridView1***************************
        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .EnableHeadersVisualStyles = False
            '***กำหนดขนาดความกว้าง column   
            .Columns(0).Width = 50
            .Columns(1).Width = 50

            ' ถ้าอยากปิด sort ทั้งกริด ให้วนทั้งหมดครั้งเดียว
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

        '****************DataGridView2**********************
        With DataGridView2
            .Font = New System.Drawing.Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .EnableHeadersVisualStyles = False
            '***กำหนดขนาดความกว้าง column   
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 90
            .Columns(3).Width = 250
            .Columns(4).Width = 80


            ' ถ้าอยากปิด sort ทั้งกริด ให้วนทั้งหมดครั้งเดียว
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

        '*****************TextBox1 Cate*************************
        If String.IsNullOrEmpty(txt_search_cate.Text) Then

            M_gn.SetSearchPlaceholder(txt_search_cate, "ค้นหา")
            M_gn.SetSearchPlaceholder(txt_search_item, "ค้นหา")
            Search_Data_To_DataGridView1()

        End If
    End Sub
    ''' <summary>
    ''' Appends one 28-pixel row with "..." in the first cell and no Tag. It is used when a search
    ''' returns nothing, so the grid still has a row to click for the context menu. Clicking it sets
    ''' the stored id to Nothing because its Tag is empty.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim row As Integer
        row = dgv.Rows.Add
        With dgv.Rows.Item(row)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub
    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search_cate.Enter
        ' Only an exact placeholder match is cleared, so text the user typed survives leaving and
        ' re-entering the box. The colour is set to black for typing.
        If txt_search_cate.Text = "ค้นหา" Then
            txt_search_cate.Text = ""
            txt_search_cate.ForeColor = Color.Black

        End If
    End Sub
    Private Sub txt_search_cate_Leave(sender As Object, e As EventArgs) Handles txt_search_cate.Leave
        ' Text that is empty or only whitespace counts as nothing typed and is replaced by the
        ' placeholder.
        If String.IsNullOrWhiteSpace(txt_search_cate.Text) Then
            M_gn.SetSearchPlaceholder(txt_search_cate, "ค้นหา")
        End If
    End Sub
    Private Sub txt_search_cate_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_search_cate.KeyUp

        ' Every key release hands the reload to M_gn.StartDelayedAction with this key name and
        ' 1500. The item box passes a different key name.
        M_gn.StartDelayedAction("frm_categorie_list_search1", 1500, Sub()

                                                                        Search_Data_To_DataGridView1()


                                                                    End Sub)

    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 from at most 100 categories whose name or description contains the
    ''' search text, ordered by category name.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()

        Try
            Cursor.Current = Cursors.WaitCursor


            With DataGridView1


                ' Single quotes are doubled before the text goes into the LIKE pattern. For
                ' example, O'Hara becomes O''Hara, so the quote stays inside the SQL string
                ' literal.
                Dim textSeach As String = Replace(M_gn.GetSearchText(txt_search_cate, "ค้นหา"), "'", "''")

                Dim where As String =
                $"(description Like '%{textSeach}%' OR category_name Like '%{textSeach}%')"

                ' The query text is assigned to M_cd.Sql before cmd_excuteTeDataTable is called,
                ' and the rows come back from that call. Every query in this form follows the same
                ' set-then-run order.
                M_cd.Sql = $" 
                SELECT TOP(100)
	                category_id, 
	                category_name, 
	                description
                FROM  dbo.tbl_expense_category
                WHERE {where}
                ORDER BY category_name;"

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                ' Clearing first makes Rows.Add return i on each pass. That is why the loop can
                ' address .Rows(i) instead of irow.
                .Rows.Clear()  'ทำให้แถวว่าง 

                If dt.Rows.Count > 0 Then
                    Dim irow As Integer
                    For i As Integer = 0 To dt.Rows.Count - 1
                        irow = .Rows.Add()
                        .Rows(i).Height = 28

                        ' เก็บเป็น Tuple
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("category_id").ToString(), dt.Rows(i)("category_name").ToString())

                        ' The display number is 1-based: a result of three rows shows 1, 2, 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("category_name").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("description").ToString
                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With

        Catch ex As Exception
            ' Any error in the query or the fill shows the exception text. The cursor reset below
            ' runs after the Catch, so it happens on both paths.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim dgv = DataGridView1

        ' Clicks on a column header (row -1) or a row header (column -1) are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        With dgv


            Dim row As DataGridViewRow = dgv.Rows(e.RowIndex)
            ' The stored category is updated before the column test, so the context menu's edit
            ' entry acts on the row just clicked.
            If row.Tag IsNot Nothing Then

                Dim data As Tuple(Of String, String) = CType(row.Tag, Tuple(Of String, String))
                category_id = data.Item1
                categorie_name = data.Item2
            Else
                category_id = Nothing
                categorie_name = Nothing
            End If

            '**เพิ่มหมวดหมู่*
            If dgv.Columns(e.ColumnIndex).HeaderText = "..." Then

                Dim menuPt As Point = Control.MousePosition 'ดึงตำแหน่ง Mouse
                ContextMenuStrip1.Show(menuPt)

            Else

                If Not String.IsNullOrEmpty(category_id) Then

                    GroupControl2_item.Text = categorie_name
                    ' The item box is reset to its placeholder before search_item reads it. This
                    ' keeps text typed under the previous category from filtering the new one.
                    M_gn.SetSearchPlaceholder(txt_search_item, "ค้นหา")

                    search_item()

                End If

            End If

        End With

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both entries start disabled with restricted captions. They get normal captions and are
        ' enabled only when HasPermission("Chk_21") returns True. This runs on every opening, so
        ' it reflects the permission at that moment.
        btn_create.Enabled = False
        btn_edit.Enabled = False
        btn_create.Text = "1.เพิ่มหมวดหมู่(จำกัดสิทธิ์)"
        btn_edit.Text = "2.แก้ไขหมวดหมู่(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("Chk_21") = True Then

            btn_create.Enabled = True
            btn_edit.Enabled = True
            btn_create.Text = "1.เพิ่มหมวดหมู่"
            btn_edit.Text = "2.แก้ไขหมวดหมู่"

            If Not String.IsNullOrEmpty(category_id) Then
                btn_edit.Enabled = True
            End If

        End If
    End Sub
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        ' The category dialog is cleared before it is shown modally, so values left from an
        ' earlier edit do not appear for a new category.
        With frm_categories_create
            .Clear_TextBox()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Loads the stored category by id and copies its id, name and description into
    ''' frm_categories_create. It gives the confirm button a red edit caption and shows the dialog
    ''' modally. When no row matches, only the not-found message appears.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        Cursor.Current = Cursors.WaitCursor

        With frm_categories_create
            M_cd.Sql = $"
            SELECT
	            category_id, 
	            category_name, 
	            description
            FROM  dbo.tbl_expense_category
            Where category_id='" & category_id & "'"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            If dt.Rows.Count > 0 Then

                .category_id = dt.Rows(0)("category_id").ToString
                .txt_category_name.Text = dt.Rows(0)("category_name").ToString
                .txt_categorie_description.Text = dt.Rows(0)("description").ToString

                .btn_Confirm.Text = "แก้ไขข้อมูล"
                .btn_Confirm.ForeColor = Color.Red
                .ShowDialog()

            Else
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If

        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click

    End Sub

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
    ''' Reads the item box through M_gn.GetSearchText with the placeholder text and searches within
    ''' the currently stored category_id.
    ''' </summary>
    Friend Sub search_item()
        Dim textSeach As String = M_gn.GetSearchText(txt_search_item, "ค้นหา")
        Search_Data_To_DataGridView2(category_id, textSeach)

    End Sub
    Private Sub txt_search_item_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_search_item.KeyUp

        ' Uses the same delayed reload as the category box, under its own key name.
        M_gn.StartDelayedAction("frm_categorie_list_search2", 1500, Sub()
                                                                        search_item()
                                                                    End Sub)

    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView2 with up to 100 items of one category, ordered by item name. The inner
    ''' Try reports errors; the outer Finally restores the cursor after success or failure.
    ''' </summary>
    Private Sub Search_Data_To_DataGridView2(ByVal category_id As String, ByVal textSeach As String)

        Try
            Try
                Cursor.Current = Cursors.WaitCursor

                With DataGridView2

                    ' Both inputs pass through M_gn.CleanTextinput. The category filter is always
                    ' applied, and the code/name LIKE clause is added only when the cleaned text
                    ' is not blank. For example, category C1 with search pen gives category_id =
                    ' 'C1' AND (item_code LIKE '%pen%' OR item_name LIKE '%pen%'), and a blank
                    ' search gives only category_id = 'C1'.
                    Dim categoryId As String = M_gn.CleanTextinput(category_id)
                    Dim search As String = M_gn.CleanTextinput(textSeach)

                    ' เงื่อนไขหลัก
                    Dim where As String = $"category_id = '{categoryId}'"
                    ' เพิ่มเงื่อนไขค้นหา (ถ้ามี)
                    If Not String.IsNullOrWhiteSpace(search) Then
                        where &= $" AND (item_code LIKE '%{search}%' OR item_name LIKE '%{search}%')"
                    End If
                    ' SQL
                    M_cd.Sql = $"
                SELECT TOP(100)
                    item_id, 
                    category_id, 
                    item_code,
                    item_name,
                    item_unit, 
                    description
                FROM dbo.tbl_expense_category_item 
                WHERE {where} 
                ORDER BY item_name;"

                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                    ' The grid is emptied first, so row i of the table lands in grid row i, as in
                    ' the category grid.
                    .Rows.Clear()  'ทำให้แถวว่าง 

                    If dt.Rows.Count > 0 Then
                        Dim irow As Integer
                        For i As Integer = 0 To dt.Rows.Count - 1
                            irow = .Rows.Add()
                            .Rows(i).Height = 28

                            ' เก็บเป็น Tuple
                            .Rows(i).Tag = Tuple.Create(dt.Rows(i)("item_id").ToString(), dt.Rows(i)("item_name").ToString())

                            ' The Tag set above holds (item_id, item_name) for the click and
                            ' confirm handlers. Cells 1 to 5 get the number, code, name, unit and
                            ' description. Cell 6 is not written here and holds the user's tick
                            ' that btn_Confirm_Click reads.
                            .Rows(i).Cells(1).Value = i + 1
                            .Rows(i).Cells(2).Value = dt.Rows(i)("item_code").ToString
                            .Rows(i).Cells(3).Value = dt.Rows(i)("item_name").ToString
                            .Rows(i).Cells(4).Value = dt.Rows(i)("item_unit").ToString
                            .Rows(i).Cells(5).Value = dt.Rows(i)("description").ToString
                        Next
                    Else
                        ' With no matching items, the grid gets the single "..." row so the create
                        ' menu can still be reached.
                        addNew_row(DataGridView2)
                    End If
                End With
            Catch ex As Exception
                M_cd.msg_confirm("แสดงรายการผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Sub DataGridView1_CellClick_2(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Dim dgv = DataGridView2

        ' The item is recorded from the row's Tag before any menu test. The menu opens only from
        ' the "..." column and only after a category has been stored, because new items need a
        ' category_id.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        With dgv


            Dim row As DataGridViewRow = dgv.Rows(e.RowIndex)
            If row.Tag IsNot Nothing Then

                Dim data As Tuple(Of String, String) = CType(row.Tag, Tuple(Of String, String))
                item_id = data.Item1
                item_name = data.Item2
            Else
                item_id = Nothing
                item_name = Nothing
            End If

            '**เพิ่มหมวดหมู่*
            If Not String.IsNullOrEmpty(category_id) Then

                If dgv.Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim menuPt As Point = Control.MousePosition 'ดึงตำแหน่ง Mouse
                    ContextMenuStrip2.Show(menuPt)

                End If

            End If

        End With

    End Sub
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' The same "Chk_21" gate as the category menu. Even with permission, editing stays
        ' disabled until an item row with a Tag has been clicked.
        btn_create_item.Enabled = False
        btn_edit_item.Enabled = False
        btn_create_item.Text = "1.เพิ่มรายการ(จำกัดสิทธิ์)"
        btn_edit_item.Text = "2.แก้ไขรายการ(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("Chk_21") = True Then

            btn_create_item.Enabled = True
            btn_edit_item.Enabled = False
            btn_create_item.Text = "1.เพิ่มรายการ"
            btn_edit_item.Text = "2.แก้ไขรายการ"

            If Not String.IsNullOrEmpty(item_id) Then
                btn_edit_item.Enabled = True
            End If

        End If
    End Sub
    Private Sub btn_create_item_Click(sender As Object, e As EventArgs) Handles btn_create_item.Click
        With frm_item_create
            ' The item dialog is cleared and then given the stored category_id, so the new item is
            ' created under the selected category.
            .Clear_TextBox()
            .category_id = category_id
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Loads the stored item by id into frm_item_create. The item code goes both to itemCode and to
    ''' the text box. With no row, only the not-found message appears.
    ''' </summary>
    Private Sub btn_edit_item_Click(sender As Object, e As EventArgs) Handles btn_edit_item.Click

        Cursor.Current = Cursors.WaitCursor

        With frm_item_create
            M_cd.Sql = $"
            SELECT
	            item_id, 
                category_id,
	            item_code,
                item_name,
                item_unit,
	            description
            FROM  dbo.tbl_expense_category_item
            Where item_id='" & item_id & "'"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            If dt.Rows.Count > 0 Then

                .category_id = dt.Rows(0)("category_id").ToString
                .item_id = dt.Rows(0)("item_id").ToString
                .itemCode = dt.Rows(0)("item_code").ToString
                .txt_item_code.Text = dt.Rows(0)("item_code").ToString
                .txt_item_name.Text = dt.Rows(0)("item_name").ToString

                ' The unit combo is filled with the distinct units of all items before its Text is
                ' set to this item's unit, so the current unit is applied after the list is
                ' loaded.
                M_cd.Sql = "select Distinct item_unit from tbl_expense_category_item  Order by item_unit ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.combo_item_unit)
                .combo_item_unit.Text = dt.Rows(0)("item_unit").ToString


                .btn_Confirm.Text = "แก้ไขข้อมูล"
                .btn_Confirm.ForeColor = Color.Red
                .ShowDialog()

            Else
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If

        End With
    End Sub
    ''' <summary>
    ''' Appends every ticked item in DataGridView2 to the form named by Lbl_Title, then closes. If
    ''' nothing is ticked, the window stays open with a message.
    ''' </summary>
    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        Dim dgv As DataGridView = DataGridView2
        Dim chk As Boolean = False

        For n As Integer = 0 To dgv.Rows.Count - 1
            With dgv.Rows(n)
                ' Convert.ToBoolean turns an empty cell (Nothing) into False, so unticked rows and
                ' the "..." row are skipped.
                If Convert.ToBoolean(.Cells(6).Value) Then '**ถ้าเลือกเป็น true เพื่อทำการบันทึก
                    ' chk is set as soon as a tick is found, even if the row has no Tag or the
                    ' item is no longer in the table. In that case the window can close with
                    ' nothing appended.
                    chk = True '*เลือกอย่างน้อย1รายการ
                    If .Tag IsNot Nothing Then
                        Dim data As Tuple(Of String, String) = CType(.Tag, Tuple(Of String, String))
                        Dim item_id As String = data.Item1
                        Dim item_name As String = data.Item2

                        '**------------------------------**
                        '**************ดึงข้อมูล*************
                        '**------------------------------**
                        M_cd.Sql = $"select * from tbl_expense_category_item Where item_id='{item_id}'"
                        ' Each ticked item is re-read from the database by id, so the appended
                        ' values are the stored ones rather than the grid text. If the item is not
                        ' found, that row is skipped.
                        Dim dtitem As DataTable = M_cd.cmd_excuteTeDataTable
                        If dtitem.Rows.Count = 0 Then Continue For

                        Dim category_id As String = dtitem.Rows(0)("category_id").ToString
                        Dim item_id2 As String = dtitem.Rows(0)("item_id").ToString
                        Dim itemCode As String = dtitem.Rows(0)("item_code").ToString
                        Dim item_name2 As String = dtitem.Rows(0)("item_name").ToString
                        Dim item_unit As String = dtitem.Rows(0)("item_unit").ToString
                        Dim description As String = dtitem.Rows(0)("description").ToString

                        '**------------------------------**
                        '***********บันทึกยัง DataGridView1*************
                        '**------------------------------**

                        '********ขอซื้อใบแจ้ง*****************
                        If Lbl_Title.Text = "เลือกหมวดหมู่และรายการ-ขอซื้อ" Then
                            ' The target is chosen by the exact text of Lbl_Title. If neither
                            ' title matches, the item is read but appended nowhere.
                            Try
                                With frm_PR_Create_bill

                                    With .DataGridView1_insertPR
                                        ' The new row gets quantity 1 and zero price, discount and
                                        ' amount. Cells 2 and 3 are left empty. Calcultor_Total
                                        ' runs after each appended row.
                                        Dim irow = .Rows.Add()
                                        .Rows(irow).Height = 30
                                        .Rows(irow).Cells(0).Value = category_id '**หมวดหมู่
                                        .Rows(irow).Cells(1).Value = item_id2 '**item_id2
                                        '******************************สินค้า********************************
                                        .Rows(irow).Cells(4).Value = itemCode '**รหัส
                                        .Rows(irow).Cells(5).Value = item_name2 '**ชื่อรายการ
                                        .Rows(irow).Cells(6).Value = item_unit '**หน่วยนับ
                                        .Rows(irow).Cells(7).Value = description '**คำอธิบาย
                                        .Rows(irow).Cells(8).Value = 1 '**จำนวน
                                        .Rows(irow).Cells(9).Value = "0.00" '**ราคาต่อหน่วย
                                        .Rows(irow).Cells(10).Value = "0.00" '**ส่วนลด
                                        .Rows(irow).Cells(11).Value = "0.00" '**จำนวนเงิน
                                    End With

                                    Call .Calcultor_Total()

                                End With
                            Catch ex As Exception
                                ' On an error, the handler returns at once. Later ticked rows are
                                ' not processed, rows already appended stay in the target grid,
                                ' and this window stays open.
                                M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                                Return
                            End Try
                        End If

                        '********ขอเบิกชำระเงินสด*****************
                        If Lbl_Title.Text = "เลือกหมวดหมู่และรายการ-ชำระเงินสด" Then

                            Try

                                With frm_cash_create
                                    ' delete_rows_entry is called before every appended row.
                                    ' CalculateTotal and Rows_level run after each one.
                                    .delete_rows_entry()
                                    With .DataGridView1_insert_cash

                                        Dim irow = .Rows.Add()
                                        .Rows(irow).Height = 30
                                        .Rows(irow).Cells(1).Value = category_id '**หมวดหมู่
                                        .Rows(irow).Cells(2).Value = item_id2 '**item_id2
                                        .Rows(irow).Cells(4).Value = itemCode '**รหัส
                                        .Rows(irow).Cells(5).Value = item_name2 '**ชื่อรายการ
                                        .Rows(irow).Cells(6).Value = "" '**ช่างเหมา/สินค้า
                                        .Rows(irow).Cells(7).Value = item_unit '**หน่วยนับ
                                        .Rows(irow).Cells(8).Value = 1 '**จำนวน
                                        .Rows(irow).Cells(9).Value = "0.00" '**ราคาต่อหน่วย
                                        .Rows(irow).Cells(10).Value = "0.00" '**จำนวนเงิน

                                    End With
                                    .CalculateTotal()
                                    .Rows_level()
                                End With

                            Catch ex As Exception
                                M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                                Return
                            End Try

                        End If

                    End If
                End If
            End With
        Next

        '******************ปิดหน้าต่าง***************************
        If Not chk Then
            ' Reached only when no row had its tick cell true; the window stays open so the user
            ' can tick items.
            M_cd.msg_confirm("กรุณาเลือกข้อมูลอย่างน้อย 1 รายการก่อนยืนยัน", "แจ้งเตือน")

        Else
            Me.Close()  '**ถ้าเลือกอย่างน้อย1ให้ปิดหน้าจอ
        End If

    End Sub

End Class
