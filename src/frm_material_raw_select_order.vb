' Lists raw-material stock totals per material, coil number and location that match a search text,
' and lets the user pick one of them for the order form. The grid reloads through
' Get_Data_To_GridView1 whenever the form is activated, Enter is pressed in the search box or the
' search button is clicked. A click in the column headed "เลือก", or a double-click on any cell,
' copies the row's hidden material id, location and coil number into form-level fields.
' material_select then uses those fields to query that one stock group again, fills
' frm_material_order with the result and closes this form.
Imports DevExpress.XtraEditors
Public Class frm_material_raw_select_order
    ''' <summary>
    ''' True only while the Activated handler is reloading the grid.
    ''' </summary>
    Dim activating As Boolean = False
    '***************ประกาศตัวแปร****************
    Dim material_id, coil_number, location As String
    ''' <summary>
    ''' Column settings use fixed indexes up to 9, so the grid must already have at least ten
    ''' columns from the designer. Column 0 holds the material id used by the selection handlers and
    ''' stays hidden.
    ''' </summary>
    Private Sub frm_material_raw_select_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Visible = False
            .Columns(1).Width = 50
            .Columns(9).Width = 80
        End With
    End Sub

    ''' <summary>
    ''' Moves the current cell and row selection to the cell under a right click, as a left click
    ''' would. Clicks on headers or on empty grid area change nothing.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub

    Private Sub frm_material_raw_select_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        Call Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds the whole grid from the database, one row per stock group.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim row_count, column_count As Integer
                Dim Serch As String
                ' Txt_Search.Text goes through M_gn.real_escape_string before it is placed inside
                ' the quoted LIKE patterns. An empty box gives '%%', which matches any non-null
                ' field, so every group with a positive balance is listed.
                Dim search_text As String = M_gn.real_escape_string(Txt_Search.Text)
                ' The balance test applies to the summed balance of each group. Groups whose total
                ' is zero or below are hidden even if some single stock records are positive.
                Serch = "(MR.material_code Like '%" + search_text + "%' 
                OR coil_number Like '%" + search_text + "%'
                OR MR.material_name Like '%" + search_text + "%' 
                OR MR.material_spec Like '%" + search_text + "%' 
                OR MR.material_source Like '%" + search_text + "%' 
                OR MR.material_supplier Like '%" + search_text + "%' 
                OR MR.material_size Like '%" + search_text + "%') 
                AND quantity_balance > 0"
                ' The CTE adds up in, out and balance per material_id, coil_number and location.
                ' The join then attaches the descriptive columns from tbl_material_raw.
                M_cd.Sql = String.Format("WITH MST AS (
                        SELECT material_id, coil_number, location, 
                        SUM(quantity_in) AS quantity_in, 
                        SUM(quantity_out) AS quantity_out, 
                        SUM(quantity_balance) AS quantity_balance 
                        FROM tbl_material_stock  
                        GROUP BY material_id, coil_number, location)
                    SELECT * 
                    FROM MST 
                    INNER JOIN tbl_material_raw MR ON MST.material_id = MR.material_id
                    WHERE {0}", Serch)

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                ' Clearing first keeps each new row's index equal to row_count, which the loop
                ' uses to address the row it just added.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    Dim mat_code_old As String = ""
                    Dim change_bg_mat_code = True
                    For row_count = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(row_count).Height = 25
                        .Rows(row_count).Cells(0).Value = dt.Rows(row_count)("material_id").ToString
                        .Rows(row_count).Cells(1).Value = row_count + 1
                        .Rows(row_count).Cells(2).Value = dt.Rows(row_count)("location").ToString
                        .Rows(row_count).Cells(3).Value = dt.Rows(row_count)("coil_number").ToString
                        .Rows(row_count).Cells(4).Value = dt.Rows(row_count)("material_code").ToString
                        .Rows(row_count).Cells(5).Value = dt.Rows(row_count)("material_name").ToString
                        .Rows(row_count).Cells(6).Value = dt.Rows(row_count)("material_spec").ToString
                        .Rows(row_count).Cells(7).Value = dt.Rows(row_count)("material_size").ToString
                        ' The balance is shown as a whole number with thousands separators, for
                        ' example 1234.6 becomes "1,235". NULL balances cannot reach this line
                        ' because the WHERE clause requires a balance above 0.
                        .Rows(row_count).Cells(8).Value = CDbl(dt.Rows(row_count)("quantity_balance")).ToString("#,##0")
                        .Rows(row_count).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(row_count).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(row_count).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(row_count).Cells(8).Style.ForeColor = Color.Blue
                        ' The band colour flips each time the material code changes.
                        ' change_bg_mat_code starts True, so the first row with a non-empty code
                        ' turns it False and is painted White, and later codes alternate
                        ' LightYellow and White. Rows with the same code share one band only when
                        ' they come back from the query next to each other.
                        If dt.Rows(row_count)("material_code").ToString <> mat_code_old Then
                            change_bg_mat_code = Not change_bg_mat_code
                        End If
                        If change_bg_mat_code = True Then
                            .Rows(row_count).DefaultCellStyle.BackColor = Color.LightYellow 'แถบสีเข้ม
                        Else
                            .Rows(row_count).DefaultCellStyle.BackColor = Color.White
                        End If
                        mat_code_old = dt.Rows(row_count)("material_code").ToString
                    Next
                End If
            End With
        Catch ex As Exception
            ' Shows the error with M_cd.msg_confirm. Closing that box can re-activate the form,
            ' which the activating flag keeps from starting a second reload.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message(), "แจ้งเตือน")
        End Try
        ' Placed after the Try block, so the cursor is reset on both success and failure.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Every valid cell click overwrites the three selection fields. Only the column whose header
    ''' text is exactly "เลือก" goes on to select, so renaming that header turns off selection by
    ''' click.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim colName = .Columns(e.ColumnIndex).HeaderText
                Dim rowcount = .Rows.Count
                location = "" : coil_number = "" : material_id = ""
                location = .Rows(e.RowIndex).Cells(2).Value
                coil_number = .Rows(e.RowIndex).Cells(3).Value
                material_id = .Rows(e.RowIndex).Cells(0).Value

                If colName = "เลือก" Then
                    ' In VB string comparison Nothing equals "", so a row with an empty id cell
                    ' does not trigger selection.
                    If material_id <> "" Then
                        Call material_select()
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' A double-click selects from any column, with the same empty-id check as the click handler.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim colName = .Columns(e.ColumnIndex).HeaderText
                Dim rowcount = .Rows.Count
                location = "" : coil_number = "" : material_id = ""
                location = .Rows(e.RowIndex).Cells(2).Value
                coil_number = .Rows(e.RowIndex).Cells(3).Value
                material_id = .Rows(e.RowIndex).Cells(0).Value
                If material_id <> "" Then
                    Call material_select()
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Needs material_id, coil_number and location to have been set by one of the cell handlers.
    ''' Each value has its single quotes doubled before it goes into the WHERE clause.
    ''' </summary>
    Private Sub material_select()
        Try
            With frm_material_order
                M_cd.Sql = String.Format("with MST as (select 
                    material_id, coil_number, location, 
                    SUM(quantity_in)as quantity_in, 
                    SUM(quantity_out)as quantity_out, 
                    SUM(quantity_balance)as quantity_balance 
                    from tbl_material_stock  
                    GROUP BY material_id,coil_number,location)
                    select * from MST INNER JOIN tbl_material_raw MR ON MST.material_id=MR.material_id
                    Where MR.material_id='" & material_id.Replace("'", "''") & "' AND MST.coil_number='" & coil_number.Replace("'", "''") & "' AND MST.location='" & location.Replace("'", "''") & "'")
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' Reads only the first row. If the group no longer exists, Rows(0) throws, the
                ' Catch shows the message, and this form stays open because Me.Close is skipped.
                .lbl_material_id.Text = dt.Rows(0)("material_id").ToString
                .txt_material_code.Text = dt.Rows(0)("material_code").ToString
                .txt_name.Text = dt.Rows(0)("material_name").ToString
                .txt_spec_mat.Text = dt.Rows(0)("material_spec").ToString
                .txt_size.Text = dt.Rows(0)("material_size").ToString
                .txt_width_mm.Text = dt.Rows(0)("material_width_mm").ToString
                .txt_mat_source.Text = dt.Rows(0)("material_source").ToString
                .txt_mat_supplier.Text = dt.Rows(0)("material_supplier").ToString
                .txt_coil_number.Text = dt.Rows(0)("coil_number").ToString
                ' Uses the same whole-number format as grid column 8.
                .txt_quantity_balance.Text = CDbl(dt.Rows(0)("quantity_balance")).ToString("#,##0")
                .txt_location_befor.Text = dt.Rows(0)("location").ToString
            End With
            ' Runs only after every order-form field has been filled without error.
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message(), "แจ้งเตือน")
        End Try
    End Sub

End Class
