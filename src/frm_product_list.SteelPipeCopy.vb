''' <summary>
''' Lists products from tbl_product in a grid, filtered by a search keyword and a group and split
''' into pages. Get_Data_To_GridView1 is the single loading path: it counts the matching rows into
''' totalRows, clamps currentPage against GetTotalPages, fetches one page with OFFSET/FETCH, refills
''' the grid and then calls UpdatePaginationStatus for the label and buttons. Search, group change
''' and page-size change reload from page one, while Prev/Next, Activated and delete keep the
''' current page. Clicking a row stores its id in product_id, which the edit and delete handlers act
''' on; new and edit both prepare the shared frm_product_ad and show it as a dialog.
''' </summary>
Public Class frm_product_list
    ''' <summary>
    ''' Id of the row last clicked, read as text from hidden column 1; edit and delete act on
    ''' whichever row was clicked last.
    ''' </summary>
    Dim product_id As String
    ''' <summary>
    ''' 1-based page index; every load and status update clamps it into 1..GetTotalPages.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' Row count from the last count query under the current filter; it drives the page count and
    ''' the label.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' Fixed storage locations offered on the new-product form; btn_edit builds its own identical
    ''' list.
    ''' </summary>
    Dim select_combo_items() As String = {"S1", "S2", "S3", "S4"}
    ''' <summary>
    ''' Read by the Activated handler; Get_Data_To_GridView1 sets it False on success and True on
    ''' failure.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Column 1 is hidden because it carries product_id, and column 2 shows the running number.
    ''' </summary>
    Private Sub frm_product_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 50
        End With
        SetupPagination()
    End Sub
    ''' <summary>
    ''' Right-click moves the current cell to the one under the pointer, so the highlighted row
    ''' matches the row the context menu acts on.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim info = DataGridView1.HitTest(e.X, e.Y)
            If info.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(info.RowIndex).Cells(info.ColumnIndex)
                DataGridView1.Rows(info.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The button caption set here is what btn_confirm_Click tests to take the insert path;
    ''' ShowDialog blocks until the form closes.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With frm_product_ad
            .Clear_TextBox()
            Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
            cmd_excuteComboBoxAndListBox(.Combo_group_name)
            .Combo_location.Items.Clear()
            .Combo_location.Items.AddRange(select_combo_items)
            .Combo_location.Text = "S1"
            .txt_product_code.Enabled = True
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub frm_product_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while a load runs or after one failed, so closing its error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        ' Setting the flag before loading stops a second Activated during the load from starting
        ' another one.
        LoadErrorShown = True
        Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
        cmd_excuteComboBoxAndListBox(Combo_group_name)
        ' The "all" entry is added after the distinct groups and selected, so the load adds no
        ' group condition.
        Combo_group_name.Items.Add("ทั้งหมด")
        Combo_group_name.Text = "ทั้งหมด"
        Get_Data_To_GridView1(False)
    End Sub
    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_name.SelectedIndexChanged
        ' The focus check keeps programmatic changes, such as the one in Activated, from reloading
        ' a second time.
        If Combo_group_name.Focused Then
            Get_Data_To_GridView1(True)
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search; Handled keeps the keystroke out of the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1(True)
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1(True)
    End Sub
    Private Sub SetupPagination()
        ' Selects the first page size when none is chosen, so GetPageSize reads a real entry.
        If ComboPageSize.Items.Count > 0 AndAlso ComboPageSize.SelectedIndex < 0 Then
            ComboPageSize.SelectedIndex = 0
        End If
        UpdatePaginationStatus()
    End Sub
    ''' <summary>
    ''' The "all" entry returns Integer.MaxValue, which callers treat as "no paging"; unparsable or
    ''' non-positive text falls back to 100.
    ''' </summary>
    Private Function GetPageSize() As Integer
        If ComboPageSize.Text.Trim = "ทั้งหมด" Then
            Return Integer.MaxValue
        Else
            Dim pageSize As Integer = 100
            If Not Integer.TryParse(ComboPageSize.Text.Trim, pageSize) Then
                pageSize = 100
            End If
            If pageSize <= 0 Then
                pageSize = 100
            End If
            Return pageSize
        End If
    End Function
    ''' <summary>
    ''' Example: 250 rows at 100 per page gives Ceiling(2.5) = 3; zero rows still gives 1, so
    ''' currentPage never clamps to 0.
    ''' </summary>
    Private Function GetTotalPages() As Integer
        If totalRows <= 0 Then Return 1

        Dim pageSize As Integer = GetPageSize()
        If pageSize = Integer.MaxValue Then Return 1

        Return CInt(Math.Ceiling(totalRows / pageSize))
    End Function
    Private Sub UpdatePaginationStatus()
        Dim totalPages As Integer = GetTotalPages()
        ' Clamps low then high; because totalPages is at least 1, the result is always a valid
        ' page.
        If currentPage < 1 Then currentPage = 1
        If currentPage > totalPages Then currentPage = totalPages

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & " / " & totalPages.ToString("#,##0") &
                           " | ทั้งหมด " & totalRows.ToString("#,##0") & " รายการ"

        ' On page 3 of 3, Prev is enabled and Next is disabled.
        BtnPagePrev.Enabled = currentPage > 1
        BtnPageNext.Enabled = currentPage < totalPages
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If currentPage <= 1 Then Return
        currentPage -= 1
        Get_Data_To_GridView1(False)
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' Guards repeat the button checks; each click moves one page and reloads without
        ' resetting.
        If currentPage >= GetTotalPages() Then Return
        currentPage += 1
        Get_Data_To_GridView1(False)
    End Sub
    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If Not ComboPageSize.Focused Then Return
        Get_Data_To_GridView1(True)
    End Sub
    Friend Sub Get_Data_To_GridView1(Optional resetPage As Boolean = False)
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' True for a new filter or page size, false when paging or refreshing after a
                ' change.
                If resetPage Then currentPage = 1
                ' The keyword goes into LIKE patterns after real_escape_string; the group text has
                ' its quotes doubled instead. An empty keyword gives '%%', which matches any
                ' non-null value.
                Dim keyword As String = real_escape_string(Txt_Search.Text)
                Dim whereClause As String = $"(product_code Like '%{keyword}%' OR product_name Like '%{keyword}%' OR product_size Like '%{keyword}%')"
                If Combo_group_name.Text <> "ทั้งหมด" Then
                    whereClause &= $" AND product_group = '{Combo_group_name.Text.Replace("'", "''")}'"
                End If

                ' The count uses the same whereClause as the page query, so totalRows always
                ' follows the current filter.
                Sql = $"select count(*) from tbl_product WHERE {whereClause}"
                totalRows = CInt(cmd_excuteScalar())
                Dim pageSize As Integer = GetPageSize()
                Dim totalPages As Integer = GetTotalPages()

                ' A narrower filter can shrink the page count: on page 5, a search leaving 30 rows
                ' at 100 per page sets currentPage to 1 before the offset is computed.
                If currentPage > totalPages Then
                    currentPage = totalPages
                End If

                If currentPage < 1 Then
                    currentPage = 1
                End If

                ' Query หลัก
                Dim pagingClause As String = ""
                ' Example: page 3 at 100 per page gives OFFSET 200 ROWS FETCH NEXT 100 ROWS ONLY;
                ' SQL Server accepts OFFSET only after ORDER BY, which the query supplies.
                If pageSize <> Integer.MaxValue Then
                    pagingClause = " OFFSET " & ((currentPage - 1) * pageSize).ToString() &
                                   " ROWS FETCH NEXT " & pageSize.ToString() & " ROWS ONLY"
                End If

                ' product_id DESC breaks ties between equal group and name, which keeps the order
                ' fixed from one page request to the next.
                Sql = $"select * from tbl_product WHERE {whereClause} Order By product_group, product_name, product_id DESC{pagingClause}"
                Dim Dt As DataTable = cmd_excuteTeDataTable()

                ' Rows are filled by index, so the cell numbers must follow the designer's column
                ' order.
                .Rows.Clear()
                If Dt.Rows.Count > 0 Then
                    For n As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(n).Height = 28
                        .Rows(n).Cells(1).Value = Dt.Rows(n)("product_id").ToString
                        ' The running number continues across pages: page 3 at 100 per page starts
                        ' at 201.
                        .Rows(n).Cells(2).Value = If(pageSize = Integer.MaxValue, n + 1, ((currentPage - 1) * pageSize) + n + 1)
                        .Rows(n).Cells(3).Value = Dt.Rows(n)("product_store").ToString
                        .Rows(n).Cells(4).Value = Dt.Rows(n)("product_group").ToString
                        .Rows(n).Cells(5).Value = Dt.Rows(n)("product_code").ToString
                        .Rows(n).Cells(6).Value = Dt.Rows(n)("product_name").ToString
                        .Rows(n).Cells(7).Value = Dt.Rows(n)("product_size").ToString
                        .Rows(n).Cells(8).Value = FormatQuantity(Dt.Rows(n)("product_weight_kg"))
                        .Rows(n).Cells(9).Value = Dt.Rows(n)("product_grade").ToString
                        .Rows(n).Cells(10).Value = Dt.Rows(n)("product_remark").ToString
                        .Rows(n).Cells(11).Value = Dt.Rows(n)("product_unit").ToString
                    Next
                End If
                UpdatePaginationStatus()
            End With
            LoadErrorShown = False
        Catch ex As Exception
            LoadErrorShown = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
            ' After a failure the count drops to 0, so the label shows page 1 / 1 and Next is
            ' disabled.
            totalRows = 0
            UpdatePaginationStatus()
        End Try
        ' Sits outside the Try, so the cursor is restored after both success and failure.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Null and zero both give "0.00"; 1234.5 gives "1,234.50".
    ''' </summary>
    Private Function FormatQuantity(ByVal value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0.0 Then
            Return "0.00"
        End If
        Return CDbl(value).ToString("#,##0.00")
    End Function
    ''' <summary>
    ''' Each click records the row's id; the menu opens on a left click in the "..." column or on
    ''' any right click, when the id is not empty.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim Total As Integer = .Rows.Count
                product_id = ""
                product_id = CStr(.Rows(e.RowIndex).Cells(1).Value)
                ' MousePosition is in screen coordinates, which is what
                ' ContextMenuStrip.Show(Point) expects.
                Dim currentMousePosition As Point = New Point(MousePosition.X, MousePosition.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        If product_id <> "" Then
                            ContextMenuStrip1.Show(currentMousePosition)
                        End If
                    End If
                ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                    If e.Button = Windows.Forms.MouseButtons.Right Then
                        If product_id <> "" Then
                            ContextMenuStrip1.Show(currentMousePosition)
                        End If
                    End If
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' lbl_product_id receives the id that Update_Table uses in its WHERE clause; the code box is
    ''' disabled, and the caption selects the update path.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frm_product_ad
            Sql = String.Format("select * from tbl_product Where product_id='" & product_id.Replace("'", "''") & "'")
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            .lbl_product_id.Text = Dt.Rows(0)("product_id").ToString
            .txt_product_code.Text = Dt.Rows(0)("product_code").ToString
            .txt_name.Text = Dt.Rows(0)("product_name").ToString
            .txt_size.Text = Dt.Rows(0)("product_size").ToString
            .txt_grade_pipe.Text = Dt.Rows(0)("product_grade").ToString
            .txt_weight_kg.Text = Dt.Rows(0)("product_weight_kg").ToString
            .txt_unit.Text = Dt.Rows(0)("product_unit").ToString
            .txt_product_remark.Text = Dt.Rows(0)("product_remark").ToString

            Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
            cmd_excuteComboBoxAndListBox(.Combo_group_name)
            .Combo_group_name.Text = Dt.Rows(0)("product_group").ToString
            Dim setLocation() As String = {"S1", "S2", "S3", "S4"}
            .Combo_location.Items.Clear()
            .Combo_location.Items.AddRange(setLocation)
            .Combo_location.Text = Dt.Rows(0)("product_store").ToString

            .txt_product_code.Enabled = False
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' The first query only supplies the product name for the messages; deletion is refused while
    ''' any tbl_product_stock row references the id.
    ''' </summary>
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Dim safeId As String = product_id.Replace("'", "''")
        Sql = String.Format("select * from tbl_product Where product_id='" & safeId & "'")
        Dim Dt As DataTable = cmd_excuteTeDataTable()

        'เช็คว่าใช้งานแล้วหรือไม่ ( เพื่อไม่ให้ลบได้ )
        Sql = "select count (*) from tbl_product_stock where product_id='" & safeId & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ข้อมูลนี้( " & Dt.Rows(0)("product_name").ToString & " ) ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        'ถ้ายังไม่ถูกนำไปใช้งาน ดำเนินการลบได้
        If confirm("คุณต้องการลบรายการ ( " & Dt.Rows(0)("product_name").ToString & " ) " & vbNewLine & vbNewLine &
                       "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Sql = "delete from tbl_product where product_id='" & safeId & "'"
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูล (" & Dt.Rows(0)("product_name").ToString & ") ได้ !", "ผิดพลาด")
        Else
            ' Keeps the current page and clamps it: deleting 1 of 201 rows at 100 per page moves
            ' page 3 back to page 2.
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub

End Class
