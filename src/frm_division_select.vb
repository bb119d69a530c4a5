''' <summary>
''' A picker window that lists up to 100 divisions from dbo.tbl_division, filtered by a search box,
''' and passes the chosen division back to one of two calling forms. Load styles the grid and runs
''' the first search, and key releases in the box schedule a delayed re-search. Each grid row keeps
''' its id and name in its Tag. A click copies them into the two private fields, and a click in the
''' select column writes those fields to the form picked by the title label's text.
''' </summary>
Public Class frm_division_select

    Private division_id As String
    Private division_name As String

    Private Sub frm_division_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The placeholder string here must match the one tested in txt_search_Enter, or focusing
        ' the box will not clear it.
        M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            .EnableHeadersVisualStyles = False

            ' Column 0 stays hidden and is never filled; the id travels in the row Tag instead,
            ' while cells 1 to 3 hold the number, name and description.
            .Columns(0).Visible = False
            .Columns(1).Width = 50
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

        ' Load
        Search_Data_To_DataGridView1()

    End Sub

    Private Sub txt_search_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    Private Sub txt_search_cate_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_search.KeyUp
        ' Key releases do not query directly but hand the search to StartDelayedAction under a
        ' fixed key with a 1500 ms delay.
        M_gn.StartDelayedAction("frm_division_select_search", 1500, Sub()
                                                                       Search_Data_To_DataGridView1()
                                                                   End Sub)
    End Sub

    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                Dim searchText As String = M_gn.GetSearchText(txt_search, "ค้นหา")
                ' Doubling quotes keeps a typed apostrophe inside the SQL literal, so O'Neil
                ' becomes O''Neil; a null result becomes empty, giving '%%', which matches every
                ' row.
                searchText = If(searchText, "").Replace("'", "''")
                Dim searchCriteria As String = $"(description Like '%{searchText}%' OR division_name Like '%{searchText}%')"

                M_cd.Sql = $" 
                SELECT TOP(100)
	                division_id, 
	                division_name, 
	                description
                FROM  dbo.tbl_division
                WHERE {searchCriteria}
                ORDER BY division_name;"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                ' The grid must be empty before refilling, because the loop addresses new rows by
                ' the same index i as the data rows.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' CellClick casts this back to exactly Tuple(Of String, String), so
                        ' changing its type here breaks selection.
                        .Rows(i).Tag =
                            Tuple.Create(dt.Rows(i)("division_id").ToString, dt.Rows(i)("division_name").ToString)

                        ' Shows a 1-based counter, so the third row reads 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("division_name").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("description").ToString

                    Next
                End If

            End With
        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after the Try on both the success and error paths.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Negative indices come from header clicks and are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim marker As Tuple(Of String, String) = CType(row.Tag, Tuple(Of String, String))
                    division_id = marker.Item1
                    division_name = marker.Item2
                Else
                    division_id = Nothing
                    division_name = Nothing
                End If
                'SELECT
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    ' If the title matches neither text, nothing is written and the window stays
                    ' open.
                    If Lbl_Title.Text = "เลือกฝ่าย/แผนก-ขอซื้อ" Then
                        With frm_PR_Create_bill
                            ' CInt turns a Nothing id into 0, so a row without a Tag keeps the
                            ' window open.
                            .division_id = CInt(division_id)
                            .txt_division_name.Text = division_name

                            If .division_id <> 0 Then
                                Me.Close()
                            End If
                        End With
                    End If
                    If Lbl_Title.Text = "เลือกฝ่าย/แผนก-ชำระเงินสด" Then
                        With frm_cash_create
                            .division_id = division_id
                            .txt_division_name.Text = division_name

                            ' This form stores the id as a string, so it is converted with CDbl
                            ' only for the zero check.
                            If CDbl(.division_id) <> 0 Then
                                Me.Close()
                            End If
                        End With
                    End If

                End If

            End If

        End With
    End Sub
End Class
