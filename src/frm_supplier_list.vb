''' <summary>
''' Lists suppliers in a grid and lets the user search, add, edit or delete them through a context
''' menu. Get_Data_To_GridView1 fills the grid from tbl_supplier and runs when the form is
''' activated, on Enter in the search box, on the search button and after a delete. A cell click
''' stores the hidden supplier_id of that row in a form field, and the edit and delete handlers
''' later read that field. Adding and editing both open the frm_supplier dialog, each first setting
''' up the dialog's fields for that mode.
''' </summary>
Public Class frm_supplier_list
    Dim supplier_id As String
    Dim skip_next_activate As Boolean = False

    Private Sub frm_supplier_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            'Set Font Size DatagridView
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Frozen columns 0 and 2 stay in view during horizontal scrolling. Hidden column 1
            ' holds the supplier id, which the click handler reads back.
            .Columns(0).Frozen = True
            .Columns(1).Visible = False
            .Columns(2).Frozen = True

            ' Sorting is turned off, so each row keeps the order and the running number given at
            ' load. Column reordering is still allowed, because cells are addressed by column
            ' index, not by display position.
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' MouseDown fires before CellMouseClick, so a right click first makes the row under
            ' the pointer current and selected, and the context menu then acts on that row.
            Dim ht As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If ht.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(ht.RowIndex).Cells(ht.ColumnIndex)
                DataGridView1.Rows(ht.RowIndex).Selected = True
            End If
        End If
    End Sub
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click

        With frm_supplier
            ' The code field is enabled because the edit handler disables it on the same dialog
            ' instance.
            .Clear_TextBox()
            .txt_supplier_code.Enabled = True
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Skipped while a load runs or after one failed, so closing an error box does not load
        ' again; the next load that succeeds turns it back on.
        If skip_next_activate Then Exit Sub
        skip_next_activate = True
        ' A successful load clears the flag again, so each later activation reloads the grid. One
        ' such activation happens when the user returns from the frm_supplier dialog.
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter (character 13) is marked handled so that it is not processed further by the text
        ' box, and it then runs the same search as the button.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()

        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                Dim keyword As String = M_gn.real_escape_string(Txt_Search.Text)
                ' The keyword is matched anywhere in five columns. An empty search box gives '%%',
                ' which matches any row where at least one of those columns is not null.
                Dim WHERE_KEYWORD As String = "(supplier_code Like '%" & keyword & "%'" & vbCrLf &
                    "                    OR supplier_name Like '%" & keyword & "%'" & vbCrLf &
                    "                    OR supplier_add Like '%" & keyword & "%'" & vbCrLf &
                    "                    OR supplier_phone Like '%" & keyword & "%'" & vbCrLf &
                    "                    OR supplier_remark Like '%" & keyword & "%')"


                M_cd.Sql = String.Format("select * from tbl_supplier WHERE {0}", WHERE_KEYWORD)
                Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' Rows are cleared first, so the row added on each pass is at index i and can be
                ' addressed as .Rows(i).
                .Rows.Clear()
                If Dt.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = Dt.Rows(i)("supplier_id").ToString
                        ' Column 2 shows a running number rather than a database value, so the
                        ' third row found shows 3.
                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = Dt.Rows(i)("supplier_type").ToString
                        .Rows(i).Cells(4).Value = Dt.Rows(i)("supplier_code").ToString
                        .Rows(i).Cells(5).Value = Dt.Rows(i)("supplier_name").ToString
                        .Rows(i).Cells(6).Value = Dt.Rows(i)("supplier_credit_day").ToString
                        ' The percentage gets a suffix, so a stored 3 shows as "3 %".
                        .Rows(i).Cells(7).Value = Dt.Rows(i)("withholding_percent").ToString & " %"
                        ' Bank name, account number and account name are joined into one cell with
                        ' single spaces, so an empty part leaves an extra space.
                        .Rows(i).Cells(8).Value = Dt.Rows(i)("supplier_bank_name").ToString & " " & Dt.Rows(i)("supplier_book_number").ToString & " " & Dt.Rows(i)("supplier_book_name").ToString
                        .Rows(i).Cells(9).Value = Format(Dt.Rows(i)("supplier_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(10).Value = Dt.Rows(i)("supplier_add").ToString
                        .Rows(i).Cells(11).Value = Dt.Rows(i)("supplier_phone").ToString
                        .Rows(i).Cells(12).Value = Dt.Rows(i)("supplier_remark").ToString
                    Next
                End If

            End With
            skip_next_activate = False
        Catch ex As Exception
            skip_next_activate = True
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after both the success path and the error path, so the wait cursor is always
        ' reset.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim rowcout As Int32 = .Rows.Count
                supplier_id = ""
                ' Because VB compares a Nothing string as equal to "", a row without an id value
                ' fails the checks below, and no menu opens for it.
                supplier_id = .Rows(e.RowIndex).Cells(1).Value
                Dim curPos_y As New Point(MousePosition.X, MousePosition.Y)
                If e.Button = MouseButtons.Left Then
                    ' A left click opens the menu only in the column whose header is "...". A
                    ' right click opens it in any column.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        If supplier_id <> "" Then
                            ContextMenuStrip1.Show(curPos_y)
                        End If
                    End If
                ElseIf e.Button = MouseButtons.Right Then
                    If e.Button = MouseButtons.Right Then
                        If supplier_id <> "" Then
                            ContextMenuStrip1.Show(curPos_y)
                        End If
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frm_supplier

            ' This depends on supplier_id being set by an earlier cell click. It expects the query
            ' to return at least one row, since Rows(0) throws when none is found.
            M_cd.Sql = String.Format("select * from tbl_supplier Where supplier_id='" & M_gn.real_escape_string(supplier_id) & "'")
            Dim dta As DataTable = M_cd.cmd_excuteTeDataTable()

            .lbl_supplier_id.Text = dta.Rows(0)("supplier_id").ToString
            .txt_supplier_code.Text = dta.Rows(0)("supplier_code").ToString
            ' The code is locked while editing, so the supplier's code stays as loaded.
            ' Btn_Open_New turns it back on for new entries.
            .txt_supplier_code.Enabled = False

            ' The type combo is refilled with the distinct existing types before its Text is set,
            ' so the stored type appears among the choices.
            M_cd.Sql = "select Distinct supplier_type from tbl_supplier  Order by supplier_type ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.combo_suppiler_type)
            .combo_suppiler_type.Text = dta.Rows(0)("supplier_type").ToString

            .txt_name.Text = dta.Rows(0)("supplier_name").ToString
            .txt_add.Text = dta.Rows(0)("supplier_add").ToString
            .txt_phone.Text = dta.Rows(0)("supplier_phone").ToString
            .txt_taxid.Text = dta.Rows(0)("supplier_taxid").ToString

            .txt_remark.Text = dta.Rows(0)("supplier_remark").ToString
            .Txt_Credit_Day.Text = dta.Rows(0)("supplier_credit_day").ToString
            .txt_withholding_percent.Text = dta.Rows(0)("withholding_percent").ToString

            ' The date is converted from its string form, so a value CDate cannot parse throws
            ' here.
            .DateTimePicker1.Value = CDate(dta.Rows(0)("supplier_date").ToString)
            .Txt_Book_Name.Text = dta.Rows(0)("supplier_book_name").ToString
            .Txt_Book_Number.Text = dta.Rows(0)("supplier_book_number").ToString
            .Txt_Bank_Name.Text = dta.Rows(0)("supplier_bank_name").ToString

            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        M_cd.Sql = String.Format("select * from tbl_supplier Where supplier_id='" & M_gn.real_escape_string(supplier_id) & "'")
        Dim dta As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Deletion is refused while material receipts reference this supplier. The
        ' purchase-request check below is the second guard, and the first count above zero returns
        ' without deleting.
        M_cd.Sql = "select count (*) from tbl_material_received where supplier_id='" & M_gn.real_escape_string(supplier_id) & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.msg_confirm("ข้อมูลนี้( " & dta.Rows(0)("supplier_name").ToString & " ) ถูกนำไปใช้รับเข้าวัสถุดิบแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Return
        End If

        M_cd.Sql = "select count (*) from tbl_PR_Header where pr_supplier_id='" & M_gn.real_escape_string(supplier_id) & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.msg_confirm("ข้อมูลนี้( " & dta.Rows(0)("supplier_name").ToString & " ) ถูกนำไปใช้เปิดใบขอซื้อแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Return
        End If

        ' Only an explicit No cancels; any other answer from confirm goes on to the delete.
        If M_cd.confirm("คุณต้องการลบรายการ ( " & dta.Rows(0)("supplier_name").ToString & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            M_cd.Sql = "delete from tbl_supplier where supplier_id='" & M_gn.real_escape_string(supplier_id) & "'"
            ' Zero affected rows means nothing was deleted, so the grid is left as it is and an
            ' error is shown. On success the grid is reloaded before the success message appears.
            If M_cd.cmd_excuteNonquery() = 0 Then
                M_cd.msg_error("ไม่สามารถลบข้อมูล (" & dta.Rows(0)("supplier_name").ToString & ") ได้ !", "ผิดพลาด")
            Else
                Get_Data_To_GridView1()
                M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub
End Class
