' Lists pipe storage locations with their warehouse in a grid, filtered by a search box and a
' warehouse combo, and drives the add, edit and delete of a location. Each query is written into
' the shared Sql variable just before the parameterless execute helper runs, so that assignment
' must come first. A cell click copies the row's Tag into _id and _name; the context menu, edit
' and delete all act on that pair. The add and edit dialog is shown modally, and closing it
' reactivates this form, whose Activated handler reloads the combo and the grid.
Imports ElvoVio._0._0.M_cd
Imports ElvoVio._0._0.M_gn

Public Class frmPipelocation
    Private Sub frmPipelocation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Freezing the first two columns keeps the menu column and the running number visible
            ' while scrolling sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            ' With header sorting off, rows stay in the query's location_name order, so the
            ' numbers in column 1 match the rows.
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' Dragging columns changes only their display order; cells are still written by column
            ' index.
            .AllowUserToOrderColumns = True
        End With
    End Sub
    ''' <summary>
    ''' Adds an untagged placeholder row showing "..." so an empty result still gives a row to
    ''' click; clicking it clears _id and so disables edit and delete.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim rowIdx = dgv.Rows.Add()
        With dgv.Rows(rowIdx)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Runs on every activation, including the return from the modal add or edit dialog, so saved
    ''' changes show without a manual refresh.
    ''' </summary>
    Private Sub frmPipelocation_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        LoadComboBox(combo_name_wh, "tbl_pipe_warehouse", "warehouse_name", "", "ทั้งหมด", True)
        Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frmPipelocation_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub combo_name_wh_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_name_wh.SelectedIndexChanged
        ' The Focused check ignores index changes made by code, such as reloading the combo in
        ' Activated, so only a user's choice starts a search.
        If combo_name_wh.Focused Then
            Search_data_To_DataGridView1()
        End If

    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then
            ' Marking the key handled stops the Enter key from also being processed by the text
            ' box.
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub
    Dim _id As String
    Dim _name As String
    ''' <summary>
    ''' Friend so other forms can refresh this grid.
    ''' </summary>
    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                Dim searchTerm As String = M_gn.CleanTextinput(txt_search.Text)
                ' An empty search term gives LIKE '%%' on both columns, which matches every row
                ' whose code or name is not null.
                Dim whereClause As String = "(location_code LIKE '%" & searchTerm & "%' OR location_name LIKE '%" & searchTerm & "%')"

                ' Add warehouse filter if not "ทั้งหมด"
                If combo_name_wh.Text <> "ทั้งหมด" Then
                    ' Quotes are doubled so a warehouse name with an apostrophe stays inside the
                    ' literal. Because of the LEFT JOIN, locations without a warehouse have a null
                    ' name and drop out whenever a warehouse is chosen.
                    whereClause &= " AND warehouse_name = '" & combo_name_wh.Text.Replace("'", "''") & "'"
                End If

                Sql = String.Format("SELECT 
                    location_id, 
                    location_code, 
                    location_name, 
                    location_remark, 
                    lct.is_active, 
                    lct.created_at, 
                    lct.updated_at,
                    wh.warehouse_name
                    FROM tbl_pipe_location lct 
                LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id=wh.warehouse_id
                    WHERE {0}
                    ORDER BY location_name
                     ", whereClause)

                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' The grid is cleared first, so each new row's index equals i and Rows(i)
                ' addresses the row just added.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The Tag holds (location_id, location_name) for the click, edit and
                        ' delete handlers, since neither value is kept in a cell.
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("location_id").ToString(), dt.Rows(i)("location_name").ToString())

                        ' Column 1 shows a 1-based running number; for example, the third result
                        ' row shows 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("warehouse_name").ToString()   ' โกดังเก็บ
                        .Rows(i).Cells(3).Value = dt.Rows(i)("location_code").ToString()     ' รหัส
                        .Rows(i).Cells(4).Value = dt.Rows(i)("location_name").ToString()     ' สถานที่เก็บ
                        ' --- ปรับเป็น Boolean ตรงๆ ---
                        Dim active As Boolean = False
                        ' A null is_active is shown as inactive.
                        If Not IsDBNull(dt.Rows(i)("is_active")) Then
                            active = Convert.ToBoolean(dt.Rows(i)("is_active"))
                        End If

                        If active Then
                            .Rows(i).Cells(5).Value = "เปิดใช้งาน"
                            .Rows(i).Cells(5).Style.BackColor = Color.LightGreen
                        Else
                            .Rows(i).Cells(5).Value = "ปิดใช้งาน"
                            .Rows(i).Cells(5).Style.BackColor = Color.OrangeRed
                        End If

                        .Rows(i).Cells(6).Value = dt.Rows(i)("location_remark").ToString()   ' หมายเหตุ
                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With

        Catch ex As Exception
            ' Query or conversion errors are reported, and the grid keeps whatever rows were
            ' already added.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Placed after the Try so the wait cursor is reset on error as well.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' A header click (row index -1) leaves _id and _name unchanged.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)

                ' The placeholder row has no Tag, so clicking it clears the selection.
                If row.Tag IsNot Nothing Then
                    Dim data As Tuple(Of String, String) = CType(row.Tag, Tuple(Of String, String))
                    _id = data.Item1
                    _name = data.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects.
                    Dim popupLocation As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(popupLocation)
                End If
            End If
        End With
    End Sub
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipelocation_create_update
            Sql = String.Format("SELECT * FROM tbl_pipe_location lct 
                LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id=wh.warehouse_id 
                Where location_id='" & Replace(_id, "'", "''") & "'")


            ' The joined row provides both the location fields and the warehouse code and name for
            ' the dialog.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                msg_error("ไม่พบข้อมูล (" & _name & ") !", "ผิดพลาด")
                Exit Sub
            End If
            .EditID = dt.Rows(0)("location_id").ToString()
            .WarehouseID = dt.Rows(0)("warehouse_id").ToString()

            .txt_code.Text = dt.Rows(0)("location_code").ToString()
            .txt_name.Text = dt.Rows(0)("location_name").ToString()
            .txt_remark.Text = dt.Rows(0)("location_remark").ToString()

            '--- ใช้ ToggleStatus 
            .ToggleSwitch1.IsOn = Not IsDBNull(dt.Rows(0)("is_active")) AndAlso Convert.ToBoolean(dt.Rows(0)("is_active"))
            SetToggleStatus(.ToggleSwitch1)

            '---combo_wh
            .txt_code_wh.Text = dt.Rows(0)("warehouse_code").ToString()
            .txt_name_wh.Text = dt.Rows(0)("warehouse_name").ToString()

            ' The code box is locked so an existing location keeps its code while being edited.
            .txt_code.Enabled = False

            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"

            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Permissions are applied first; the check below can then only disable items, never
        ' re-enable them.
        ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)

        ' In VB, comparing a string to Nothing is also true for an empty string, so an empty id
        ' disables both items too.
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' เช็คการใช้งานโกดัง
        If DataIsUsed("tbl_pipe_stock_movement", "location_id", _id) Then
            msg_confirm("=> (" & _name & ") ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If


        Dim ans = confirm("คุณต้องการลบรายการ ( " & _name & " ) 

   ใช่หรือไม่ ?", "ยืนยัน")

        If ans = vbNo Then
            Exit Sub
        End If

        Sql = "delete from tbl_pipe_location where location_id='" & Replace(_id, "'", "''") & "'"

        ' Zero affected rows, for example when the row was already deleted elsewhere, is reported
        ' as a failure.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูล (" & _name & ") ได้ !", "ผิดพลาด")
            Exit Sub
        End If

        ' The grid is reloaded before the success message so the deleted row is already gone
        ' behind it.
        Search_data_To_DataGridView1()
        msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
    End Sub
End Class
