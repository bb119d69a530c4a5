' Lists pipe types from dbo.tbl_pipe_type in DataGridView1. The list is filtered by the search box
' and reloaded when the form activates, when Enter is pressed in the search box, or when the
' search button is clicked. Each data row's Tag carries the type id and name. A cell click copies
' them into _id and _name and, on the "..." column, opens ContextMenuStrip1 at the mouse. The
' create and edit handlers only show a notice, and the menu's Opening handler disables and
' relabels both items.
Imports System.ComponentModel

Public Class frmPipeType


    Private _id As String
    Private _name As String
    ''' <summary>
    ''' Create and edit handlers derive blockAction from this constant.
    ''' </summary>
    Private Const PipeTypeMaintenanceEnabled As Boolean = False

    Private Sub frmPipeType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Column 4 gets no width here, so it takes its share under Fill auto-sizing.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 90
            .Columns(3).Width = 80
            .Columns(5).Width = 90
        End With
    End Sub

    ''' <summary>
    ''' Adds one 28-pixel row with "..." in cell 0 and no Tag, so clicking it clears _id and _name.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim rown As Integer = dgv.Rows.Add
        With dgv.Rows(rown)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeType_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Call Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    ''' <summary>
    ''' Shows the notice and does nothing else.
    ''' </summary>
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        Dim blockAction As Boolean = Not PipeTypeMaintenanceEnabled
        Call M_cd.msg_confirm("ระบบปิดการเพิ่มประเภทสินค้าไว้ก่อน เพื่อป้องกันการแก้ไขโครงสร้างกระบวนการผลิตโดยไม่ตั้งใจ", "แจ้งเตือน")
        Dim act As frmPipeType_create_update

    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Setting Handled stops the Enter character from reaching the text box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_To_DataGridView1()
    End Sub

    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor ' รูป cursor รอ-หมุนๆ

            With Me.DataGridView1
                ' Doubling quotes keeps the text inside the SQL literals, e.g. O'Neil becomes
                ' O''Neil. Empty input gives '%%', and ISNULL on type_short_name makes that true
                ' for every row, so all types are listed.
                Dim txtSafe As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''")
                Dim searchFilter As String = $"(type_code LIKE '%{txtSafe}%' OR ISNULL(type_short_name, '') LIKE '%{txtSafe}%' OR type_name LIKE '%{txtSafe}%' OR type_remark LIKE '%{txtSafe}%')"

                M_cd.Sql = $"SELECT
                    type_id,
                    type_code,
                    ISNULL(type_short_name, N'') AS type_short_name,
                    type_name,
                    type_remark,
                    sort_order,
                    is_active,
                    created_at,
                    updated_at
                    FROM dbo.tbl_pipe_type
                    WHERE {searchFilter}
                    ORDER BY sort_order, type_name"

                ' Rows are cleared only after the query returns, so a failed query leaves the
                ' previous list on screen.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For r As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28
                        ' The (type_id, type_name) tuple is what CellClick reads back into _id and
                        ' _name.
                        .Rows(r).Tag = Tuple.Create(Of String, String)(dt.Rows(r)("type_id").ToString(), dt.Rows(r)("type_name").ToString())

                        ' Cell 1 is a 1-based running number, not a database value.
                        .Rows(r).Cells(1).Value = r + 1
                        .Rows(r).Cells(2).Value = dt.Rows(r)("type_code").ToString()
                        .Rows(r).Cells(3).Value = dt.Rows(r)("type_short_name").ToString()
                        .Rows(r).Cells(4).Value = dt.Rows(r)("type_name").ToString()

                        Dim statusActive As Boolean = False
                        ' A NULL is_active counts as inactive.
                        If Not IsDBNull(dt.Rows(r)("is_active")) Then statusActive = Convert.ToBoolean(dt.Rows(r)("is_active"))

                        If statusActive Then
                            .Rows(r).Cells(5).Value = "เปิดใช้งาน"
                            .Rows(r).Cells(5).Style.BackColor = Color.LightGreen
                        Else
                            .Rows(r).Cells(5).Value = "ปิดใช้งาน"
                            .Rows(r).Cells(5).Style.BackColor = Color.OrangeRed
                        End If

                        .Rows(r).Cells(6).Value = dt.Rows(r)("type_remark").ToString()
                    Next
                Else
                    ' An empty result still leaves one placeholder row in the grid.
                    Call addNew_row(DataGridView1)
                End If
            End With

        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block, so the cursor resets on success and after a caught error.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With Me.DataGridView1
            ' Header clicks report index -1 and are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            Dim row = .Rows(e.RowIndex)
            ' The placeholder row has no Tag, so clicking it clears the selection instead of
            ' keeping an old id.
            If row.Tag IsNot Nothing Then
                Dim tag As Tuple(Of String, String) = CType(row.Tag, Tuple(Of String, String))
                _id = tag.Item1
                _name = tag.Item2
            Else
                _id = Nothing
                _name = Nothing
            End If

            ' The selection is stored for any cell, but the menu opens only for the column headed
            ' "...".
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim iPoint As New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(iPoint)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Like create, this only shows the notice.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Dim blockAction As Boolean = Not PipeTypeMaintenanceEnabled
        Call M_cd.msg_confirm("ระบบปิดการแก้ไขประเภทสินค้าไว้ก่อน เนื่องจากประเภทสินค้าเป็นค่าหลักที่ใช้ควบคุมกระบวนการผลิต", "แจ้งเตือน")
        Dim act As frmPipeType_create_update

        Dim dt As DataTable
        Dim allowEdit As Boolean

    End Sub

    ''' <summary>
    ''' Runs each time the menu opens, so both items are disabled again. The later Text assignments
    ''' replace the label set on the first line.
    ''' </summary>
    Private Sub ContextMenuStripType_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_edit.Text = "2. แก้ไขข้อมูล"
        Dim blockAction As Boolean = Not PipeTypeMaintenanceEnabled
        btn_create.Enabled = False
        btn_edit.Enabled = False
        btn_create.Text = "1. เพิ่มข้อมูล(ข้อมูลระบบ-ปิดไว้)"
        btn_edit.Text = "2. แก้ไขข้อมูล(ข้อมูลระบบ-ปิดไว้)"
        Dim allowCreate, allowEditItem As Boolean
    End Sub
End Class
