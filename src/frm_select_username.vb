''' <summary>
''' A picker dialog that lists user accounts from tb_User_Account in a grid, filtered by a name
''' search box and a division combo. Typing in the search box hands a reload to StartDelayedAction.
''' The combo reloads only on a user's change, and Reset clears the filters and then reloads.
''' Clicking a "เลือก" cell looks the row's username up again. When the form title matches one
''' value, it copies the username and full name into frm_Bil_infrom_ad, then closes.
''' </summary>
Public Class frm_select_username
    Private Sub frm_interres_select_username_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' Only the first three column widths are set here; column 3, which holds the full
            ' name, keeps whatever width it already has.
            .Columns(0).Width = 50
            .Columns(1).Width = 100
            .Columns(2).Width = 100
        End With
    End Sub

    Private Sub ComboEdit_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEdit_Division.SelectedIndexChanged
        ' ContainsFocus skips changes made from code, such as Reset setting the combo text, so
        ' those do not start a reload of their own.
        If ComboEdit_Division.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Only this title resets the division; in any other title mode the current division is
        ' kept.
        If Me.Text = "เลือกรายชื่อพนักงาน-ขาย" Then
            ComboEdit_Division.Text = "ฝ่ายขาย"
        End If
        Text_Search.Text = ""
        Call Get_Data_To_GridView1()

    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Text_Search.KeyUp
        ' Each key release passes the reload to StartDelayedAction with this form's name and 1000
        ' ms, instead of querying directly.
        StartDelayedAction(Me.Name, 1000, Sub()
                                              Get_Data_To_GridView1()
                                          End Sub)

    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        Dim text_s = CleanTextinput(Text_Search.Text)
        ' An empty search gives LIKE '%%', which matches every non-null name, so all users in the
        ' chosen division are listed.
        Dim textSearch = "(FirstName LIKE '%" & text_s & "%' OR LastName LIKE '%" & text_s & "%')"
        Dim DivSearch = ""

        ' An empty combo or the "ทั้งหมด" entry adds no division condition. Otherwise single
        ' quotes are doubled, so O'Neil becomes O''Neil inside the literal.
        If Not String.IsNullOrEmpty(ComboEdit_Division.Text) _
       AndAlso ComboEdit_Division.Text <> "ทั้งหมด" Then

            DivSearch = "AND Division ='" & ComboEdit_Division.Text.Replace("'", "''") & "'"
        End If

        M_cd.Sql = String.Format(" SELECT 
                Division,Username,
                FirstName,LastName 
            FROM tb_User_Account
            WHERE {0} {1} 
            ORDER BY Division,FirstName ASC",
         textSearch, DivSearch)

        ' cmd_excuteTeDataTable runs whatever M_cd.Sql holds, so the assignment above must come
        ' first.
        Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)

        With DataGridView1
            .Rows.Clear()

            ' Cell 0 holds a 1-based row number, so the third result shows 3. Cell 2 keeps the
            ' username that the click handler reads back.
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = (i + 1)
                .Rows(i).Cells(1).Value = dt.Rows(i).Item("Division").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i).Item("Username").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i).Item("FirstName").ToString & " " & dt.Rows(i).Item("LastName").ToString

            Next

        End With

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' A row index of -1 is the header row and is ignored. Only cells in the column
                ' headed "เลือก" act as the pick button.
                If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    M_cd.Sql = "select * from tb_User_Account Where Username='" & Convert.ToString(.Rows(e.RowIndex).Cells(2).Value).Replace("'", "''") & "'"
                    Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)

                    If Me.Text = "เลือกรายชื่อพนักงาน-บริการ" Then
                        With frm_Bil_infrom_ad
                            ' If the username no longer matches any row, dt.Rows(0) throws, and
                            ' the Catch shows the message as a warning box.
                            .txt_User_SV.Text = dt.Rows(0).Item("Username").ToString
                            .Txt_EM_Name_SV.Text = dt.Rows(0).Item("FirstName").ToString & " " & dt.Rows(0).Item("LastName").ToString

                        End With
                    End If

                    ' The dialog closes after a pick in every title mode, even though only one
                    ' mode copies values.
                    Me.Close()
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub


End Class
