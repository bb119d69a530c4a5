''' <summary>
''' Picks a loan type for frm_Loan_create, as frm_select_creditor picks its creditor: the
''' "เลือก" button of a row sends loan_type_id, code and name back and closes.
''' </summary>
Public Class frm_select_loan_type

    ''' <summary>
    ''' Load only styles the grid and queries nothing; within this form the grid fills only after a
    ''' keystroke in the search box.
    ''' </summary>
    Private Sub frm_select_loan_type_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40
            ' Columns 0 and 4 keep fixed widths while Fill mode sizes the rest.
            .Columns(4).Width = 60
        End With
    End Sub

    Private Sub btn_ad_New_Click(sender As Object, e As EventArgs) Handles btn_ad_New.Click
        Cursor.Current = Cursors.WaitCursor
        ' Opens the loan type list to create a new type; the wait cursor is not reset in this
        ' handler.
        frm_Loan_type_list.open_create()
    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' Keystrokes do not query directly; the reload goes through StartDelayedAction with this
        ' form's name and a 1000 ms delay.
        M_gn.StartDelayedAction(Me.Name, 1000, Sub() Get_Data_To_GridView1())
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            ' Only active types are listed, at most 50, matched on either code or name and ordered
            ' by code.
            M_cd.Sql = "SELECT TOP(50) loan_type_id, loan_type_code, loan_type_name, description FROM dbo.tbl_loan_type WHERE (loan_type_code Like @word OR loan_type_name Like @word) AND is_active=1 ORDER BY loan_type_code"
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            ' The cleaned search text is wrapped in % so that it matches anywhere within the code
            ' or name.
            M_cd.cmd.Parameters.AddWithValue("@word", "%" & M_gn.CleanTextinput(Txt_Search.Text) & "%")
            Dim dt As New DataTable
            dt.Load(M_cd.cmd.ExecuteReader())

            With DataGridView1
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' The id is kept in the row's Tag rather than a visible cell, and a row
                    ' without a Tag is ignored on click.
                    .Rows(i).Tag = dt.Rows(i)("loan_type_id").ToString()
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows(i)("loan_type_code").ToString()
                    .Rows(i).Cells(2).Value = dt.Rows(i)("loan_type_name").ToString()
                    .Rows(i).Cells(3).Value = dt.Rows(i)("description").ToString()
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
        ' Both a filled row and the "เลือก" column are required; clicks elsewhere in the row do
        ' nothing.
        If row.Tag Is Nothing OrElse DataGridView1.Columns(e.ColumnIndex).HeaderText <> "เลือก" Then Exit Sub
        With frm_Loan_create
            ' Code and name come from the visible cells 1 and 2, and the id from the Tag.
            .loan_type_id = row.Tag.ToString()
            .txt_type_code.Text = row.Cells(1).Value.ToString()
            .txt_type_name.Text = row.Cells(2).Value.ToString()
        End With
        Me.Close()
    End Sub

End Class
