''' <summary>
''' Raw-material pick dialog. On its first activation after opening, it queries up to 50 rows of
''' tbl_material_raw that match the search text and fills the grid row by row. When the user clicks
''' a cell in the column headed "เลือก", or double-clicks any cell, the record is reloaded by id and
''' copied into frm_material_received, and then the dialog closes. material_id carries the clicked
''' row from the grid handlers to material_select. data_loaded limits loading to once per showing,
''' and FormClosed clears it.
''' </summary>
Public Class frm_material_raw_select
    ''' <summary>
    ''' Holds the id of the last clicked row. material_select reads it to fetch the full record.
    ''' </summary>
    Dim material_id As String
    Dim data_loaded As Boolean = False
    Private Sub frm_material_raw_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 holds material_id, which the click handlers read back, so it is hidden.
            ' Column 1 shows the running row number.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(12).Width = 60
        End With
    End Sub


    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' A right-click on a cell makes that cell current and selects its row, so later actions
        ' apply to the clicked row. Hits on headers or empty space change nothing.
        If e.Button = MouseButtons.Right Then
            Dim ht As DataGridView.HitTestInfo = Me.DataGridView1.HitTest(e.X, e.Y)
            If ht.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell =
                    DataGridView1.Rows(ht.RowIndex).Cells(ht.ColumnIndex)
                DataGridView1.Rows(ht.RowIndex).Selected = True
            End If
        End If
    End Sub
    Private Sub frm_material_raw_select_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires every time the form regains focus, for example after a message box
        ' closes. Without this flag the grid would be cleared and refilled each time.
        If data_loaded Then Return
        data_loaded = True
        Get_Data_To_GridView1()
    End Sub
    Private Sub frm_material_raw_select_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The dialog is shown again on the same instance; the next showing loads the grid anew.
        data_loaded = False
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Marking it handled keeps the TextBox from processing the key any
        ' further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim strFilter As String

                ' The text is escaped before it is inlined into every LIKE pattern. An empty
                ' search gives '%%', which matches every non-null value, so up to 50 rows come
                ' back.
                Dim escapeData As String = M_gn.real_escape_string(Txt_Search.Text)
                strFilter = "(material_code Like '%" & escapeData & "%'
                    OR material_name Like '%" & escapeData & "%'
                    OR material_spec Like '%" & escapeData & "%'
                    OR material_source Like '%" & escapeData & "%'
                    OR material_supplier Like '%" & escapeData & "%'
                    OR material_size Like '%" & escapeData & "%')"
                ' ค้นหาแบบ like table set top 50 
                M_cd.Sql = String.Format("select TOP(50) * from tbl_material_raw WHERE {0}", strFilter)
                Dim tbData1 As DataTable
                tbData1 = M_cd.cmd_excuteTeDataTable()
                Dim i As Integer
                ' The grid is cleared before the row count is checked, so a search with no matches
                ' leaves the grid empty.
                .Rows.Clear()
                If tbData1.Rows.Count > 0 Then
                    For i = 0 To tbData1.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = tbData1.Rows(i)("material_id").ToString()
                        ' The display number is 1-based, so the third row shows 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = tbData1.Rows(i)("material_code").ToString()
                        .Rows(i).Cells(3).Value = tbData1.Rows(i)("material_name").ToString()
                        .Rows(i).Cells(4).Value = tbData1.Rows(i)("material_spec").ToString()
                        .Rows(i).Cells(5).Value = tbData1.Rows(i)("material_size").ToString()
                        ' "#,##0" rounds to a whole number with group separators, so 1234.6 is
                        ' shown as "1,235".
                        .Rows(i).Cells(6).Value = CDbl(tbData1.Rows(i)("material_width_mm")).ToString("#,##0")
                        .Rows(i).Cells(7).Value = CDbl(tbData1.Rows(i)("material_weight_kg")).ToString("#,##0")
                        .Rows(i).Cells(8).Value = tbData1.Rows(i)("material_unit").ToString()
                        .Rows(i).Cells(9).Value = tbData1.Rows(i)("material_source").ToString()
                        .Rows(i).Cells(10).Value = tbData1.Rows(i)("material_supplier").ToString()
                        .Rows(i).Cells(11).Value = tbData1.Rows(i)("material_remark").ToString()
                    Next
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This line sits after the Try, so the cursor is restored both after success and after a
        ' caught error.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim colname As String
        ' A negative index means the click landed on a column header or a row header, so those
        ' clicks are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim numRows As Integer = .Rows.Count

                material_id = ""
                ' An empty cell yields Nothing, and VB compares Nothing as equal to "", so no
                ' selection follows.
                material_id = .Rows(e.RowIndex).Cells(0).Value
                colname = .Columns(e.ColumnIndex).HeaderText

                ' A single click picks a material only in the column whose header text is "เลือก".
                ' Clicks elsewhere just update material_id.
                If (colname = "เลือก") Then
                    If (material_id <> "") Then
                        material_select()
                    End If

                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' A double-click picks the material from any cell, with no header check.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim numRows As Integer = .Rows.Count

                material_id = ""
                material_id = .Rows(e.RowIndex).Cells(0).Value

                If (material_id <> "") Then
                    material_select()
                End If

            End With
        End If
    End Sub
    Private Sub material_select()
        Try
            With frm_material_received
                ' The record is re-read by id rather than taken from the grid. If no row comes
                ' back, Rows(0) throws, the error is shown, and the dialog stays open.
                M_cd.Sql = String.Format("select * from tbl_material_raw Where material_id='" & M_gn.real_escape_string(material_id) & "'")
                Dim tbData1 As DataTable
                tbData1 = M_cd.cmd_excuteTeDataTable()

                .lbl_material_id.Text = tbData1.Rows(0)("material_id").ToString
                .txt_material_code.Text = tbData1.Rows(0)("material_code").ToString
                .txt_name.Text = tbData1.Rows(0)("material_name").ToString
                .txt_spec_mat.Text = tbData1.Rows(0)("material_spec").ToString
                .txt_size.Text = tbData1.Rows(0)("material_size").ToString
                .txt_width_mm.Text = tbData1.Rows(0)("material_width_mm").ToString
                ' The weight is written into the quantity field as a whole number, while the width
                ' is copied unformatted.
                .txt_quantity_in.Text = CDbl(tbData1.Rows(0)("material_weight_kg")).ToString("#,##0")
                .txt_mat_source.Text = tbData1.Rows(0)("material_source").ToString
                .txt_mat_supplier.Text = tbData1.Rows(0)("material_supplier").ToString

            End With
            ' The dialog is closed only after every field has been copied. Closing raises
            ' FormClosed, which resets data_loaded.
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub
End Class
