' Lists pipe categories from dbo.tbl_pipe_category in DataGridView1, filtered by the search text
' against category code or name. The list reloads when the form is activated, when Enter is
' pressed in the search box, when the search button is clicked, and after a delete. Each loaded
' grid row keeps a Tuple of id and name in its Tag. A cell click copies that Tuple into _id and
' _name, and a click in the column headed "..." opens ContextMenuStrip1. The edit and delete
' handlers both act on that last clicked row. Create and edit open the same
' frmPipeCategory_create_update instance modally, and the Activated reload then refreshes the list
' once it closes.
Imports System.ComponentModel

Public Class frmPipeCategory
    ''' <summary>
    ''' Id and name of the last clicked row, read from its Tag; both become Nothing when the clicked
    ''' row has no Tag, such as the placeholder row.
    ''' </summary>
    Private _id As String
    Private _name As String
    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Columns 0 and 1 stay frozen while scrolling sideways. Sorting is off, so the grid keeps the
    ''' query's ORDER BY and the row numbers in column 1 stay in sequence; this setup needs at least
    ''' two designed columns.
    ''' </summary>
    Private Sub frmPipeCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With
    End Sub

    ''' <summary>
    ''' Adds one row with "..." in column 0 and no Tag, shown when a search finds nothing. Clicking
    ''' that row sets _id to Nothing, which disables edit and delete in the menu.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim index As Integer = dgv.Rows.Add()
        With dgv.Rows(index)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub


    ''' <summary>
    ''' Activated also fires when a modal dialog opened from here closes, so a save in the
    ''' create/update form shows up here without an explicit reload.
    ''' </summary>
    Private Sub frmPipeCategory_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        ' The dialog's fields are cleared before the mode is set, so values left from an earlier
        ' edit do not carry into a new record.
        With frmPipeCategory_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Marking the key handled keeps the Enter character from reaching the text box.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Being Friend, this can also be called from other code in the same assembly.
    ''' </summary>
    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Doubling single quotes keeps a quote inside the SQL string literal, so O'Neil
                ' becomes O''Neil. Empty text gives LIKE '%%', which matches every non-null code
                ' or name.
                Dim searchText = Replace(M_gn.CleanTextinput(txt_search.Text), "'", "''")
                Dim cateGory = "(category_code LIKE '%" & searchText & "%' OR category_name LIKE '%" & searchText & "%')"
                M_cd.Sql = String.Format("SELECT 
                    category_id, 
                    category_code, 
                    category_name, 
                    category_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_category
                    WHERE {0}
                    ORDER BY category_name
                     ", cateGory)
                Dim DTb_data As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Rows are cleared only after the query returns, so if it throws, the catch shows
                ' the error and the old rows stay.
                .Rows.Clear()
                If DTb_data.Rows.Count > 0 Then
                    'รายการ
                    For j = 0 To DTb_data.Rows.Count - 1
                        .Rows.Add()
                        .Rows(j).Height = 28
                        .Rows(j).Tag = Tuple.Create(Of String, String)(
                            DTb_data.Rows(j)("category_id").ToString(),
                            DTb_data.Rows(j)("category_name").ToString()
                        )
                        ' Because the grid was just cleared, Rows(j) is the row just added. Column
                        ' 1 shows a 1-based counter, not category_id: the third record shows 3.
                        .Rows(j).Cells(1).Value = j + 1
                        .Rows(j).Cells(2).Value = DTb_data.Rows(j)("category_code").ToString()
                        .Rows(j).Cells(3).Value = DTb_data.Rows(j)("category_name").ToString()
                        ' A NULL is_active counts as inactive.
                        Dim _IsActive As Boolean = False
                        If Not IsDBNull(DTb_data.Rows(j)("is_active")) Then
                            _IsActive = Convert.ToBoolean(DTb_data.Rows(j)("is_active"))
                        End If
                        If _IsActive Then
                            .Rows(j).Cells(4).Value = "เปิดใช้งาน"
                            .Rows(j).Cells(4).Style.BackColor = Color.LightGreen
                        Else
                            .Rows(j).Cells(4).Value = "ปิดใช้งาน"
                            .Rows(j).Cells(4).Style.BackColor = Color.OrangeRed
                        End If
                        .Rows(j).Cells(5).Value = DTb_data.Rows(j)("category_remark").ToString()
                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after the Try, so the cursor resets on both the success and error paths.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' A negative index means a header cell was clicked, and those clicks are ignored.
            If (e.RowIndex >= 0) Then
                If (e.ColumnIndex >= 0) Then
                    With .Rows(e.RowIndex)
                        If .Tag IsNot Nothing Then
                            Dim row As Tuple(Of String, String) = DirectCast(.Tag, Tuple(Of String, String))
                            Me._id = row.Item1
                            Me._name = row.Item2
                        Else
                            Me._id = Nothing
                            Me._name = Nothing
                        End If
                    End With
                    ' This check comes after _id is set, so the menu opened at the mouse's screen
                    ' position acts on the clicked row.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then ' กดเลือกปุ่ม ...
                        Dim pointPos As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(pointPos)
                    End If
                End If
            End If
        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipeCategory_create_update
            ' The record is re-read from the database rather than from the grid. A row deleted
            ' since the last load ends in the "not found" error.
            M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_category Where category_id='" & Replace(_id, "'", "''") & "'")
            Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable()
            If dtb.Rows.Count = 0 Then
                M_cd.msg_error("ไม่พบข้อมูล (" & _name & ") !", "ผิดพลาด")
                Exit Sub
            End If
            .EditID = CInt(dtb.Rows(0)("category_id").ToString)
            .txt_code.Text = dtb.Rows(0)("category_code").ToString()
            .txt_name.Text = dtb.Rows(0)("category_name").ToString()
            .txt_remark.Text = dtb.Rows(0)("category_remark").ToString()
            ' AndAlso skips CBool when the value is DBNull, so a NULL turns the switch off.
            .ToggleSwitch1.IsOn = Not IsDBNull(dtb.Rows(0)("is_active")) AndAlso CBool(dtb.Rows(0)("is_active").ToString())
            Call M_pipe_global.SetToggleStatus(.ToggleSwitch1)
            ' The code box is disabled, so an edit can change name, remark and status but not the
            ' code.
            .txt_code.Enabled = False
            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The permission call sets the buttons first. When no row is selected, both are then
        ' forced off; VB treats Nothing and "" as equal to vbNullString.
        Call M_permiss.ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)
        If _id = vbNullString Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' A category still referenced by tbl_pipe_product stops the delete before any confirmation
        ' is shown.
        If M_pipe_global.DataIsUsed("tbl_pipe_product", "category_id", _id) = True Then
            Call M_cd.msg_confirm("=> (" & _name & ") ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim mssg As Object
        mssg = M_cd.confirm("คุณต้องการลบรายการ ( " & _name & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน")
        ' Only a No answer cancels; any other value returned by confirm goes on to delete.
        If mssg = vbNo Then
            Exit Sub
        End If
        M_cd.Sql = "delete from tbl_pipe_category where category_id='" & Replace(_id, "'", "''") & "'"
        Dim result As Integer = M_cd.cmd_excuteNonquery()
        ' Zero affected rows means nothing was deleted. Otherwise the list reloads before the
        ' success message appears.
        If result = 0 Then
            Call M_cd.msg_error("ไม่สามารถลบข้อมูล (" & _name & ") ได้ !", "ผิดพลาด")
            Exit Sub
        Else
            Call Search_data_To_DataGridView1()
            Call M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub

End Class
