' A division list screen: each form activation, unless the previous load failed, runs
' Search_Data_To_DataGridView1, which queries up to 100 matching rows of dbo.tbl_division and
' fills DataGridView1. Each row's Tag holds a tuple of (division_id, division_name). Clicking a
' cell copies that tuple into the form's division_id and division_name fields, which the edit
' button later uses to reload the record. Queries are handed over through the Sql variable, which
' is always set just before the argument-less cmd_excuteTeDataTable call.
Imports System.ComponentModel

Public Class frm_division_list
    Dim division_id, division_name As String
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_division_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btn_delete.Visible = False

        M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .EnableHeadersVisualStyles = False

            ' Column 1 receives the 1-based row number in the search, and column 0 gets "..." in
            ' the placeholder row.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            ' Set SortMode to NotSortable for all columns
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub
    Private Sub frm_categories_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The flag is set before the search, and only a successful search clears it. A failed load
        ' therefore stops later activations from querying again and repeating the error message.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data_To_DataGridView1()
    End Sub


    ''' <summary>
    ''' Used when a search returns no rows. The added row has no Tag, so clicking it clears the
    ''' selected division.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        ' Add a new row then set button text for columns
        Dim i As Integer = dgv.Rows.Add()
        With dgv.Rows(i)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    Private Sub txt_search_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    ''' <summary>
    ''' Each key release passes M_gn.StartDelayedAction the fixed key "frm_division_list_search",
    ''' the value 1500 and a lambda that reruns the search.
    ''' </summary>
    Private Sub txt_search_cate_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_search.KeyUp
        M_gn.StartDelayedAction("frm_division_list_search", 1500,
            Sub()
                Search_Data_To_DataGridView1()
            End Sub)
    End Sub

    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                Dim keyword As String = M_gn.GetSearchText(txt_search, "ค้นหา")
                ' Doubling single quotes keeps the keyword inside the SQL string literal; for
                ' example, O'Neil becomes O''Neil. If() turns a Nothing keyword into an empty
                ' string first.
                Dim safeKeyword As String = If(keyword, "").Replace("'", "''")
                Dim whereClause As String = $"(description Like '%{safeKeyword}%' OR division_name Like '%{safeKeyword}%')"

                Sql = $" 
                SELECT TOP(100)
	                division_id, 
	                division_name, 
	                description
                FROM  dbo.tbl_division
                WHERE {whereClause}
                ORDER BY division_name;"

                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The grid is cleared before refilling, so grid row r lines up with DataTable row
                ' r in the loop below.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For r As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28
                        ' The tuple (division_id, division_name) is what CellClick reads back.
                        ' Only the name and description are shown in cells.
                        .Rows(r).Tag = Tuple.Create(Of String, String)(dt.Rows(r)("division_id").ToString(), dt.Rows(r)("division_name").ToString())
                        .Rows(r).Cells(1).Value = r + 1
                        .Rows(r).Cells(2).Value = dt.Rows(r)("division_name").ToString()
                        .Rows(r).Cells(3).Value = dt.Rows(r)("description").ToString()
                    Next
                Else
                    addNew_row(DataGridView1)
                End If
            End With
            ' Success re-arms the Activated handler, so the next activation reloads the list.
            LoadErrorShown = False
        Catch ex As Exception
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after both success and failure, because the Catch does not rethrow.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks report a RowIndex of -1, and row-header clicks report a ColumnIndex of
            ' -1.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            Dim row As DataGridViewRow = .Rows(e.RowIndex)
            ' Rows without a Tag, such as the "..." placeholder row, reset the selection to
            ' Nothing.
            If row.Tag IsNot Nothing Then
                Dim info = CType(row.Tag, Tuple(Of String, String))
                division_id = info.Item1
                division_name = info.Item2
            Else
                division_id = Nothing
                division_name = Nothing
            End If
            ' The selection fields are updated on any cell click, but the menu only opens for the
            ' column whose header text is "...".
            If .Columns(e.ColumnIndex).HeaderText = "..." Then

                Dim Location_show As New Point(MousePosition.X, MousePosition.Y) 'บรรทัดนี้เป็นพิกัดของ MOUSE
                ContextMenuStrip1.Show(Location_show)

            End If
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs)
        btn_create.Enabled = True
        btn_edit.Enabled = False
        btn_delete.Enabled = False

        If Not String.IsNullOrEmpty(division_id) Then
            btn_edit.Enabled = True
            btn_delete.Enabled = True

        Else
            btn_edit.Enabled = False
            btn_delete.Enabled = False

        End If
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frm_division_create
            ' The shared frm_division_create instance is cleared before being shown for a new
            ' entry.
            .Clear_TextBox()
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Cursor.Current = Cursors.WaitCursor

        With frm_division_create
            ' The id is re-read from the database rather than taken from the grid, and its quotes
            ' are escaped the same way as the search keyword.
            Dim safeId As String = If(division_id, "").Replace("'", "''")
            Sql = $"
            SELECT
	            division_id, 
	            division_name, 
	            description
            FROM  dbo.tbl_division
            Where division_id='{safeId}'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows.Count > 0 Then

                .division_id = dt.Rows(0)("division_id").ToString()
                .txt_division_name.Text = dt.Rows(0)("division_name").ToString()
                .txt_division_description.Text = dt.Rows(0)("description").ToString()

                ' The confirm button is relabelled and coloured red before the dialog opens on the
                ' loaded record.
                .btn_Confirm.Text = "แก้ไขข้อมูล"
                .btn_Confirm.ForeColor = System.Drawing.Color.Red


                .ShowDialog()
            Else
                msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End With
    End Sub

End Class
