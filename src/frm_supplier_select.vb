''' <summary>
''' Picks a supplier for frm_material_received: the "เลือก" button of a row sends the supplier's
''' id, code, name and address back and closes.
''' </summary>
Public Class frm_supplier_select

    Private Sub frm_supplier_select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40
        End With
        ' Unlike the loan type picker, this form queries as soon as it loads, using the current
        ' search text.
        Get_Data_To_GridView1()
    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' Typed text reloads through StartDelayedAction with a 1000 ms delay, not on each key
        ' directly.
        M_gn.StartDelayedAction(Me.Name, 1000, Sub() Get_Data_To_GridView1())
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            ' At most 100 suppliers are returned, matched on code, name or phone and ordered by
            ' code; the phone is searched but not shown.
            M_cd.Sql = "SELECT TOP(100) supplier_id, supplier_code, supplier_name, supplier_add, supplier_remark FROM tbl_supplier WHERE supplier_code Like @word OR supplier_name Like @word OR supplier_phone Like @word ORDER BY supplier_code"
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            ' Wrapping the cleaned text in % makes the LIKE a contains match.
            M_cd.cmd.Parameters.AddWithValue("@word", "%" & M_gn.CleanTextinput(Txt_Search.Text) & "%")
            Dim dt As New DataTable
            dt.Load(M_cd.cmd.ExecuteReader())

            With DataGridView1
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' The whole DataRow is kept in the Tag, so the id and address, which have no
                    ' grid column, still reach the selection handler.
                    .Rows(i).Tag = dt.Rows(i)
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows(i)("supplier_code").ToString()
                    .Rows(i).Cells(2).Value = dt.Rows(i)("supplier_name").ToString()
                    ' The grid shows the remark, while the address is sent back only on selection.
                    .Rows(i).Cells(3).Value = dt.Rows(i)("supplier_remark").ToString()
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' Rows without a Tag and clicks outside the "เลือก" column are ignored.
        If row.Tag Is Nothing OrElse DataGridView1.Columns(e.ColumnIndex).HeaderText <> "เลือก" Then Exit Sub
        ' The Tag is set only in the fill loop and always holds a DataRow there, so this cast
        ' matches it.
        Dim supplier As DataRow = CType(row.Tag, DataRow)
        With frm_material_received
            ' The supplier id goes into a label on frm_material_received, next to the code, name
            ' and address text boxes.
            .lbl_supplier_id.Text = supplier("supplier_id").ToString
            .txt_supplier_code.Text = supplier("supplier_code").ToString
            .txt_supplier_name.Text = supplier("supplier_name").ToString
            .txt_supplier_add.Text = supplier("supplier_add").ToString
        End With
        Me.Close()
    End Sub

End Class
