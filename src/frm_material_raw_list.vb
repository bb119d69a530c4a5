' Shows raw-material records from tbl_material_raw in a searchable, paged grid, and opens the
' material editor form to add or edit a record or deletes one. Every reload goes through
' Get_Data_To_GridView1: it counts matching rows into totalRows, clamps currentPage, fetches one
' page, fills the grid and refreshes the pager label and buttons. Paging buttons, search,
' page-size changes and form activation all call that loader and share currentPage and totalRows.
' Clicking a row stores its id from hidden column 1 in material_id, which the edit and delete menu
' items then read, so a row must be clicked before either of them.
Imports DevExpress.XtraEditors.Controls
Public Class frm_material_raw_list
    ''' <summary>
    ''' Id of the last clicked grid row, read by btn_edit_Click and btn_delete_Click; an empty
    ''' string makes the click handler skip the context menu.
    ''' </summary>
    Dim material_id As String
    Dim currentPage As Integer = 1
    Dim totalRows As Integer = 0
    ''' <summary>
    ''' True only while Get_Data_To_GridView1 runs, so activations caused by its own message boxes
    ''' do not start a nested reload.
    ''' </summary>
    Dim loadingGrid As Boolean = False

    Private Sub frm_material_raw_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            .Columns(0).Width = 40
            ' Column 1 is hidden and holds material_id; column 2 shows the running row number.
            .Columns(1).Visible = False
            .Columns(2).Width = 50
        End With

        ' With totalRows still 0, the pager starts at page 1 of 1 and both paging buttons
        ' disabled.
        SetupPagination()

    End Sub

    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right click on a cell first selects its row, so the row the user sees highlighted
            ' is the one CellMouseClick reads the id from.
            Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub

    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        ' Works on the editor's default instance; ShowDialog blocks until it closes, and the
        ' returning activation reloads this list.
        With frm_material_raw
            .Clear_TextBox()
            .txt_material_code.Enabled = True
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown while the list loads re-activates the form; that activation
        ' does not reload.
        If loadingGrid Then Return
        ' Runs on every activation, so the grid picks up changes saved in the editor dialog.
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marks Enter as handled so the TextBox does not process it, then searches from page
            ' 1.
            e.Handled = True
            Get_Data_To_GridView1(True)
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1(True)
    End Sub

    Private Sub SetupPagination()
        ' Chooses the first size only when the list has items and nothing is selected yet.
        If ComboPageSize.Items.Count > 0 AndAlso ComboPageSize.SelectedIndex < 0 Then
            ComboPageSize.SelectedIndex = 0
        End If
        UpdatePaginationStatus()
    End Sub

    Private Function GetPageSize() As Integer
        ' The ทั้งหมด entry returns Integer.MaxValue, which the other methods treat as no paging
        ' at all.
        If ComboPageSize.Text.Trim() = "ทั้งหมด" Then
            Return Integer.MaxValue
        End If

        Dim pageSize As Integer = 100
        ' Text that does not parse, or parses to zero or less, falls back to 100 rows per page.
        If Not Integer.TryParse(ComboPageSize.Text.Trim(), pageSize) Then
            pageSize = 100
        End If
        If pageSize <= 0 Then
            pageSize = 100
        End If
        Return pageSize
    End Function

    Private Function GetTotalPages() As Integer
        ' No rows still counts as one page, so the label reads 1 / 1 instead of 1 / 0.
        If totalRows <= 0 Then
            Return 1
        End If

        Dim pageSize As Integer = GetPageSize()
        If pageSize = Integer.MaxValue Then
            Return 1
        End If

        ' Rounds up so a partial last page counts: 250 rows at 100 per page gives Ceiling(2.5) =
        ' 3.
        Return CInt(Math.Ceiling(totalRows / CDbl(pageSize)))
    End Function

    Private Sub UpdatePaginationStatus()
        Dim totalPages As Integer = GetTotalPages()
        ' Keeps currentPage within 1..totalPages before it is shown and used to enable the
        ' buttons.
        If currentPage < 1 Then
            currentPage = 1
        End If
        If currentPage > totalPages Then
            currentPage = totalPages
        End If

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & " / " & totalPages.ToString("#,##0") & " | ทั้งหมด " & totalRows.ToString("#,##0") & " รายการ"
        BtnPagePrev.Enabled = currentPage > 1
        BtnPageNext.Enabled = currentPage < totalPages
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If currentPage <= 1 Then
            Return
        End If

        currentPage -= 1
        Get_Data_To_GridView1()
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' Compares against the page count from the last load's totalRows.
        If currentPage >= GetTotalPages() Then
            Return
        End If

        currentPage += 1
        Get_Data_To_GridView1()
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        ' Only a change made by the user reloads; setting SelectedIndex in code, as
        ' SetupPagination does, is ignored.
        If Not ComboPageSize.Focused Then
            Return
        End If
        Get_Data_To_GridView1(True)
    End Sub

    Friend Sub Get_Data_To_GridView1(Optional resetPage As Boolean = False)
        loadingGrid = True
        ' loadingGrid is cleared after the Try/Catch, so it also resets when loading fails.
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                If resetPage Then
                    currentPage = 1
                End If

                Dim whereClause As String
                Dim like_text As String = M_gn.real_escape_string(Txt_Search.Text)
                ' The same escaped text is matched as a substring in any of the four columns; an
                ' empty search matches every row.
                whereClause = "(material_code Like '%" & like_text & "%'
                    OR material_name Like '%" & like_text & "%'
                    OR material_spec Like '%" & like_text & "%'
                    OR material_size Like '%" & like_text & "%')"

                M_cd.Sql = String.Format("select count(*) from tbl_material_raw WHERE {0}", whereClause)
                ' The count must come first, because GetTotalPages reads totalRows.
                totalRows = CInt(M_cd.cmd_excuteScalar())

                Dim pageSize As Integer = GetPageSize()
                Dim totalPages As Integer = GetTotalPages()
                ' A narrower search can shrink the page count: on page 5, a result of 120 rows at
                ' 100 per page moves to page 2.
                If currentPage > totalPages Then
                    currentPage = totalPages
                End If
                If currentPage < 1 Then
                    currentPage = 1
                End If

                Dim paginationClause As String = ""
                If pageSize <> Integer.MaxValue Then
                    ' Page 3 at 100 per page skips 200 rows and fetches rows 201 to 300;
                    ' OFFSET/FETCH needs the ORDER BY that the query adds.
                    Dim offset As Integer = (currentPage - 1) * pageSize
                    paginationClause = " OFFSET " & offset.ToString() & " ROWS FETCH NEXT " & pageSize.ToString() & " ROWS ONLY"
                End If

                M_cd.Sql = String.Format("select * from tbl_material_raw WHERE {0} ORDER BY material_id DESC{1}", whereClause, paginationClause)
                Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Grid rows are removed only after both queries succeed; an earlier error leaves
                ' the previous rows on screen.
                .Rows.Clear()

                If Dt.Rows.Count > 0 Then
                    For dr As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(dr).Height = 28
                        ' Numbering continues across pages: the first row of page 3 at 100 per
                        ' page shows 201.
                        Dim index As Integer = If(pageSize = Integer.MaxValue, dr + 1, (currentPage - 1) * pageSize + dr + 1)
                        .Rows(dr).Cells(1).Value = Dt.Rows(dr).Item("material_id").ToString()
                        .Rows(dr).Cells(2).Value = index
                        .Rows(dr).Cells(3).Value = Dt.Rows(dr).Item("material_code").ToString()
                        .Rows(dr).Cells(4).Value = Dt.Rows(dr).Item("material_name").ToString()
                        .Rows(dr).Cells(5).Value = Dt.Rows(dr).Item("material_spec").ToString()
                        .Rows(dr).Cells(6).Value = Dt.Rows(dr).Item("material_size").ToString()
                        ' Width and weight are shown rounded to whole numbers with separators,
                        ' 1234.6 becoming 1,235; a database null makes CDbl throw, which ends in
                        ' the Catch.
                        .Rows(dr).Cells(7).Value = CDbl(Dt.Rows(dr).Item("material_width_mm")).ToString("#,##0")
                        .Rows(dr).Cells(8).Value = CDbl(Dt.Rows(dr).Item("material_weight_kg")).ToString("#,##0")
                        .Rows(dr).Cells(9).Value = Dt.Rows(dr).Item("material_unit").ToString()
                        .Rows(dr).Cells(10).Value = Dt.Rows(dr).Item("material_source").ToString()
                        .Rows(dr).Cells(11).Value = Dt.Rows(dr).Item("material_supplier").ToString()
                        .Rows(dr).Cells(12).Value = Dt.Rows(dr).Item("material_remark").ToString()
                    Next
                End If
                UpdatePaginationStatus()
            End With

        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
            ' After a failure the count is reset so the pager falls back to page 1 of 1.
            totalRows = 0
            UpdatePaginationStatus()
        End Try
        loadingGrid = False
        Cursor.Current = Cursors.Default
    End Sub


    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Clicks on column headers (row -1) or row headers (column -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        With DataGridView1
            Dim c_r As Integer = .Rows.Count

            material_id = ""
            ' Reads the id from hidden column 1 for later use by the edit and delete items.
            material_id = .Rows(e.RowIndex).Cells(1).Value

            Dim p As Point
            p = New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' A left click opens the menu only on the column headed "...", while a right click
                ' opens it on any cell.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    If material_id = "" Then Exit Sub
                    ContextMenuStrip1.Show(p)
                End If

            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                If Not e.Button = Windows.Forms.MouseButtons.Right Then Exit Sub
                If material_id = "" Then Exit Sub

                ContextMenuStrip1.Show(p)

            End If

        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frm_material_raw
            ' Reads the record again from the database instead of from the grid; Rows(0) requires
            ' that the id still exists.
            M_cd.Sql = "select * from tbl_material_raw Where material_id='" & M_gn.real_escape_string(material_id) & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            .lbl_material_id.Text = dt.Rows(0).Item("material_id").ToString()
            .txt_material_code.Text = dt.Rows(0).Item("material_code").ToString()
            .txt_name.Text = dt.Rows(0).Item("material_name").ToString()
            .txt_spec_mat.Text = dt.Rows(0).Item("material_spec").ToString()
            .txt_size.Text = dt.Rows(0).Item("material_size").ToString()
            .txt_width_mm.Text = dt.Rows(0).Item("material_width_mm").ToString()
            .txt_weight_kg.Text = dt.Rows(0).Item("material_weight_kg").ToString()
            .txt_unit.Text = dt.Rows(0).Item("material_unit").ToString()
            .txt_mat_source.Text = dt.Rows(0).Item("material_source").ToString()
            .txt_mat_supplier.Text = dt.Rows(0).Item("material_supplier").ToString()
            .txt_material_remark.Text = dt.Rows(0).Item("material_remark").ToString()

            ' The material code cannot be changed while editing; only the new-record path enables
            ' it.
            .txt_material_code.Enabled = False

            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click

        M_cd.Sql = "select * from tbl_material_raw Where material_id='" & M_gn.real_escape_string(material_id) & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Deletion is refused while any tbl_material_stock row refers to this material.
        M_cd.Sql = "select count (*) from tbl_material_stock where material_id='" & M_gn.real_escape_string(material_id) & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.msg_confirm("ข้อมูลนี้( " & dt.Rows(0).Item("material_name").ToString() & " ) ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If


        Dim msgconfirm = M_cd.confirm("คุณต้องการลบรายการ ( " & dt.Rows(0).Item("material_name").ToString() & " ) " &
                                          vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน")
        ' Answering No leaves the record in place.
        If msgconfirm = vbNo Then
            Exit Sub
        End If


        M_cd.Sql = "delete from tbl_material_raw where material_id='" & M_gn.real_escape_string(material_id) & "'"
        ' Zero affected rows means nothing was deleted; on success the reload keeps the current
        ' page, clamped if its last row was removed.
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล (" & dt.Rows(0).Item("material_name").ToString() & ") ได้ !", "ผิดพลาด")
        Else
            Get_Data_To_GridView1()
            M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub
End Class
