''' <summary>
''' Lets the user pick a product and copy its details into frmPipeProduct_create_update. On load it
''' fills the group combo with distinct product groups plus an "all" entry, then lists matching
''' products in the grid. Every query is passed through the shared Sql variable, which is assigned
''' just before each cmd_ call. Each grid row carries its product id and name in its Tag. A click in
''' the "เลือก" column reloads that product by id, writes its fields into the other form, and closes
''' this one.
''' </summary>
Public Class frmPipeProduct_search_prd_AddTo_pipe
    ''' <summary>
    ''' _id and _name are overwritten on every grid cell click, from the clicked row's Tag, or set
    ''' to Nothing when the row has no Tag.
    ''' </summary>
    Private _id As String
    Private _name As String

    Private Sub frmPipeProduct_search_prd_AddTo_pipe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .Columns(0).Width = 40
        End With

        'group รายการตัวเลือก
        Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
        ' Sql is assigned right before this call because the call takes no query argument.
        cmd_excuteComboBoxAndListBox(Combo_group_name)
        ' The "all" entry is added after the loaded groups, so it is listed last;
        ' Get_Data_To_GridView1 skips the group filter when it is selected.
        Combo_group_name.Items.Add("ทั้งหมด")
        Combo_group_name.Text = "ทั้งหมด"

        ' On first load the search box is empty, so the grid shows up to 100 products from all
        ' groups.
        If txt_search.Text = "" Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_name.SelectedIndexChanged
        ' The ContainsFocus check reacts only to the user's choice, not to the Text assignment
        ' made during Load, which would otherwise run a second query.
        If Combo_group_name.ContainsFocus = True Then
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Marking the key handled stops the textbox from processing the Enter character
            ' further.
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                'ค้นหา
                Dim searchText As String = real_escape_string(txt_search.Text)
                ' Each term matches anywhere in the value; for "PVC", a row matches when code,
                ' name or size contains PVC.
                Dim whereClause As String = $"(product_code Like '%{searchText}%' OR product_name Like '%{searchText}%' OR product_size Like '%{searchText}%')"

                'ถ้าเราเลือกดูทั้งหมดเพื่อค้นหา
                If Combo_group_name.Text <> "ทั้งหมด" Then
                    whereClause += $" AND product_group = '{real_escape_string(Combo_group_name.Text)}'"
                End If

                ' TOP(100) caps the result, so broad searches show only the first 100 rows by
                ' group, then name.
                Sql = $"select TOP(100) * from tbl_product WHERE {whereClause} Order By product_group,product_name"
                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' The grid is cleared first, so a query with no matches leaves it empty.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()

                        .Rows(i).Height = 28
                        ' The Tag keeps id and name so the click handler need not read visible
                        ' cells.
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("product_id").ToString(), dt.Rows(i)("product_name").ToString())

                        ' Column 0 is a 1-based row number, so the third row shows 3.
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("product_group").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i)("product_code").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("product_name").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("product_size").ToString
                        .Rows(i).Cells(5).Value = FormatQuantity(dt.Rows(i)("product_weight_kg"))
                        .Rows(i).Cells(6).Value = dt.Rows(i)("product_grade").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i)("product_unit").ToString
                    Next
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after the Try block, so the cursor is restored even when the query fails.
        Cursor.Current = Cursors.Default
    End Sub
    Private Function FormatQuantity(value As Object) As String
        ' DBNull and zero both give "0.00"; 1234.5 gives "1,234.50".
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00"
        Else
            Return CDbl(value).ToString("#,##0.00")
        End If
    End Function
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks arrive with RowIndex -1 and are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)

                ' ดึง (ID, Name) ใหม่
                If row.Tag IsNot Nothing Then
                    Dim info = CType(row.Tag, Tuple(Of String, String))
                    _id = info.Item1
                    _name = info.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                ' ปุ่ม เลือก
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    With frmPipeProduct_create_update
                        ' The product is reread from tbl_product by id, and the first returned row
                        ' fills the target form.
                        Sql = String.Format("SELECT * FROM tbl_product Where product_id='" + real_escape_string(_id) + "'")
                        Dim dt = cmd_excuteTeDataTable()

                        .txt_name.Text = dt.Rows(0)("product_name").ToString
                        .txt_size.Text = dt.Rows(0)("product_size").ToString
                        .txt_weight_std.Text = dt.Rows(0)("product_weight_kg").ToString
                        .txt_grade.Text = dt.Rows(0)("product_grade").ToString
                        .txt_unit.Text = dt.Rows(0)("product_unit").ToString
                    End With

                    Me.Close()
                End If
            End If
        End With
    End Sub

End Class
