''' <summary>
''' Shows processed raw-material records in a paged grid filtered by the search box, opens a shared
''' entry form to add or edit a record, and deletes records that no stock row references. Every
''' reload goes through Get_Data_To_GridView1, which counts the matching rows, clamps currentPage,
''' fetches one page and then refreshes the page label and buttons. The fields currentPage,
''' totalRows and processed_id are shared state. Search and page-size changes reset to page 1, the
''' prev and next buttons move the page, and a grid click sets processed_id for the edit and delete
''' menu handlers.
''' </summary>
Public Class frm_material_raw_processed_list
    Dim activating As Boolean = False

    ''' <summary>
    ''' Id of the last clicked row, read from hidden column 1. The edit and delete handlers query by
    ''' this value.
    ''' </summary>
    Dim processed_id As String
    Dim currentPage As Integer = 1
    Dim totalRows As Integer = 0
    ''' <summary>
    ''' Loaded into the location combo both for a new record and for an edit.
    ''' </summary>
    Dim select_combo_items As String() = {"Slit", "TM2", "TM3", "TM4", "TM5"}

    Private Sub frm_material_raw_processed_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 1 holds the hidden record id and column 2 the running row number that
            ' Get_Data_To_GridView1 writes.
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 50
        End With

        ' Only sets up the page-size choice and label here. The first data load happens in the
        ' Activated handler, which WinForms raises after Load.
        SetupPagination()
    End Sub

    Private Sub DataGridView1_MouseDown(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                ' Moves the current cell to the right-clicked cell so the context menu acts on
                ' that row.
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub


    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With frm_material_raw_processed
            ' The same form instance is reused, so old values are cleared and the code box is
            ' re-enabled after a previous edit disabled it.
            .Clear_TextBox()
            .txt_unit.Text = "กิโลกรัม"

            .Combo_location.Items.Clear()
            .Combo_location.Items.AddRange(select_combo_items)
            .Combo_location.Text = "Slit Store1"

            .txt_processed_code.Enabled = True
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            ' ShowDialog blocks until the entry form closes. This form is then re-activated and
            ' reloads its grid through the Activated handler.
            .ShowDialog()
        End With
    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        ' Called without resetPage, so returning from the entry form keeps the current page.
        Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Marks Enter as handled so it is not passed on as a typed character, then searches
            ' from page 1.
            e.Handled = True
            Get_Data_To_GridView1(True)
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1(True)
    End Sub

    Private Sub SetupPagination()
        ' Picks the first page size if none is chosen. The SelectedIndexChanged this raises does
        ' not reload, because the combo has no focus.
        If ComboPageSize.Items.Count > 0 AndAlso ComboPageSize.SelectedIndex < 0 Then
            ComboPageSize.SelectedIndex = 0
        End If
        UpdatePaginationStatus()
    End Sub

    Private Function GetPageSize() As Integer
        ' The special text means no paging. Integer.MaxValue is the marker that GetTotalPages and
        ' Get_Data_To_GridView1 check for.
        If ComboPageSize.Text.Trim() = "ทั้งหมด" Then
            Return Integer.MaxValue
        End If

        Dim pageSize As Integer = 100
        ' Non-numeric or non-positive text falls back to 100 rows. For example, "abc" and "0" both
        ' give 100.
        If Integer.TryParse(ComboPageSize.Text.Trim(), pageSize) = False Then
            pageSize = 100
        End If
        If pageSize <= 0 Then
            pageSize = 100
        End If
        Return pageSize
    End Function

    Private Function GetTotalPages() As Integer
        If totalRows <= 0 Then
            Return 1
        End If

        ' Uses totalRows from the last count, so it is only current after Get_Data_To_GridView1
        ' has run.
        Dim pageSize As Integer = GetPageSize()
        If pageSize = Integer.MaxValue Then
            Return 1
        End If
        ' VB's / is floating-point division, so Ceiling rounds up partial pages. For example, 250
        ' rows at 100 per page gives 2.5, which becomes 3 pages. Zero rows returns 1 above, so the
        ' label never shows 0 pages.
        Return CInt(Math.Ceiling(totalRows / pageSize))
    End Function

    Private Sub UpdatePaginationStatus()
        Dim totalPages As Integer = GetTotalPages()
        If currentPage < 1 Then currentPage = 1
        If currentPage > totalPages Then currentPage = totalPages

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & " / " & totalPages.ToString("#,##0") & " | ทั้งหมด " & totalRows.ToString("#,##0") & " รายการ"
        BtnPagePrev.Enabled = currentPage > 1
        ' With a single page, both buttons are disabled.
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
        If currentPage >= GetTotalPages() Then
            Return
        End If
        currentPage += 1
        Get_Data_To_GridView1()
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        ' Only a change made by the user, while the combo has focus, reloads. The change made in
        ' SetupPagination does not.
        If ComboPageSize.Focused = False Then
            Return
        End If
        Get_Data_To_GridView1(True)
    End Sub


    Friend Sub Get_Data_To_GridView1(Optional resetPage As Boolean = False)

        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                If resetPage Then
                    currentPage = 1
                End If

                ' The same filter is used for the count and for the page query, so totalRows
                ' matches the rows that paging walks through.
                Dim escapedSearch As String = M_gn.real_escape_string(Txt_Search.Text)
                Dim strWhere As String = "(processed_code Like '%" & escapedSearch & "%'
                    OR processed_name Like '%" & escapedSearch & "%'
                    OR processed_spec Like '%" & escapedSearch & "%'
                    OR processed_size Like '%" & escapedSearch & "%')"

                ' นับจำนวนเต็มเพื่อคำนวณจำนวนหน้า
                M_cd.Sql = String.Format("select count(*) from tbl_material_raw_processed WHERE {0}", strWhere)
                ' The count comes first so currentPage can be clamped before the offset is
                ' computed. For example, with 201 rows at 100 per page on page 3, deleting one row
                ' leaves 200 rows and 2 pages, so the page becomes 2.
                totalRows = CInt(M_cd.cmd_excuteScalar)

                Dim pageSize As Integer = GetPageSize()
                Dim totalPages As Integer = GetTotalPages()
                If currentPage > totalPages Then
                    currentPage = totalPages
                End If
                If currentPage < 1 Then
                    currentPage = 1
                End If

                Dim paginationClause As String = ""
                If pageSize <> Integer.MaxValue Then
                    ' SQL Server OFFSET/FETCH needs an ORDER BY, which the query supplies. For
                    ' example, page 3 at 50 per page gives "OFFSET 100 ROWS FETCH NEXT 50 ROWS
                    ' ONLY".
                    paginationClause = " OFFSET " & ((currentPage - 1) * pageSize).ToString() & " ROWS FETCH NEXT " & pageSize.ToString() & " ROWS ONLY"
                End If

                M_cd.Sql = String.Format("select * from tbl_material_raw_processed WHERE {0} ORDER BY processed_id DESC{1}", strWhere, paginationClause)
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                ' The grid is emptied first, so each Rows.Add puts the new row at index i.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28

                        .Rows(i).Cells(1).Value = dt.Rows(i)("processed_id").ToString
                        ' Numbers continue across pages. For example, on page 3 at 100 per page,
                        ' the first row is numbered 201.
                        .Rows(i).Cells(2).Value = If(pageSize = Integer.MaxValue, i + 1, ((currentPage - 1) * pageSize) + i + 1)
                        .Rows(i).Cells(3).Value = dt.Rows(i)("processed_store").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("processed_code").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i)("processed_name").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i)("processed_spec").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i)("processed_size").ToString
                        ' CDbl throws on a NULL column value. The Catch below then reports the
                        ' error.
                        .Rows(i).Cells(8).Value = CDbl(dt.Rows(i)("processed_width_mm")).ToString("#,##0")
                        .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("processed_thickness_mm")).ToString("#,##0.###")
                        .Rows(i).Cells(10).Value = CDbl(dt.Rows(i)("processed_weight_kg")).ToString("#,##0")
                        .Rows(i).Cells(11).Value = dt.Rows(i)("processed_unit").ToString
                        .Rows(i).Cells(12).Value = dt.Rows(i)("processed_remark").ToString

                    Next

                End If

                UpdatePaginationStatus()
            End With
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
            ' After a failure, the label shows page 1 of 1 with zero rows.
            totalRows = 0
            UpdatePaginationStatus()
        End Try
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Clicks on column headers (row -1) and row headers (column -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        Dim dgv As DataGridView = DataGridView1
        Dim I As Integer = dgv.Rows.Count
        processed_id = ""
        processed_id = dgv.Rows.Item(e.RowIndex).Cells(1).Value
        Dim ccp As Point = New Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
        If e.Button = MouseButtons.Left Then
            ' A left click opens the menu only in the "..." column. A right click opens it on any
            ' cell. Both open it at the screen mouse position.
            If dgv.Columns.Item(e.ColumnIndex).HeaderText = "..." Then
                If processed_id = "" Then Exit Sub
                Me.ContextMenuStrip1.Show(ccp)
            End If
        ElseIf e.Button = MouseButtons.Right Then
            If e.Button = MouseButtons.Right Then
                If processed_id = "" Then Exit Sub
                Me.ContextMenuStrip1.Show(ccp)
            End If
        End If
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frm_material_raw_processed

            ' Reloads the record from the table by id rather than from the grid cells. Rows(0)
            ' expects the id to still exist.
            M_cd.Sql = String.Format("select * from tbl_material_raw_processed Where processed_id='" & M_gn.real_escape_string(processed_id) & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            .lbl_processed_id.Text = dt.Rows(0)("processed_id").ToString
            .txt_processed_code.Text = dt.Rows(0)("processed_code").ToString

            .txt_name.Text = dt.Rows(0)("processed_name").ToString
            .txt_spec_mat.Text = dt.Rows(0)("processed_spec").ToString
            .txt_size.Text = dt.Rows(0)("processed_size").ToString
            .txt_width_mm.Text = dt.Rows(0)("processed_width_mm").ToString
            .txt_thick_mm.Text = dt.Rows(0)("processed_thickness_mm").ToString
            .txt_weight_kg.Text = dt.Rows(0)("processed_weight_kg").ToString
            .txt_unit.Text = dt.Rows(0)("processed_unit").ToString


            .Combo_location.Items.Clear()
            .Combo_location.Items.AddRange(select_combo_items)
            .Combo_location.Text = dt.Rows(0)("processed_store").ToString


            .txt_processed_remark.Text = dt.Rows(0)("processed_remark").ToString


            ' The code cannot be changed while editing. Btn_Open_New_Click re-enables it.
            .txt_processed_code.Enabled = False

            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' Fetched first so the record name can appear in each message below.
        M_cd.Sql = String.Format("select * from tbl_material_raw_processed Where processed_id='" & M_gn.real_escape_string(processed_id) & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Any row in the stock table with this id blocks the delete.
        M_cd.Sql = "select count (*) from tbl_material_stock_processed where processed_id='" & M_gn.real_escape_string(processed_id) & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("ข้อมูลนี้( " & dt.Rows(0)("processed_name").ToString & " ) ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If M_cd.confirm("คุณต้องการลบรายการ ( " & dt.Rows(0)("processed_name").ToString & " ) 

   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cd.Sql = "delete from tbl_material_raw_processed where processed_id='" & M_gn.real_escape_string(processed_id) & "'"

        ' Zero affected rows is reported as a failure. Otherwise the grid reloads on the current
        ' page, clamped if that page is now empty, before the success message.
        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล (" & dt.Rows(0)("processed_name").ToString & ") ได้ !", "ผิดพลาด")
            Exit Sub
        Else
            Get_Data_To_GridView1()
            M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub

End Class
