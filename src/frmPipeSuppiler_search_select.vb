''' <summary>
''' A supplier picker dialog that lists active pipe suppliers matching the search box and hands the
''' chosen supplier id to a calling form. The search runs on load, on Enter in the search box and on
''' the search button, and each refill stores the id and name in the row's Tag. Clicking a cell in
''' the column headed "เลือก" reads that Tag and calls get_data_supplier on one of three forms
''' picked by FormMode, then closes. Callers must set FormMode before showing it; any other value
''' closes the dialog without passing data.
''' </summary>
Public Class frmPipeSuppiler_search_select
    ''' <summary>
    ''' Compared by exact text against three caller names in the cell click handler; the empty
    ''' default matches none of them.
    ''' </summary>
    Friend FormMode As String = ""
    ''' <summary>
    ''' Filled from the clicked row's Tag, or set to Nothing when that row has no Tag.
    ''' </summary>
    Private _id, _name As String

    Private Sub frmPipeSuppiler_search_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' These indexes assume the grid already defines at least five columns; the search
            ' fills only columns 0 to 3.
            .Columns(0).Width = 50
            .Columns(1).Width = 90
            .Columns(4).Width = 60
        End With
        ' With an empty box each pattern becomes '%%', which matches any non-null value, so every
        ' active supplier is listed on open.
        Search_data_To_DataGridView1()
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frmPipeSuppiler_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the key from reaching the text box.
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
                ' Doubling single quotes keeps the input inside the SQL literal, so a'b becomes
                ' a''b. The characters % and _ typed by the user still act as LIKE wildcards.
                Dim SearchString As String = CleanTextinput(txt_search.Text).Replace("'", "''")
                Dim filter As String = $"(supplier_code LIKE '%{SearchString}%' OR supplier_short_name LIKE '%{SearchString}%' OR supplier_name LIKE '%{SearchString}%')"


                ' The statement goes into sql before cmd_excuteTeDataTable is called with no
                ' arguments, so these two steps must stay in this order.
                sql = String.Format("SELECT 
                    supplier_id, 
                    supplier_code, 
                    ISNULL(supplier_short_name, N'') AS supplier_short_name,
                    supplier_name, 
                    supplier_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_supplier
                    WHERE {0}
                    AND is_active=1
                    ORDER BY supplier_name
                     ", filter)
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The grid is emptied first, so new row i lines up with data row i.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows.Item(i).Height = 28
                        ' The (id, name) pair is what the click handler reads; the hidden id never
                        ' appears in a visible cell.
                        .Rows(i).Tag = Tuple.Create(
                            dt.Rows(i)("supplier_id").ToString(),
                            dt.Rows(i)("supplier_name").ToString())
                        .Rows(i).Cells(0).Value = i + 1          '//ลำดับ                
                        .Rows(i).Cells(1).Value = dt.Rows(i)("supplier_code").ToString '//รหัส
                        .Rows(i).Cells(2).Value = dt.Rows(i)("supplier_name").ToString '//ผู้จำหน่าย
                        .Rows(i).Cells(3).Value = dt.Rows(i)("supplier_remark").ToString '//หมายเหตุ
                    Next i
                End If
            End With
        Catch ex As Exception
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block so the cursor is reset even when the query fails.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks give index -1 and are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim Items = CType(row.Tag, Tuple(Of String, String))
                    _id = Items.Item1
                    _name = Items.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                ' Clicks in other columns only record the row; selection happens only in this
                ' column.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    If FormMode = "frmPipeReceive" Then
                        frmPipeReceive.get_data_supplier(_id)
                    ElseIf FormMode = "frmPipeReceiveList" Then
                        frmPipeReceiveList.get_data_supplier(_id)
                    ElseIf FormMode = "frmPipeReceiveList_item" Then
                        frmPipeReceiveList_item.get_data_supplier(_id)
                    End If
                    Me.Close()
                End If
            End If
        End With
    End Sub

End Class
