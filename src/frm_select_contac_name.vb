''' <summary>
''' Lets the user search contacts in TB_contac and copy the chosen one's details into
''' frm_contac_ad_score. Loading the form, pressing Enter in the search box and clicking the search
''' button all rerun Get_Data_To_GridView1, which shows at most 50 rows whose name or contact
''' contains the search text. Clicking a cell in the column headed "เลือก" reloads that row's record
''' by its id, fills the other form and closes this one. The grid must already have at least five
''' columns, in the order number, id, name, address, contact.
''' </summary>
Public Class frm_select_contac_name
    Private Sub frm_select_contac_name_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        With DataGridView1
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 50
            .Columns(1).Width = 60
        End With

        Get_Data_To_GridView1()

    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) _
     Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled keeps the Enter character out of the text box.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) _
      Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub


    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1

            ' Doubling single quotes keeps the text inside the SQL literal; an empty search gives
            ' like '%%', which matches every row with a non-null name or contact, still capped at
            ' 50.
            Dim txt_ = M_gn.CleanTextinput(Txt_Search.Text).Replace("'", "''")  'ตรวจสอบข้อความและแปลงเป็นสตริง
            M_cd.Sql = String.Format("select TOP(50) * from TB_contac where (ct_name like '%" & txt_ & "%' OR ct_conect like '%" & txt_ & "%')")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            .Rows.Clear()
            Dim I As Integer = 0
            Do While I <= dt.Rows.Count - 1

                '--- add datagridView---
                .Rows.Add()
                .Rows(I).Height = 25
                .Rows(I).Cells(0).Value = I + 1
                .Rows(I).Cells(1).Value = dt.Rows(I)("Rowsid").ToString
                .Rows(I).Cells(2).Value = dt.Rows(I)("ct_name").ToString
                .Rows(I).Cells(3).Value = dt.Rows(I)("ct_add").ToString
                .Rows(I).Cells(4).Value = dt.Rows(I)("ct_conect").ToString


                I = I + 1
            Loop

        End With

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DataGridView1.CellContentClick

        Try

            With DataGridView1

                ' Clicks on the header give RowIndex -1 and are ignored.
                If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    Dim rowsid_ As String = Convert.ToString(.Rows(e.RowIndex).Cells(1).Value).Replace("'", "''")
                    M_cd.Sql = "select * from TB_contac Where Rowsid='" & rowsid_ & "'"
                    Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()

                    With frm_contac_ad_score

                        ' If no record matches, Rows(0) throws, the message is shown and the form
                        ' stays open.
                        .lbl_ct_id.Text = dt2.Rows(0)("Rowsid").ToString
                        .txt_Name_Last.Text = dt2.Rows(0)("ct_name").ToString
                        .Txt_Phone.Text = dt2.Rows(0)("ct_conect").ToString
                        .Txt_add.Text = dt2.Rows(0)("ct_add").ToString

                    End With

                    Me.Close()

                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
