''' <summary>
''' Shows the book bank records that the logged-in user has a permission row for, filtered by name
''' search text and book type, and lets the user pick one. Changing the type combo, typing in the
''' search box and pressing its button all reload the grid through Get_datagridview, which rebuilds
''' every row. Clicking the select column reloads that book by its ID. When the form's caption is
''' the destination-account title, it copies the ID and name into frm_Book_Bank_Trans_money, then
''' the form closes.
''' </summary>
Public Class frm_Book_Bank_select
    Private Sub frm_Book_Bank_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Column 0 holds the 1-based running number written by Get_datagridview.
            .Columns(0).Width = 50

        End With

    End Sub
    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Book.SelectedIndexChanged
        Call Get_datagridview()
    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Blank text stops any pending timer for this form and reloads at once, so the full list
        ' comes back without waiting.
        If String.IsNullOrWhiteSpace(SearchControl1.Text) Then
            M_gn.StopTimer(Me.Name)
            Call Get_datagridview()
        Else

            ' Non-blank text hands M_gn a 2000 delay and a reload callback keyed by the form name,
            ' on every key-up.
            M_gn.StartDelayedAction(Me.Name, 2000, Sub()
                                                       Call Get_datagridview()
                                                   End Sub)
        End If
    End Sub
    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Call Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()

        ' Doubling single quotes keeps the username inside its SQL literal. Only books joined to a
        ' permission row for the current login are returned.
        Dim wh As String = "Book_Name LIKE '%" & M_gn.CleanTextinput(SearchControl1.Text) & "%' AND Tbp.User_Permiss='" & Replace(M_permiss.Login_username, "'", "''") & "'"

        Dim _type As String = ""
        ' The combo's sentinel entry means no type filter, so _type stays empty and {1} adds
        ' nothing.
        If Combo_Type_Book.Text <> "ทั้งหมด" Then
            _type = "AND Book_Type = '" & Replace(Combo_Type_Book.Text, "'", "''") & "'"
        End If

        M_cd.Sql = String.Format("SELECT Tb.* FROM TB_Book_Bank Tb
            INNER JOIN TB_Book_Bank_Permiss Tbp ON Tb.Book_ID=Tbp.Book_ID 
            WHERE {0} {1} 
            ORDER BY Book_Name ASC", wh, _type)
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1

            ' Clearing first stops a reload from appending duplicates. Index i keeps grid and
            ' table rows in step, so the third result is numbered 3.
            .Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("Book_Type").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i)("Book_ID").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("Book_Name").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("Book_Loca").ToString
            Next

        End With


    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only the column with this header text acts, and column 2 holds the Book_ID used
                ' for the lookup.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    M_cd.Sql = "select * from TB_Book_Bank Where Book_ID='" & Replace(CStr(.Rows(e.RowIndex).Cells(2).Value), "'", "''") & "'"
                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()


                    ' Under any other caption the form just closes without copying anything.
                    If Me.Text = "เลือกสมุดบัญชีปลายทาง" Then
                        With frm_Book_Bank_Trans_money
                            ' If the ID no longer exists, Rows(0) throws, and the Catch shows the
                            ' message.
                            .Txt_Book_ID_2.Text = dt.Rows(0)("Book_ID").ToString
                            .Txt_Book_Name_2.Text = dt.Rows(0)("Book_Name").ToString
                        End With
                    End If

                    Me.Close()


                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("เลือกรายการผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


End Class
