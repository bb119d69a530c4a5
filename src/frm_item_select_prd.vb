' Lets the user search raw materials and send one to the item-creation form. The grid loads when
' the form is activated while empty, on Enter in the search box, and after a delayed key release;
' Get_Data_To_GridView1 fills it and keeps material_id in hidden column 0. A click in the column
' headed "เลือก", or a double-click on any cell, stores that id in the material_id field and calls
' material_select. material_select reads the record again, copies four of its values into
' frm_item_create's controls and closes this form. LoadErrorShown is shared by the Activated
' handler and the loader so that a failed load is not retried on every activation.
Imports telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.ReportViewer.Common
Public Class frm_item_select_prd
    Private material_id As String
    Private LoadErrorShown As Boolean = False

    ''' <summary>
    ''' The column indexes must match the designer's columns; the loader writes columns 0 to 11 by
    ''' the same positions.
    ''' </summary>
    Private Sub frm_item_select_prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(4).Width = 200
            .Columns(12).Width = 60
        End With
    End Sub
    ''' <summary>
    ''' Right-click selects the row under the pointer, as a left click would; clicks on headers or
    ''' empty space are ignored because the hit type is not Cell.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown

        If e.Button = MouseButtons.Right Then
            Dim ht As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)

            If ht.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(ht.RowIndex).Cells(ht.ColumnIndex)
                DataGridView1.Rows(ht.RowIndex).Selected = True
            End If
        End If

    End Sub
    Private Sub frm_material_raw_select_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        With DataGridView1
            If .Rows.Count = 0 Then
                ' Skipped while a load runs or after one failed, so closing an error box does not
                ' load again; the next load that succeeds turns it back on.
                If LoadErrorShown Then Exit Sub
                ' A load that succeeds but finds no rows also clears the flag, so the next
                ' activation queries again.
                LoadErrorShown = True
                Get_Data_To_GridView1()
            End If

        End With
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the text box from processing the key itself.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub txt_search_Enter(sender As Object, e As EventArgs) Handles Txt_Search.Enter
        ' Clears the placeholder text on focus so the user types into an empty box.
        If Txt_Search.Text = "ค้นหา" Then
            Txt_Search.Text = ""
            Txt_Search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles Txt_Search.Leave
        ' Whitespace-only input counts as empty and brings the placeholder back.
        If String.IsNullOrWhiteSpace(Txt_Search.Text) Then
            M_gn.SetSearchPlaceholder(Txt_Search, "ค้นหา")
        End If
    End Sub
    Private Sub txt_search_cate_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' Pressing Enter reaches both this handler and KeyPress, so it loads at once and also
        ' schedules a load 1500 ms later.
        M_gn.StartDelayedAction("frm_item_select_search1", 1500, Sub()
                                                                     Get_Data_To_GridView1()
                                                                 End Sub)
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim searchText As String = M_gn.real_escape_string(Txt_Search.Text) ' แนะนำให้ escape ก่อน
                ' Each of the six columns gets the same pattern; typing abc gives material_code
                ' Like '%abc%' OR material_name Like '%abc%' and so on, and empty text gives '%%',
                ' which matches any non-null value.
                Dim fieldsToSearch As String = $"(material_code Like '%{searchText}%'
                    OR material_name Like '%{searchText}%'
                    OR material_spec Like '%{searchText}%'
                    OR material_source Like '%{searchText}%'
                    OR material_supplier Like '%{searchText}%'
                    OR material_size Like '%{searchText}%')"
                M_cd.Sql = $"select * from tbl_material_raw WHERE {fieldsToSearch}"
                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
                ' The grid is cleared only after the query returns, so a failed query leaves the
                ' earlier rows visible.
                .Rows.Clear()

                If DT.Rows.Count > 0 Then
                    For i = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = DT.Rows(i)("material_id").ToString
                        ' Column 1 is a 1-based running number made here, not read from the table.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = DT.Rows(i)("material_code").ToString
                        .Rows(i).Cells(3).Value = DT.Rows(i)("material_name").ToString
                        .Rows(i).Cells(4).Value = DT.Rows(i)("material_spec").ToString
                        .Rows(i).Cells(5).Value = DT.Rows(i)("material_size").ToString
                        ' A width of 1234.5 shows as 1,234.50; a null value makes CDbl throw,
                        ' which stops the loop and leaves only the rows already added.
                        .Rows(i).Cells(6).Value = CDbl(DT.Rows(i)("material_width_mm")).ToString("#,##0.00")
                        .Rows(i).Cells(7).Value = CDbl(DT.Rows(i)("material_weight_kg")).ToString("#,##0.00")
                        .Rows(i).Cells(8).Value = DT.Rows(i)("material_unit").ToString
                        .Rows(i).Cells(9).Value = DT.Rows(i)("material_source").ToString
                        .Rows(i).Cells(10).Value = DT.Rows(i)("material_supplier").ToString
                        .Rows(i).Cells(11).Value = DT.Rows(i)("material_remark").ToString
                    Next
                End If
            End With
            ' Reached only when the whole load succeeded, which allows Activated to load again.
            LoadErrorShown = False
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Outside the Try, so the cursor is restored after both success and failure.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim numRows As Integer = .Rows.Count
                material_id = ""
                ' If the cell is empty, material_id becomes Nothing, which VB treats as equal to
                ' "", so no selection follows.
                material_id = .Rows.Item(e.RowIndex).Cells(0).Value  ' รหัสชื่อสินค้า
                '-----------------------------------------------------------------------------
                ' ถ้าคลิกเลือกใน Column เลือก
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    If material_id <> "" Then
                        material_select()
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' A double-click on any data cell selects the material, without needing the "เลือก" column.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim numRows As Integer = .Rows.Count
                material_id = ""
                material_id = .Rows.Item(e.RowIndex).Cells(0).Value  ' รหัสชื่อสินค้า
                '-----------------------------------------------------------------------------
                If material_id <> "" Then
                    material_select()
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Depends on material_id being set by a click handler first.
    ''' </summary>
    Private Sub material_select()

        Try
            With frm_item_create
                M_cd.Sql = String.Format("select * from tbl_material_raw Where material_id='" & M_gn.real_escape_string(material_id) & "'")
                Dim get_data As DataTable = M_cd.cmd_excuteTeDataTable
                ' If the record no longer exists, Rows(0) throws; the message below is shown and
                ' this form stays open.
                Dim item_code As String = get_data.Rows(0)("material_code").ToString
                ' The item name is taken from material_spec, not material_name.
                Dim item_name As String = get_data.Rows(0)("material_spec").ToString
                Dim item_unit As String = get_data.Rows(0)("material_unit").ToString
                Dim item_description As String = get_data.Rows(0)("material_remark").ToString

                .txt_item_code.Text = item_code
                .txt_item_name.Text = item_name
                .combo_item_unit.Text = item_unit
                .txt_item_description.Text = item_description
                ' Closes only after all four fields are filled, so an exception above leaves the
                ' form open.
                Me.Close()
            End With

        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
