' Lists pipe suppliers from dbo.tbl_pipe_supplier in a grid, searches them by keyword, and opens
' frmPipeSuppiler_create_update to add or edit one or to delete one. Each search rebuilds the grid
' and stores a (supplier_id, supplier_name) tuple in every row's Tag. A cell click copies that
' tuple into _id and _name, which the context menu, edit and delete all read. Each query is put in
' Sql before cmd_excuteTeDataTable or cmd_excuteNonquery is called with no arguments, so that
' order must be kept.
Imports System.ComponentModel

Public Class frmPipeSuppiler
    Private _id As String
    Private _name As String

    Private Sub frmPipeSuppiler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            '--- ส่วน Header
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay visible when scrolling sideways, and
            ' Columns.AllowUserToOrderColumns still lets them be moved.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With
    End Sub

    ''' <summary>
    ''' Adds one row whose first cell shows "..." and whose Tag stays Nothing, so clicking it clears
    ''' _id and the context menu then disables edit and delete.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim _rowIndex = dgv.Rows.Add()
        With dgv.Rows(_rowIndex)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' This runs each time the form gets focus again, including after a modal create or edit dialog
    ''' closes, so the grid reloads without a separate refresh call. The flag can always be reset
    ''' because the search catches its own errors.
    ''' </summary>
    Private Sub frmPipeWarehouse_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Call Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        Call Open_create()
    End Sub

    Private Sub btn_create2_Click(sender As Object, e As EventArgs) Handles btn_create2.Click
        Call Open_create()
    End Sub

    ''' <summary>
    ''' Uses the default instance of the dialog, so text boxes must be cleared first or values left
    ''' from an earlier edit would show. FormMode tells the dialog to insert.
    ''' </summary>
    Private Sub Open_create()
        With frmPipeSuppiler_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue

            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then ' เช็คว่าเป็นปุ่ม Enter
            e.Handled = True ' ป้องกันเสียบี๊บ
            Search_data_To_DataGridView1() ' เรียกฟังก์ชัน
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_To_DataGridView1()
    End Sub

    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Single quotes are doubled so the keyword stays inside the SQL literal, for
                ' example O'Neil becomes O''Neil.
                Dim keyword As String = Replace(CleanTextinput(txt_search.Text), "'", "''")

                ' The same keyword is matched anywhere in code, short name, name or phone. An
                ' empty search box gives '%%', which matches each row where at least one of the
                ' four columns is not NULL.
                Dim wh As String = "(supplier_code LIKE '%" & keyword & "%' OR supplier_short_name LIKE '%" & keyword & "%' OR supplier_name LIKE '%" & keyword & "%'  OR supplier_phone LIKE '%" & keyword & "%')"

                Sql = String.Format("Select 
                    supplier_id, 
                    supplier_code,
                    ISNULL(supplier_short_name, N'') AS supplier_short_name,
                    supplier_name,
                    supplier_contact,
                    supplier_address,
                    supplier_phone,
                    supplier_email,
                    supplier_lineid,
                    supplier_remark,
                    credit_day,
                    credit_limit,
                    supplier_taxid,
                    supplier_branch,
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_supplier
                    WHERE {0}
                    ORDER BY supplier_code,supplier_name
                     ", wh)

                Dim Tablepiece As DataTable = cmd_excuteTeDataTable()
                ' The old rows are cleared first, so the loop index i matches the grid row index
                ' of each added row.
                .Rows.Clear()
                If Tablepiece.Rows.Count > 0 Then
                    For i As Integer = 0 To Tablepiece.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' CellClick reads this tuple to learn which supplier a row is, so its
                        ' order (id, then name) must not change.
                        .Rows(i).Tag = Tuple.Create(Tablepiece.Rows(i)("supplier_id").ToString(), Tablepiece.Rows(i)("supplier_name").ToString())

                        ' Cell 0 is left empty for the "..." column, and cell 1 holds a running
                        ' number starting at 1, not the database id.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Tablepiece.Rows(i)("supplier_code").ToString()
                        .Rows(i).Cells(3).Value = Tablepiece.Rows(i)("supplier_short_name").ToString()
                        .Rows(i).Cells(4).Value = Tablepiece.Rows(i)("supplier_name").ToString()
                        ' Contact, phone, email and Line ID share one cell, joined with single
                        ' spaces.
                        .Rows(i).Cells(5).Value = Tablepiece.Rows(i)("supplier_contact") & " " &
                                                  Tablepiece.Rows(i)("supplier_phone") & " " &
                                                  Tablepiece.Rows(i)("supplier_email") & " " &
                                                  Tablepiece.Rows(i)("supplier_lineid")
                        .Rows(i).Cells(6).Value = Tablepiece.Rows(i)("supplier_address").ToString()
                        .Rows(i).Cells(7).Value = Tablepiece.Rows(i)("credit_day").ToString()
                        .Rows(i).Cells(8).Value = Tablepiece.Rows(i)("credit_limit").ToString()

                        Dim vActive As Boolean = False
                        Dim colIndex As Integer = 9
                        ' A NULL is_active is shown as inactive.
                        If Not IsDBNull(Tablepiece.Rows(i).Item("is_active")) Then
                            vActive = Convert.ToBoolean(Tablepiece.Rows(i).Item("is_active"))
                        End If

                        If vActive = True Then
                            .Rows(i).Cells(colIndex).Value = "เปิดใช้งาน"
                            .Rows(i).Cells(colIndex).Style.BackColor = Color.LightGreen
                        Else
                            .Rows(i).Cells(colIndex).Value = "ปิดใช้งาน"
                            .Rows(i).Cells(colIndex).Style.BackColor = Color.OrangeRed
                        End If

                        .Rows(i).Cells(10).Value = Tablepiece.Rows(i)("supplier_remark").ToString()
                    Next
                Else
                    ' An empty result still leaves one placeholder row, so the grid always has a
                    ' row to click.
                    addNew_row(DataGridView1)
                End If
            End With
        Catch ex As Exception
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This line is outside the Try, so the wait cursor is reset after an error too.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim selectedRow = .Rows(e.RowIndex)


                ' Rows without a Tag (the placeholder) clear the selection instead of keeping the
                ' previously clicked supplier.
                If selectedRow.Tag IsNot Nothing Then
                    Dim user_data = CType(selectedRow.Tag, Tuple(Of String, String))
                    _id = user_data.Item1
                    _name = user_data.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                ' Only the column headed "..." opens the menu, but a click on any cell still
                ' changes _id and _name. MousePosition is in screen coordinates, which Show(Point)
                ' expects.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim v_X = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(v_X)
                End If
            End If
        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipeSuppiler_create_update
            ' Reloads the full record instead of using grid values, so the dialog gets fields the
            ' grid does not show, such as tax ID and branch.
            Sql = String.Format("SELECT * FROM tbl_pipe_supplier Where supplier_id='" & _id & "'")
            Dim tb As DataTable = cmd_excuteTeDataTable()
            If tb.Rows.Count = 0 Then
                msg_error("ไม่พบข้อมูล (" & _name & ") !", "ผิดพลาด")
                Exit Sub
            End If

            ' The id is converted to Integer here, so a non-numeric supplier_id would throw at
            ' this line.
            .EditID = CType(tb.Rows(0)("supplier_id").ToString(), Integer)
            .txt_code.Text = tb.Rows(0)("supplier_code").ToString()

            ' SELECT * returns whatever columns the table has, so the short name is read only when
            ' that column exists, otherwise it is blank.
            .txt_short_name.Text = If(tb.Columns.Contains("supplier_short_name"),
                                tb.Rows(0)("supplier_short_name").ToString(), "")

            .txt_name.Text = tb.Rows(0)("supplier_name").ToString()
            .txt_contact.Text = tb.Rows(0)("supplier_contact").ToString()
            .txt_address.Text = tb.Rows(0)("supplier_address").ToString()
            .txt_phone.Text = tb.Rows(0)("supplier_phone").ToString()
            .txt_email.Text = tb.Rows(0)("supplier_email").ToString()
            .txt_lineID.Text = tb.Rows(0)("supplier_lineid").ToString()
            .txt_remark.Text = tb.Rows(0)("supplier_remark").ToString()
            .txt_credit_day.Text = tb.Rows(0)("credit_day").ToString()
            .txt_credit_limit.Text = tb.Rows(0)("credit_limit").ToString()

            .txt_taxID.Text = tb.Rows(0)("supplier_taxid").ToString()
            .txt_branch.Text = tb.Rows(0)("supplier_branch").ToString()

            ' A NULL is_active turns the switch off, and SetToggleStatus is called after the
            ' switch is set, using that new value.
            .ToggleSwitch1.IsOn = Not IsDBNull(tb.Rows(0)("is_active")) AndAlso CType(tb.Rows(0)("is_active").ToString(), Boolean)
            SetToggleStatus(.ToggleSwitch1)

            ' The supplier code is locked while editing, so only the other fields can change.
            .txt_code.Enabled = False
            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Permissions are applied first, so the check below can still disable both items. Putting
        ' it first keeps permissions from turning them back on.
        ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)

        ' In VB a String compared with = Nothing is also true when it is empty, so an empty id
        ' disables the items too.
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If

    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' A supplier referenced by any receive header cannot be deleted. The check runs before the
        ' user is asked to confirm.
        If DataIsUsed("tbl_pipe_receive_header", "supplier_id", _id) = True Then
            msg_confirm("=> (" & _name & ") ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
        Else

            If confirm("คุณต้องการลบรายการ ( " & _name & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            Sql = "delete from tbl_pipe_supplier where supplier_id='" & _id & "'"
            ' A result of 0 is treated as nothing deleted. Any other value reloads the grid and
            ' then shows the success message.
            Dim Param = cmd_excuteNonquery()
            If Param = 0 Then
                msg_error("ไม่สามารถลบข้อมูล (" & _name & ") ได้ !", "ผิดพลาด")
            Else
                Call Search_data_To_DataGridView1()
                msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub
End Class
