''' <summary>
''' Lets the user search processed raw materials and copy one into the order form's grid. Typing
''' Enter, clicking search or re-activating the form runs Get_Data_To_GridView1, which fills
''' DataGridView1 with up to 100 matches. A double-click on any cell, or a click in the select
''' column, stores the row's id in processed_id and calls material_select. That method re-reads the
''' record, appends it to frm_material_order.DataGridView1 unless the id is already there, refreshes
''' that form's totals and closes this form. loading_grid blocks the Activated handler from
''' reloading while a load is still running.
''' </summary>
Public Class frm_material_raw_processed_select
    Dim processed_id As String
    Dim loading_grid As Boolean = False
    Private Sub frm_material_raw_processed_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 holds the processed_id that the click handlers read back, so hiding it
            ' keeps the key in the row without showing it.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(3).Visible = False
            .Columns(9).Width = 90
        End With
    End Sub
    ''' <summary>
    ''' A right-click does not move the current cell by default, so the row under the pointer is
    ''' made current and selected by hand before any context action reads it.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo
            hti = Me.DataGridView1.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                Me.DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs each time the form gains focus, so the list is re-queried after returning from another
    ''' window.
    ''' </summary>
    Private Sub frm_material_raw_select_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown while the grid loads re-activates the form; that activation
        ' does not reload.
        If loading_grid Then Exit Sub
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled keeps the key from reaching the text box, and the
        ' search runs instead.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        ' Set before the query so that an error message shown in the Catch block cannot trigger a
        ' nested reload through Activated.
        loading_grid = True
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim sql_search As String
                ' The search text is escaped and then placed inside each LIKE pattern, so one term
                ' is matched as a substring across seven columns; an empty box gives '%%', which
                ' matches any non-null value.
                Dim str As String = M_gn.real_escape_string(Txt_Search.Text)
                sql_search = "(processed_code Like '%" & str & "%'
                    OR processed_name Like '%" & str & "%'
                    OR processed_spec Like '%" & str & "%'
                    OR processed_size Like '%" & str & "%'
                    OR processed_width_mm Like '%" & str & "%'
                    OR processed_thickness_mm Like '%" & str & "%'
                    OR processed_remark Like '%" & str & "%')"
                ' TOP(100) caps the grid at 100 rows whatever the filter matches.
                M_cd.Sql = String.Format("select TOP(100) * from tbl_material_raw_processed
                    WHERE {0}", sql_search)
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Clearing first makes each Rows.Add append at index i, so Rows(i) in the loop is
                ' always the row just added.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = dt.Rows(i)("processed_id").ToString
                        ' Cell 1 is a 1-based display number, not a database value.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("processed_store").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("processed_code").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("processed_name").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i)("processed_spec").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i)("processed_size").ToString
                        ' CDbl fails on a null column, which jumps to the Catch and leaves the
                        ' grid filled only up to that row. Width is rounded to a whole number with
                        ' group separators, so 1234.5 shows as 1,235.
                        .Rows(i).Cells(7).Value = CDbl(dt.Rows(i)("processed_width_mm")).ToString("#,##0")
                        ' Thickness keeps up to three decimals and drops trailing zeros, so 0.80
                        ' shows as 0.8.
                        .Rows(i).Cells(8).Value = CDbl(dt.Rows(i)("processed_thickness_mm")).ToString("#,##0.###")
                        .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("processed_weight_kg")).ToString("#,##0")
                        .Rows(i).Cells(10).Value = dt.Rows(i)("processed_remark").ToString
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                    Next
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" + ex.Message, "แจ้งเตือน")
        End Try
        ' Cleared after the Try, so it is reset whether the load succeeded or failed.
        loading_grid = False
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Negative indexes mean a header click, which has no data row behind it.
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With DataGridView1
                    Dim col As Integer = .Rows.Count
                    processed_id = ""
                    ' If the hidden cell is empty, the value is Nothing. VB string comparison
                    ' treats Nothing as equal to "", so the test below skips it.
                    processed_id = .Rows(e.RowIndex).Cells(0).Value
                    Dim header = .Columns(e.ColumnIndex).HeaderText
                    ' A single click adds the item only in the column whose header text matches
                    ' this literal; a click anywhere else just records the id.
                    If header = "เลือก" Then
                        If processed_id <> "" Then
                            material_select()
                        End If
                    End If
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' A double-click adds the item from any column, with no header check.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With DataGridView1
                    Dim col As Integer = .Rows.Count
                    processed_id = ""
                    processed_id = .Rows(e.RowIndex).Cells(0).Value
                    If processed_id <> "" Then
                        material_select()
                    End If
                End With
            End If
        End If
    End Sub
    Private Sub material_select()
        Try
            With frm_material_order
                With .DataGridView1
                    ' The row is re-read by id instead of copied from the grid, so the raw
                    ' unformatted values are used. If no row is found, Rows(0) throws and the
                    ' Catch shows the error.
                    M_cd.Sql = String.Format("SELECT * FROM tbl_material_raw_processed WHERE processed_id='{0}'", M_gn.real_escape_string(processed_id))
                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                    Dim processed_code As String = dt.Rows(0)("processed_code").ToString
                    Dim processed_name As String = dt.Rows(0)("processed_name").ToString
                    Dim processed_spec As String = dt.Rows(0)("processed_spec").ToString
                    Dim processed_size As String = dt.Rows(0)("processed_size").ToString
                    Dim processed_width_mm As String = dt.Rows(0)("processed_width_mm").ToString
                    Dim processed_remark As String = dt.Rows(0)("processed_remark").ToString
                    Dim processed_store As String = dt.Rows(0)("processed_store").ToString
                    Dim processed_weight_kg As String = dt.Rows(0)("processed_weight_kg").ToString
                    Dim i, k As Integer
                    ' Runs backwards so that RemoveAt does not shift the indexes still to be
                    ' visited. It drops order rows whose id cell (column 1 on that form) is blank.
                    For i = .Rows.Count - 1 To 0 Step -1
                        Dim u72_units_id As Object = .Rows(i).Cells(1).Value
                        If IsDBNull(u72_units_id) = True OrElse
                        Convert.ToString(u72_units_id) = "" Then
                            .Rows.RemoveAt(i)
                        End If
                    Next
                    For i = 0 To .Rows.Count - 1
                        ' A duplicate id shows a warning and exits while this form stays open, so
                        ' the user can pick another item.
                        If .Rows(i).Cells(1).Value = processed_id Then
                            M_cd.msg_confirm("รายการนี้คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    Next
                    ' Rows.Add returns the new index, which is used below for every cell. i + 1
                    ' becomes that row's display number.
                    i = .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(1).Value = processed_id
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = processed_code
                    .Rows(i).Cells(4).Value = processed_name
                    .Rows(i).Cells(5).Value = processed_spec
                    .Rows(i).Cells(6).Value = processed_size
                    .Rows(i).Cells(7).Value = processed_width_mm
                    .Rows(i).Cells(8).Value = processed_remark
                    ' Each added row gets its own combo cell listing the fixed store names, preset
                    ' to the record's store.
                    Dim dc As New DataGridViewComboBoxCell
                    dc.FlatStyle = FlatStyle.System
                    dc.Items.AddRange("Slit", "TM2", "TM3", "TM4", "TM5")
                    dc.Value = processed_store
                    .Item(9, i) = dc
                    ' The new line starts with a quantity of "1" and "0.00" in column 12; the raw
                    ' weight_kg text goes into column 11.
                    .Rows(i).Cells(10).Value = "1"
                    .Rows(i).Cells(11).Value = processed_weight_kg
                    .Rows(i).Cells(12).Value = "0.00"
                    .Rows(i).Cells(12).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(2).Style.BackColor = Color.WhiteSmoke
                    .Rows(i).Cells(3).Style.BackColor = Color.WhiteSmoke
                    .Rows(i).Cells(4).Style.BackColor = Color.WhiteSmoke
                    .Rows(i).Cells(5).Style.BackColor = Color.WhiteSmoke
                    .Rows(i).Cells(6).Style.BackColor = Color.WhiteSmoke
                    .Rows(i).Cells(7).Style.BackColor = Color.WhiteSmoke

                End With
                ' Recomputes the order form's totals after the row is added. It is skipped on the
                ' duplicate path because that path exits first.
                .Sum_total_DataGridView()
            End With
            ' Closes only after a successful add; on an error the form stays open behind the
            ' message.
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " + ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
