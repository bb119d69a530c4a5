''' <summary>
''' Lists products from tb_Product in a read-only grid and hands the one the user picks to
''' frm_sale_deposit.get_product, then closes. On Load, the grid is configured, the category combo
''' is filled and an unfiltered search runs. Later searches rebuild the grid from the search box and
''' category combo. Each row carries its product ID in its Tag as an ItemRowInfo. Clicking the
''' button column or double-clicking any cell reads that Tag to choose the product.
''' </summary>
Public Class frm_sale_deposit_item_select

    ''' <summary>
    ''' Kept in each row's Tag, so selection reads the product ID without depending on which cells
    ''' the grid shows.
    ''' </summary>
    Private Class ItemRowInfo

        Public Property ProductID As String = ""

    End Class

    Private Sub SetupDataGridView()
        With DataGridView1
            .Rows.Clear()
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .ReadOnly = True
            .AllowUserToOrderColumns = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Columns come from the designer because AutoGenerateColumns is False; making every
            ' one unsortable keeps rows in the query's order, matching the row numbers in Column0.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
                col.ReadOnly = True
            Next
        End With
    End Sub

    ''' <summary>
    ''' Blank input or the combo's first entry both mean no category filter, e.g. "   " trims to ""
    ''' and returns True.
    ''' </summary>
    Private Function IsAllFilterText(ByVal value As String) As Boolean
        Dim txt As String = value.Trim()
        Return txt = "" OrElse txt = "ทั้งหมด"
    End Function

    ''' <summary>
    ''' Only a button column counts as the select column; indexes outside the column range, such as
    ''' -1 from a row-header click, return False.
    ''' </summary>
    Private Function IsSelectColumn(ByVal columnIndex As Integer) As Boolean
        If columnIndex < 0 OrElse columnIndex >= DataGridView1.Columns.Count Then
            Return False
        End If
        Dim col As DataGridViewColumn = DataGridView1.Columns(columnIndex)
        Return TypeOf col Is DataGridViewButtonColumn
    End Function

    Private Sub frm_sale_deposit_item_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetupDataGridView()
        LoadCategories()
        Search_data_To_DataGridView1()
    End Sub

    Private Sub LoadCategories()
        ' DISTINCT plus the ISNULL test keeps duplicates, NULL and empty group names out of the
        ' combo.
        M_cn.Sql = "SELECT DISTINCT Prd_Grp_Name FROM dbo.tb_Product WHERE ISNULL(Prd_Grp_Name, N'') <> N'' ORDER BY Prd_Grp_Name"
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()

        combo_category.Items.Clear()
        ' This first entry is the no-filter marker IsAllFilterText recognises; setting Text to it
        ' afterwards makes the first search unfiltered.
        combo_category.Items.Add("ทั้งหมด")

        For Each dr As DataRow In dt.Rows
            Dim value As String = dr("Prd_Grp_Name").ToString()
            combo_category.Items.Add(value)
        Next

        combo_category.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Returns the first listed name that exists in the grid, or Nothing if none does, so callers
    ''' may pass alternative column names.
    ''' </summary>
    Private Function FindGridColumn(ByVal columnNames() As String) As DataGridViewColumn
        For Each colName As String In columnNames
            If DataGridView1.Columns.Contains(colName) Then
                Return DataGridView1.Columns(colName)
            End If
        Next
        Return Nothing
    End Function

    Private Function FindGridCell(ByVal row As DataGridViewRow, ByVal columnNames() As String) As DataGridViewCell
        Dim col As DataGridViewColumn = FindGridColumn(columnNames)
        If col Is Nothing Then Return Nothing
        Return row.Cells(col.Index)
    End Function

    ''' <summary>
    ''' A missing column is skipped silently, so a renamed designer column just leaves its cells
    ''' empty.
    ''' </summary>
    Private Sub SetCellValue(ByVal row As DataGridViewRow, ByVal columnNames() As String, ByVal value As Object)
        Dim cell As DataGridViewCell = FindGridCell(row, columnNames)
        If cell Is Nothing Then Exit Sub
        cell.Value = value
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Private Sub txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking Enter handled stops the key from reaching the textbox as a character.
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        ' Only user-driven changes search; changes made in code while the combo lacks focus, such
        ' as during Load, do not trigger a second query.
        If combo_category.Focused Then
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim strWhere As String = "1=1"
            ' Doubling quotes keeps the text inside the SQL string literal, e.g. O'Neil becomes
            ' O''Neil.
            Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")

            If searchText <> "" Then
                strWhere &= "
                    AND (
                        Prd_ID LIKE N'%" & searchText & "%'
                        OR prd.Prd_Name LIKE N'%" & searchText & "%'
                        OR prd.Prd_Grp_Name LIKE N'%" & searchText & "%'
                    )"
            End If

            If combo_category.Text.Trim() <> "" AndAlso Not IsAllFilterText(combo_category.Text) Then
                strWhere &= " AND Prd_Grp_Name = N'" & combo_category.Text.Replace("'", "''") & "'"
            End If

            M_cn.Sql = "
             SELECT  
                Prd_ID, 
                Prd_Name, 
                Prd_Sale, 
                Prd_Grp_Name, 
                Prd_Unit, 
                Prd_Cos
                FROM   dbo.tb_Product AS prd
             WHERE " & strWhere & "
                ORDER BY Prd_Grp_Name, Prd_Name
            "

            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()

            ' Rows are cleared only after the query returns, so a failed query leaves the previous
            ' list on screen.
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                ' Row numbers are 1-based: DataTable row 0 is shown as 1.
                AddGridRow(dt.Rows(i), i + 1)
            Next

        Catch ex As Exception
            M_cn.msg_confirm("แสดงรายการสินค้าปรับสต็อกผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            ' Runs on success and on error, so the wait cursor never stays on.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub AddGridRow(ByVal dr As DataRow, ByVal rowNo As Integer)
        Dim newRowIndex As Integer = DataGridView1.Rows.Add()

        With DataGridView1.Rows(newRowIndex)
            .Height = 28
            .Tag = New ItemRowInfo() With {
            .ProductID = dr("Prd_ID").ToString()
        }

            SetCellValue(DataGridView1.Rows(newRowIndex), {"Column0"}, rowNo)
            SetCellValue(DataGridView1.Rows(newRowIndex), {"Column1"}, dr("Prd_Grp_Name").ToString())
            SetCellValue(DataGridView1.Rows(newRowIndex), {"Column2"}, dr("Prd_ID").ToString())
            SetCellValue(DataGridView1.Rows(newRowIndex), {"Column3"}, dr("Prd_Name").ToString())
            ' This text is the caption of the select button; clicks on it are recognised by column
            ' type in IsSelectColumn, not by this value.
            SetCellValue(DataGridView1.Rows(newRowIndex), {"Column4"}, "เลือก")
        End With

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If IsSelectColumn(e.ColumnIndex) Then
            SelectCurrentRow(e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        SelectCurrentRow(e.RowIndex)
    End Sub

    Private Sub SelectCurrentRow(ByVal rowIndex As Integer)
        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Exit Sub

        ' Rows without an ItemRowInfo Tag or with a blank ID are ignored, and the form stays open.
        Dim info As ItemRowInfo = TryCast(DataGridView1.Rows(rowIndex).Tag, ItemRowInfo)
        If info Is Nothing Then Exit Sub
        If String.IsNullOrWhiteSpace(info.ProductID) Then Exit Sub

        ' The product is handed over before Close, so the deposit form receives it even though
        ' this form is then disposed.
        frm_sale_deposit.get_product(info.ProductID)

        Me.Close()

    End Sub


End Class
