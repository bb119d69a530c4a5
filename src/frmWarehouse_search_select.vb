' A warehouse picker: it lists active warehouses in DataGridView1 and hands the chosen one to
' frmPipelocation_create_update. Load styles the grid and fills it at once, and Enter in
' txt_search or the search button refills it with the same query. Each grid row carries its
' warehouse id and name in its Tag, and a cell click copies them into _id and _name. A click in
' the selection column looks the warehouse up again by id, writes it into the target form and
' closes this dialog.
Imports DevExpress.Utils.HtmlFormatting
Imports DevExpress.Utils.Extensions.Base
Imports DevExpress.Utils.Paint
Public Class frmWarehouse_search_select
    Private Sub frmWarehouse_search_select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns are set by index, so the grid must already have at least five columns when
            ' the form loads.
            .Columns(0).Width = 50
            .Columns(1).Width = 90
            .Columns(4).Width = 60
        End With
        ' With an empty search box the pattern becomes LIKE '%%', so the first fill shows every
        ' active warehouse.
        Call Search_data_To_DataGridView1()
    End Sub

#Region "DEFINE"
    Private _id As String
    Private _name As String
#End Region

#Region "FUNCTION,SUB"

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled keeps the Enter character from being processed further in
            ' the text box.
            e.Handled = True
            Call Search_data_To_DataGridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_To_DataGridView1()
    End Sub
    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor ' ให้แสดงรูปนาฬิกาทราย
            With DataGridView1
                ' Single quotes are doubled so the text stays inside the SQL literal, e.g. O'Neil
                ' becomes O''Neil.
                Dim Str_Search As String = Replace(M_gn.CleanTextinput(txt_search.Text), "'", "''")
                ' The parentheses keep this OR apart from the later AND is_active=1 condition.
                Dim Search As String = "(warehouse_code LIKE '%" & Str_Search & "%' OR warehouse_name LIKE '%" & Str_Search & "%')"

                M_cd.Sql = String.Format("SELECT 
                    warehouse_id, 
                    warehouse_code, 
                    warehouse_name, 
                    warehouse_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_warehouse
                    WHERE {0} 
                    AND is_active=1
                    ORDER BY warehouse_name
                     ", Search)
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' Old rows are cleared first, so a search with no matches leaves the grid empty.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For L As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(L).Height = 28
                        ' The Tag keeps the id and name apart from the visible cells, and the
                        ' cell-click handler reads them back from here.
                        .Rows(L).Tag = Tuple.Create(
                        dt.Rows(L)("warehouse_id").ToString(),   ' Item1
                        dt.Rows(L)("warehouse_name").ToString()  ' Item2
                    )
                        ' Running number counts from 1, so the third row shows 3.
                        .Rows(L).Cells(0).Value = L + 1
                        .Rows(L).Cells(1).Value = dt.Rows(L)("warehouse_code").ToString()
                        .Rows(L).Cells(2).Value = dt.Rows(L)("warehouse_name").ToString()
                        .Rows(L).Cells(3).Value = dt.Rows(L)("warehouse_remark").ToString()
                    Next
                End If
            End With

        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block, so the cursor is reset after a failed search too.
        Cursor.Current = Cursors.Default ' ให้แสดงรูป
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks have row index -1 and are ignored here.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)

                Dim key = CType(row.Tag, Tuple(Of String, String))
                ' A row without a Tuple tag clears _id and _name.
                If key IsNot Nothing Then
                    _id = key.Item1
                    _name = key.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                ' Other columns only update the stored id and name and leave the dialog open.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    With frmPipelocation_create_update

                        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_warehouse Where warehouse_id='" & Replace(_id, "'", "''") & "'")
                        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                        ' If the warehouse is no longer found, the handler returns without filling
                        ' the target form or closing.
                        If dt.Rows.Count = 0 Then Exit Sub
                        .WarehouseID = CInt(dt.Rows(0)("warehouse_id").ToString())
                        .txt_code_wh.Text = dt.Rows(0)("warehouse_code").ToString()
                        .txt_name_wh.Text = dt.Rows(0)("warehouse_name").ToString()
                    End With
                    Me.Close()
                End If

            End If
        End With
    End Sub

#End Region

End Class
