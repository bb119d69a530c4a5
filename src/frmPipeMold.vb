' Lists pipe molds from dbo.tbl_pipe_mold in DataGridView1, filtered by a text search over code
' and name and by the type chosen in combo_type, and offers edit and delete through a context
' menu. Every search path (Activated, Enter in txt_search, Btn_Search, a user-chosen type) ends in
' Search_data_To_DataGridView1, which rebuilds the grid and stores each record's id and name as a
' Tuple in the row Tag. A cell click copies that Tag into _id and _name. The menu's Opening
' handler, btn_edit_Click and btn_delete_Click all act on those two fields, so a row must be
' clicked before the menu is used.
Imports System.ComponentModel

Public Class frmPipeMold
    ''' <summary>
    ''' Id of the last clicked row, taken from its Tag; it is Nothing after the placeholder row is
    ''' clicked, which makes the Opening handler disable edit and delete.
    ''' </summary>
    Private _id As String
    Private _name As String
    ' Set while the Activated reload runs, so the activation that follows closing an error
    ' message does not rerun the search.
    Private _activatedSearchRunning As Boolean

    Private Sub frmPipeMold_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' ตรึงคอลัมน์ที่ต้องการ (จะไม่หายตอนเลื่อน)
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            ' ปิด header sorting
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' อนุญาตให้ลาก  คอลัมน์ สลับตำแหน่งได้
            .AllowUserToOrderColumns = True
        End With
    End Sub

    ''' <summary>
    ''' Adds a single row with "..." in cell 0 and no Tag, used when a search returns nothing;
    ''' clicking it clears _id and _name.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim i = dgv.Rows.Add()
        With dgv.Rows(i)
            .Height = 28
            .Cells(0).Value = "..."
        End With

    End Sub

    ''' <summary>
    ''' Runs each time the form becomes active, including when a create or edit dialog opened with
    ''' ShowDialog closes, so the type list and grid pick up saved changes.
    ''' </summary>
    Private Sub frmPipeMold_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        M_pipe_global.LoadComboBox(Me.combo_type, "tbl_pipe_mold", "mold_type", "", "ทั้งหมด", True)

        Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frmPipeMold_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub


    '=======================================================================
    '1. ค้นหาข้อมูลเเล้วเเสดงใน datagridview
    '=======================================================================
    Private Sub combo_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_type.SelectedIndexChanged
        ' Only a change made while the user has the combo focused starts a search, so a refill of
        ' the list from code does not trigger an extra query.
        If combo_type.Focused = True Then
            Search_data_To_DataGridView1()
        End If

    End Sub
    Private Sub Txt_Search_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking Enter as handled keeps the key from being passed on to the text box.
            e.Handled = True

            Search_data_To_DataGridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Friend Sub Search_data_To_DataGridView1()
        Try
            ' The cursor is reset after the Try block, so it returns to normal on failure too.
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1

                Dim _Search As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''") ' { "รหัส","แม่พิมพ์/แม่แบบ"}
                ' Example: searching a'b gives (mold_code LIKE '%a''b%' OR mold_name LIKE
                ' '%a''b%'), with the quote doubled by Replace.
                Dim _sql As String = "(mold_code LIKE '%" & _Search & "%' OR mold_name LIKE '%" & _Search & "%')"

                ' When the combo shows the same catch-all text the Activated handler passes to
                ' LoadComboBox, no type condition is appended.
                If combo_type.Text <> "ทั้งหมด" Then
                    _sql &= " AND mold_type = '" & combo_type.Text.Replace("'", "''") & "'"
                End If


                M_cd.Sql = String.Format("SELECT 
                    mold_id, 
                    mold_code, 
                    mold_name, 
                    mold_size, 
                    mold_type, 
                    mold_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_mold
                    WHERE {0}
                    ORDER BY mold_type, mold_name
                     ", _sql)
                Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' The grid is cleared only after the DataTable returns, so a failing query leaves
                ' the previous rows on screen; refilling from row 0 makes Rows(i) the row just
                ' added.
                .Rows.Clear()
                If Dt.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The Tag holds (mold_id, mold_name) as strings for the click handler.
                        ' Cells are addressed by index, and column 0 is left empty on data rows.
                        .Rows(i).Tag = System.Tuple.Create(Dt.Rows(i)("mold_id").ToString(), Dt.Rows(i)("mold_name").ToString())
                        ' Ordinal is display position, e.g. the third record shows 3.
                        .Rows(i).Cells(1).Value = i + 1 ' ลำดับ
                        .Rows(i).Cells(2).Value = Dt.Rows(i)("mold_type").ToString() ' ประเภทใช้งาน
                        .Rows(i).Cells(3).Value = Dt.Rows(i)("mold_code").ToString() ' รหัส
                        .Rows(i).Cells(4).Value = Dt.Rows(i)("mold_name").ToString() ' แม่พิมพ์/แม่แบบ
                        .Rows(i).Cells(5).Value = Dt.Rows(i)("mold_size").ToString() ' ขนาด (size)

                        ' A NULL is_active counts as inactive and gets the orange-red label.
                        Dim is_Active As Boolean = False
                        If Not IsDBNull(Dt.Rows(i)("is_active")) Then
                            is_Active = Convert.ToBoolean(Dt.Rows(i)("is_active"))
                        End If

                        If is_Active = True Then
                            .Rows(i).Cells(6).Value = "เปิดใช้งาน"
                            .Rows(i).Cells(6).Style.BackColor = Color.LightGreen

                        Else
                            .Rows(i).Cells(6).Value = "ปิดใช้งาน"
                            .Rows(i).Cells(6).Style.BackColor = Color.OrangeRed

                        End If

                        .Rows(i).Cells(7).Value = Dt.Rows(i)("mold_remark").ToString() ' หมายเหตุ

                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With


        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' ตรวจสอบว่าเป็น DataGridView จริง และคลิกไม่ใช่ Header
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim data = CType(row.Tag, Tuple(Of String, String))
                    _id = data.Item1      ' เก็บค่า ID
                    _name = data.Item2    ' เก็บค่า Name
                Else
                    _id = Nothing
                    _name = Nothing
                End If
                ' ตรวจสอบชื่อคอลัมน์ที่ถูกคลิก
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' แสดง ContextMenuStrip
                    Dim position As New Point(MousePosition.X, MousePosition.Y)
                    ' Testing HeaderText instead of the column index keeps the menu working after
                    ' the user drags columns into another order, which Load allows.
                    ContextMenuStrip1.Show(position)
                End If
            End If
        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        With frmPipeMold_create_update
            ' The record is read again from the table rather than from grid cells, so the dialog
            ' receives the stored values, including fields not shown in the grid.
            M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_mold Where mold_id='" & _id.Replace("'", "''") & "'")
            Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
            If Dt.Rows.Count = 0 Then
                M_cd.msg_error("ไม่พบข้อมูล (" & _name & ") !", "ผิดพลาด")
                Exit Sub
            End If
            ' CInt requires mold_id to hold a number; a non-numeric value throws here.
            .EditID = CInt(Dt.Rows(0)("mold_id").ToString)
            .txt_code.Text = Dt.Rows(0)("mold_code").ToString
            ' The type list is filled before combo_type.Text is assigned, so the stored type is
            ' set against a loaded list.
            .LoadTypeCombo()
            .combo_type.Text = Dt.Rows(0)("mold_type").ToString
            .txt_name.Text = Dt.Rows(0)("mold_name").ToString
            .txt_size.Text = Dt.Rows(0)("mold_size").ToString
            .txt_remark.Text = Dt.Rows(0)("mold_remark").ToString

            ' A NULL is_active shows the switch as off.
            .ToggleSwitch1.IsOn = Not IsDBNull(Dt.Rows(0)("is_active")) AndAlso Convert.ToBoolean(Dt.Rows(0)("is_active"))
            M_pipe_global.SetToggleStatus(.ToggleSwitch1)

            ' The code field is locked in Edit mode, so only the other fields can change.
            .txt_code.Enabled = False

            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' ตรวจสอบสิทธิการแก้ไข ลบ
        M_permiss.ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)

        ' Permissions are applied first and this check can only disable items, so with no clicked
        ' record both stay off whatever the permission allows.
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If

    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click

        ' เช็คข้อมูล ว่ามีการนำไปใช้งานเเละบันทึกข้อมูลไปเเล้วหรือยัง

        If (M_pipe_global.DataIsUsed("tbl_pipe_product_routing", "mold_id", _id) = True) Then
            ' Deletion is refused while any routing in tbl_pipe_product_routing refers to this
            ' mold_id; the check runs before the user is asked to confirm.
            M_cd.msg_confirm("=> (" & _name & ") ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If


        If M_cd.confirm("คุณต้องการลบรายการ ( " & _name & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        M_cd.Sql = "delete from tbl_pipe_mold where mold_id='" & _id.Replace("'", "''") & "'"

        ' A count of zero affected rows is reported as a failure, and the grid is then not
        ' refreshed.
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล (" & _name & ") ได้ !", "ผิดพลาด")
            Exit Sub
        End If

        ' The grid is rebuilt before the success message, so the deleted row is already gone when
        ' the message appears.
        Call Search_data_To_DataGridView1()
        M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")

    End Sub

End Class
