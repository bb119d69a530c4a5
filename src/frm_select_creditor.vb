''' <summary>
''' Lets the user search active creditors by name or phone and pick one for the loan-creation form.
''' Releasing a key in the search box asks M_gn to run Get_Data_To_GridView1 after a delay. That
''' method fills the grid and stores each row's id, code and name in the row's Tag. The click
''' handler reads the Tag back and, when the "เลือก" column is clicked, reloads that creditor's
''' record, writes its id and interest rate into frm_Loan_create, and closes this form. The
''' new-creditor button passes control to frm_Loan_creditor_list.
''' </summary>
Public Class frm_select_creditor

    Dim creditor_id As String
    Private Sub frm_select_creditor_Load(sender As Object, e As EventArgs) Handles Me.Load

        'ไอคอน 
        Me.Icon = My.Resources.Home_icon

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            '========================
            .Columns(0).Width = 40
            ' Fixed widths go only to the counter column (index 0) and column 5; Fill mode shares
            ' the remaining width among the others.
            .Columns(5).Width = 60
            '========================
        End With

    End Sub

    Private Sub btn_ad_New_Click(sender As Object, e As EventArgs) Handles btn_ad_New.Click
        Cursor.Current = Cursors.WaitCursor

        frm_Loan_creditor_list.open_create_creditor()

    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' The reload is scheduled with a 1000 ms delay under this form's name, not run directly on
        ' every key.
        M_gn.StartDelayedAction(Me.Name, 1000, Sub() Get_Data_To_GridView1())
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        Try
            ' Single quotes are doubled so a name such as O'Neil stays inside the SQL string
            ' literal.
            Dim text_Search As String = M_gn.CleanTextinput(Txt_Search.Text).Replace("'", "''")
            Dim main_qr As String = "(creditor_name Like '%" & text_Search & "%' OR phone Like '%" & text_Search & "%')"
            Dim sta_qr As String = "AND is_active='1'"

            ' Matches the text anywhere in the name or phone, keeps only rows with is_active =
            ' '1', and caps the result at 50 rows.
            M_cd.Sql = String.Format("SELECT TOP(50) * FROM  dbo.tbl_loan_creditor WHERE {0} {1};", main_qr, sta_qr)
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            With DataGridView1

                ' Clearing first makes grid row i line up with DataTable row i as rows are
                ' appended.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1

                    .Rows.Add()
                    .Rows(i).Height = 28
                    'นำ Tag เก็บไว้เป็น Id ของรายการ 
                    .Rows(i).Tag = Tuple.Create(dt.Rows.Item(i)("creditor_id").ToString(), dt.Rows.Item(i)("creditor_code").ToString(), dt.Rows.Item(i)("creditor_name").ToString())
                    'แสดงผล
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows.Item(i)("creditor_code").ToString()
                    .Rows(i).Cells(2).Value = dt.Rows.Item(i)("creditor_name").ToString()
                    .Rows(i).Cells(3).Value = dt.Rows.Item(i)("remark").ToString()
                    ' For example, a stored rate of 1.5 is shown as "1.5 %".
                    .Rows(i).Cells(4).Value = dt.Rows.Item(i)("interest_rate").ToString() & " %"

                Next

            End With

        Catch ex As Exception
            ' Exit Sub leaves before the cursor reset at the end of the method.
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim dtGbase As DataGridView = DataGridView1

        ' Skips the header row (index -1) and the row-header column.
        If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then

            Dim row As DataGridViewRow = dtGbase.Rows(e.RowIndex)

            If row.Tag IsNot Nothing Then
                ' The Tag holds (id, code, name), so Item1 is the creditor id.
                Dim creditorData = CType(row.Tag, Tuple(Of String, String, String))
                creditor_id = creditorData.Item1

                ' Clicks in other columns only record creditor_id; they do not select.
                If dtGbase.Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    Dim Sub_Sql As String = "creditor_id = '" & creditor_id.Replace("'", "''") & "'"

                    With frm_Loan_create

                        ' Reads the creditor again by id, so the rate comes from the table rather
                        ' than from the grid text.
                        M_cd.Sql = String.Format("SELECT * FROM  dbo.tbl_loan_creditor WHERE {0}", Sub_Sql)
                        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                        .creditor_id = dt.Rows.Item(0)("creditor_id").ToString()
                        .txt_creditor_interest_rate.Text = dt.Rows.Item(0)("interest_rate").ToString() & " %"
                        ' The rate, with " %" appended, goes into both the text box and the combo
                        ' box before get_creditor runs.
                        .Combo_interest_rate.Text = dt.Rows.Item(0)("interest_rate").ToString() & " %"

                        .get_creditor()
                    End With


                    Me.Close()
                End If

            Else
                ' A row without a Tag clears any previously recorded id.
                creditor_id = Nothing
            End If
        End If
        dtGbase = Nothing


    End Sub

End Class
