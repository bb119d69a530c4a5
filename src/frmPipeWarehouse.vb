' Shows the pipe warehouses from tbl_pipe_warehouse in DataGridView1, filtered by the search text
' against code or name, and opens frmPipeWarehouse_create_update to add or edit a record. Each
' data row's Tag carries its id and name. Clicking a row stores these in _id and _name, which the
' context menu, edit and delete handlers then read. Every query goes through the shared Sql
' variable, so it is set just before each cmd_excute call. The list reloads on each activation, so
' it shows any changes once the dialog closes.
Imports System.ComponentModel

Public Class frmPipeWarehouse

    ''' <summary>
    ''' Id and name of the row last clicked; both are Nothing when that row has no Tag, such as the
    ''' placeholder row.
    ''' </summary>
    Dim _id As String
    Dim _name As String
    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean

    ''' <summary>
    ''' Freezing columns 0 and 1 keeps them visible during horizontal scrolling. Turning sorting off
    ''' keeps the query's name order, so the running number in column 1 stays in sequence.
    ''' </summary>
    Private Sub frmPipeWarehouse_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            For Each clm As DataGridViewColumn In .Columns
                clm.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .AllowUserToOrderColumns = True
        End With
    End Sub

    ''' <summary>
    ''' Adds a placeholder row with "..." in cell 0 and no Tag, so the grid still offers a clickable
    ''' row when a search finds nothing.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim i As Integer = dgv.Rows.Add()
        With dgv.Rows(i)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ''' <summary>
    ''' Activated fires on the first show and whenever focus returns, such as after the modal dialog
    ''' closes, so each return reloads the list.
    ''' </summary>
    Private Sub frmPipeWarehouse_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    ''' <summary>
    ''' Clear_TextBox wipes values left in the dialog by a previous edit before the dialog opens in
    ''' add mode.
    ''' </summary>
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frmPipeWarehouse_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled keeps the Enter character from reaching the text box.
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Doubling single quotes keeps the text inside the SQL literal, so O'Neil becomes
                ' O''Neil. An empty search gives LIKE '%%', which matches every non-null code or
                ' name.
                Dim Serack As String = Replace(CleanTextinput(txt_search.Text), "'", "''")

                Dim Value_Serack As String

                Value_Serack = "(warehouse_code LIKE '%" & Serack & "%'" &
                    " OR warehouse_name LIKE '%" & Serack & "%')"

                Sql = String.Format("SELECT 
                    warehouse_id, 
                    warehouse_code, 
                    warehouse_name, 
                    warehouse_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_warehouse
                    WHERE {0}
                    ORDER BY warehouse_name
                     ", Value_Serack)

                Dim da_aa As DataTable = cmd_excuteTeDataTable()
                ' The grid is cleared only after the query succeeds, so a failed query leaves the
                ' previous rows on screen.
                .Rows.Clear()

                If da_aa.Rows.Count > 0 Then
                    For i As Integer = 0 To da_aa.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The Tuple carries the id and name that the cell-click handler unpacks
                        ' into _id and _name.
                        .Rows(i).Tag = Tuple.Create(da_aa.Rows(i)("warehouse_id").ToString(), da_aa.Rows(i)("warehouse_name").ToString())

                        ' This is a one-based running number, so the third result shows 3.
                        .Rows(i).Cells(1).Value = i + 1


                        .Rows(i).Cells(2).Value = da_aa.Rows(i)("warehouse_code").ToString()
                        .Rows(i).Cells(3).Value = da_aa.Rows(i)("warehouse_name").ToString()

                        ' A NULL is_active counts as inactive, which gives the red status cell.
                        Dim is_active As Boolean = False
                        If Not IsDBNull(da_aa.Rows(i)("is_active")) Then
                            is_active = Convert.ToBoolean(da_aa.Rows(i)("is_active"))
                        End If

                        If is_active Then
                            .Rows(i).Cells(4).Value = "เปิดใช้งาน"
                            .Rows(i).Cells(4).Style.BackColor = Color.LightGreen
                        Else
                            .Rows(i).Cells(4).Value = "ปิดใช้งาน"
                            .Rows(i).Cells(4).Style.BackColor = Color.OrangeRed
                        End If

                        .Rows(i).Cells(5).Value = da_aa.Rows(i)("warehouse_remark").ToString()
                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With
        Catch ex As Exception
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This sits outside the Try, so the cursor is restored after an error too.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Negative indexes come from header clicks, which select nothing.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim data = CType(row.Tag, Tuple(Of String, String))
                    _id = data.Item1
                    _name = data.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                ' The menu opens at the mouse's screen position only when the clicked column's
                ' header text is "...".
                Select Case .Columns(e.ColumnIndex).HeaderText
                    Case "..."

                        Dim mouse As New Point(MousePosition.X, MousePosition.Y)
                        Me.ContextMenuStrip1.Show(mouse)
                End Select
            End If

        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipeWarehouse_create_update
            ' Reloading the row from the database shows current values. If the record was deleted
            ' after the list loaded, the query returns no rows.
            Sql = String.Format("SELECT * FROM tbl_pipe_warehouse Where warehouse_id='" & Replace(_id, "'", "''") & "'")
            Dim da_aa As DataTable = cmd_excuteTeDataTable()
            If da_aa.Rows.Count = 0 Then
                msg_error("ไม่พบข้อมูล (" & _name & ") !", "ผิดพลาด")
                Exit Sub
            End If

            ' CInt requires warehouse_id to be integer text.
            .EditID = CInt(da_aa.Rows(0)("warehouse_id").ToString())
            .txt_code.Text = da_aa.Rows(0)("warehouse_code").ToString()
            .txt_name.Text = da_aa.Rows(0)("warehouse_name").ToString()
            .txt_remark.Text = da_aa.Rows(0)("warehouse_remark").ToString()
            ' Like the grid, a NULL is_active sets the toggle off.
            .ToggleSwitch1.IsOn = Not IsDBNull(da_aa.Rows(0)("is_active")) AndAlso Convert.ToBoolean(da_aa.Rows(0)("is_active"))
            SetToggleStatus(.ToggleSwitch1)

            ' The code field is locked in edit mode, so only name, remark and status can change.
            .txt_code.Enabled = False
            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Permissions are applied first, then overridden for a row with no id. This keeps edit and
        ' delete disabled on the placeholder row whatever the permission grants.
        M_permiss.ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' A warehouse that is referenced by any stock movement is never deleted.
        If DataIsUsed("tbl_pipe_stock_movement", "warehouse_id", _id) Then
            msg_confirm("=> (" & _name & ") ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Return
        End If

        If confirm("คุณต้องการลบรายการ ( " & _name & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Return
        End If

        Sql = "delete from tbl_pipe_warehouse where warehouse_id='" & Replace(_id, "'", "''") & "'"

        ' Zero affected rows means nothing was deleted, for example because the record was already
        ' gone.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูล (" & _name & ") ได้ !", "ผิดพลาด")
            Return
        End If

        ' The list is reloaded before the success message, so the deleted row has already
        ' disappeared when the message shows.
        Search_data_To_DataGridView1()

        msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
    End Sub

End Class
