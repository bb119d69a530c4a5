' Lists machines from tbl_pipe_machine in DataGridView1 and lets the user add, edit or delete them
' through a context menu. Search_data_To_DataGridView1 rebuilds the grid from the search box and
' type combo, and stores each row's machine id and name in the row Tag. A cell click copies that
' Tag into _id and _name, which the menu, edit and delete handlers then read. The add and edit
' handlers open frmPipeMachine_create_update modally; when it closes, this form is activated again
' and the Activated handler reloads the list.
Imports DevExpress.XtraEditors
Imports System.Drawing
Public Class frmPipeMachine
    ''' <summary>
    ''' Id and name of the last clicked row, taken from its Tag; both are Nothing after clicking the
    ''' placeholder row, which has no Tag.
    ''' </summary>
    Private _id As String
    Private _name As String
    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeMachine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 are frozen so the first two columns stay visible while the grid
            ' scrolls sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
            For Each column As DataGridViewColumn In .Columns
                ' Header sorting is turned off, so rows keep the ORDER BY of the query; only the
                ' column order can be changed by the user.
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With
    End Sub
    ''' <summary>
    ''' Adds the single placeholder row shown when a search finds nothing; it gets "..." in cell 0
    ''' but no Tag, so clicking it clears _id.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        With dgv
            Dim newRowIndex As Integer = .Rows.Add()
            With .Rows(newRowIndex)
                .Height = 28
                .Cells(0).Value = "..."
            End With
        End With
    End Sub
    Private Sub frmPipeMachine_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        ' The combo is refilled before the search so the filter at the type check reads the
        ' current combo text.
        M_pipe_global.LoadComboBox(Me.combo_type, "tbl_pipe_machine", "machine_type", "", "ทั้งหมด", True)
        Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frmPipeMachine_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            With .btn_confirm
                .Text = "บันทึกข้อมูล"
                .ForeColor = Color.Blue
            End With
            .ShowDialog()
        End With
    End Sub
    Private Sub combo_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_type.SelectedIndexChanged
        ' Only changes made while the combo has focus start a search, so index changes made while
        ' it lacks focus, such as the refill in Activated, do not query a second time.
        If combo_type.Focused Then Search_data_To_DataGridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Search_data_To_DataGridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_To_DataGridView1()
    End Sub
    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Apostrophes are doubled so the text stays inside the SQL literal, e.g. A'B
                ' becomes A''B and the condition reads LIKE '%A''B%'.
                Dim machine_type_text As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''")
                ' The text is matched anywhere in the code or the name; an empty box gives LIKE
                ' '%%', which matches every non-null value.
                Dim query As String = "(machine_code LIKE '%" & machine_type_text & "%' OR machine_name LIKE '%" & machine_type_text & "%')"
                ' The type condition is added with AND only when the combo shows something other
                ' than the entry passed to LoadComboBox as the all-types choice.
                If combo_type.Text <> "ทั้งหมด" Then
                    query &= " AND machine_type = '" & combo_type.Text.Replace("'", "''") & "'"
                End If
                M_cd.Sql = String.Format("SELECT 
                    machine_id, 
                    machine_code, 
                    machine_name, 
                    machine_type, 
                    machine_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_machine
                    WHERE {0}
                    ORDER BY machine_type, machine_name
                     ", query)
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' The grid is emptied first, so the new row index equals the DataTable index i
                ' used below.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        '------ new Row ------
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The Tag carries (machine_id, machine_name) for the CellClick handler;
                        ' the id itself is never shown in a cell.
                        .Rows(i).Tag = Tuple.Create(
                            dt.Rows(i)("machine_id").ToString(),
                            dt.Rows(i)("machine_name").ToString()
                        )
                        ' Cell 1 holds a running number starting at 1, not a value from the
                        ' database.
                        .Rows(i).Cells(1).Value = (i + 1)                                  ' ลำดับ
                        .Rows(i).Cells(2).Value = dt.Rows(i)("machine_type").ToString     ' ประเภทใช้งาน
                        .Rows(i).Cells(3).Value = dt.Rows(i)("machine_code").ToString     ' รหัส
                        .Rows(i).Cells(4).Value = dt.Rows(i)("machine_name").ToString     ' ชื่อเครื่องจักร
                        Dim _is_active As Boolean = False
                        ' A NULL is_active is shown as inactive.
                        If Not IsDBNull(dt.Rows(i)("is_active")) Then
                            _is_active = Convert.ToBoolean(dt.Rows(i)("is_active"))
                        End If
                        If _is_active Then
                            .Rows(i).Cells(5).Value = "เปิดใช้งาน"                                       ' การใช้งาน
                            .Rows(i).Cells(5).Style.BackColor = Color.LightGreen                        ' สีเขียว
                        Else
                            .Rows(i).Cells(5).Value = "ปิดใช้งาน"                                       ' การใช้งาน
                            .Rows(i).Cells(5).Style.BackColor = Color.OrangeRed                        ' สีพื้นหลังของเซลล์
                        End If
                        .Rows(i).Cells(6).Value = dt.Rows(i)("machine_remark").ToString     ' หมายเหตุ
                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With
        Catch ex As Exception
            Call M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it is restored on failure as well as on
        ' success.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks (row index -1) are ignored and do not change _id.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                With .Rows(e.RowIndex)
                    If .Tag IsNot Nothing Then
                        Dim tuple As Tuple(Of String, String) = .Tag
                        _id = tuple.Item1
                        _name = tuple.Item2
                    Else
                        _id = Nothing
                        _name = Nothing
                    End If
                End With
                ' The menu opens only for clicks on the column whose header text is "...", at the
                ' mouse position; other clicks just select the row.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim pointerPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(pointerPosition)
                End If
            End If
        End With
    End Sub
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipeMachine_create_update
            ' The record is read again by id instead of from the grid, so the dialog gets current
            ' data; String.Format has no placeholders here, and the id's apostrophes are doubled.
            M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_machine Where machine_id='" & Replace(_id, "'", "''") & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            ' If the row no longer exists, an error is shown and the dialog is not opened.
            If dt.Rows.Count = 0 Then
                M_cd.msg_error("ไม่พบข้อมูล (" & _name & ") !", "ผิดพลาด")
                Exit Sub
            End If
            .EditID = dt.Rows(0)("machine_id").ToString()
            .txt_code.Text = dt.Rows(0)("machine_code").ToString()
            ' The type combo is filled before its text is set from the record.
            .LoadTypeCombo()
            .combo_type.Text = dt.Rows(0)("machine_type").ToString()
            .txt_name.Text = dt.Rows(0)("machine_name").ToString()
            .txt_remark.Text = dt.Rows(0)("machine_remark").ToString()
            ' NULL is_active turns the switch off, matching how the grid shows it.
            .ToggleSwitch1.IsOn = Not IsDBNull(dt.Rows(0)("is_active")) AndAlso Convert.ToBoolean(dt.Rows(0)("is_active"))
            SetToggleStatus(.ToggleSwitch1)
            ' The machine code cannot be changed in edit mode.
            .txt_code.Enabled = False
            .FormMode = "Edit"
            With .btn_confirm
                .Text = "แก้ไขข้อมูล"
                .ForeColor = Color.Red
            End With
            .ShowDialog()
        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)
        ' This runs after the permission call, so it overrides it; in VB, comparing a String with
        ' Nothing using = is also true for an empty string.
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If
    End Sub
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' Deletion is refused while any product routing row still references this machine.
        If DataIsUsed("tbl_pipe_product_routing", "machine_id", _id) Then
            M_cd.msg_confirm("=> (" & _name & ") ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Return
        End If
        If M_cd.confirm("คุณต้องการลบรายการ ( " & _name & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Return
        Else
            M_cd.Sql = "delete from tbl_pipe_machine where machine_id='" & Replace(_id, "'", "''") & "'"
            ' Zero affected rows means nothing was deleted; the grid is left as it was and an
            ' error is shown.
            If M_cd.cmd_excuteNonquery() = 0 Then
                M_cd.msg_error("ไม่สามารถลบข้อมูล (" & _name & ") ได้ !", "ผิดพลาด")
                Exit Sub
            Else
                ' The grid is reloaded before the success message, so the deleted row is already
                ' gone when the message appears.
                Search_data_To_DataGridView1()
                M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub
End Class
