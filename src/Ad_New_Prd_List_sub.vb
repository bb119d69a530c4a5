''' <summary>
''' Picks a product or part of this shop (tb_Product) for the repair job of Service_Ad_New: the
''' "เลือก" button of a row adds it to the job's list through AddSelectedProduct (type = the
''' product's group), and the picker stays open for the next item.
''' </summary>
Public Class Ad_New_Prd_List_sub

    ''' <summary>
    ''' The grid shows one row per product found, with the running number in column 0, the ID, the
    ''' name and the sale price. The whole source row rides in each row's Tag.
    ''' </summary>
    Private Sub Ad_New_Prd_List_sub_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40
        End With
        Get_Data_To_GridView1()
    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' Each key release passes the reload to M_gn.StartDelayedAction, keyed by this form's name
        ' with a 1000 ms delay, instead of querying the database directly on every keystroke.
        M_gn.StartDelayedAction(Me.Name, 1000, Sub() Get_Data_To_GridView1())
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            ' TOP(100) caps the list at the first 100 products of this shop by name. The search
            ' word matches anywhere in the ID or the name, so an empty box gives "%%" and lists
            ' every product of the shop.
            Sql = "SELECT TOP(100) Prd_ID, Prd_Name, Prd_Grp_Name, Prd_Cos, Prd_Sale FROM tb_Product WHERE Shop_ID=@Shop_ID AND (Prd_ID Like @word OR Prd_Name Like @word) ORDER BY Prd_Name"
            ' An empty Swicht_ConnectionString_Control setting selects Cn, and any other value
            ' selects Cn2.
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@word", "%" & Txt_Search.Text & "%")
            Dim dt As New DataTable
            dt.Load(cmd.ExecuteReader())
            With DataGridView1
                ' The old rows are cleared first, so each search replaces the list rather than
                ' appending to it.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Val turns an empty or non-numeric price into 0, shown as "0.00". A price of
                    ' 1500 shows as "1,500.00".
                    Dim row As Integer = .Rows.Add(i + 1, dt.Rows(i)("Prd_ID").ToString, dt.Rows(i)("Prd_Name").ToString, Val(dt.Rows(i)("Prd_Sale").ToString).ToString("#,##0.00"))
                    .Rows(row).Height = 28
                    ' Prd_Grp_Name and Prd_Cos are not shown in the grid. CellClick reads them
                    ' back from this stored DataRow.
                    .Rows(row).Tag = dt.Rows(i)
                Next
            End With
        Catch ex As Exception
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on a header gives index -1 and is ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' Only the column headed "เลือก" adds an item. Rows without a Tag were not filled by the
        ' loader and are skipped.
        If row.Tag Is Nothing OrElse DataGridView1.Columns(e.ColumnIndex).HeaderText <> "เลือก" Then Exit Sub
        Dim prd As DataRow = CType(row.Tag, DataRow)
        ' Val passes 0 for an empty cost or sale price.
        Service_Ad_New.AddSelectedProduct(prd("Prd_Grp_Name").ToString, prd("Prd_ID").ToString, prd("Prd_Name").ToString,
                                          Val(prd("Prd_Cos").ToString), Val(prd("Prd_Sale").ToString))
    End Sub
End Class
