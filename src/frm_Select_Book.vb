' A search-and-pick dialog: it lists books for one shop whose name contains the typed text and
' writes the chosen book's number and name back into whichever calling form is open. Search_Data
' builds the query into M_cd.Sql, runs it with M_cd.cmd_excuteTeDataTable, and rebuilds the grid
' with a row number, a thumbnail, the book number and the name. A click on the button column or a
' double-click on a row copies that row's cells 2 and 3 into frm_Save_Money or
' frm_Book_Money_Tranfer, then closes the dialog. Option Strict Off lets Object cell values be
' assigned to Text properties and compared with strings without casts.
Option Strict Off
Imports System.IO
Imports DevExpress.XtraEditors

Public Class frm_Select_Book

    Private Sub frm_Select_Book_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        Call Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter is marked handled so the character is not processed further. KeyUp still fires
        ' afterwards and runs the search again.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Call Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Running on every key release refreshes the list as the user types.
    ''' </summary>
    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        Call Search_Data()
    End Sub


    Friend Sub Search_Data()
        ' When the transfer form is open its query wins and filters only by its second shop name.
        ' Otherwise the save form's shop and the logged-in username both filter. Single quotes are
        ' doubled so that a name like O'Neil becomes O''Neil and stays inside the SQL literal.
        If frm_Book_Money_Tranfer.Visible Then
            M_cd.Sql = String.Format("select * FROM View_Book_Permiss VPER inner join Tb_Pic_Book TPIC ON VPER.Book_Number=TPIC.Book_Number inner join tb_Shop TSH ON VPER.Shop_ID=TSH.Shop_ID Where TSH.Shop_Name='" & frm_Book_Money_Tranfer.Txt_ShopName2.Text.Replace("'", "''") & "' AND VPER.Book_Name Like '%" & Txt_Search.Text.Replace("'", "''") & "%' Order By VPER.Book_Name ASC")
        Else
            M_cd.Sql = String.Format("select * FROM Tb_Pic_Book TPIC inner join Tb_Permission_Book TPER ON TPIC.Book_Number=TPER.Book_Number inner join tb_Shop TSH ON TPER.Shop_ID=TSH.Shop_ID Where TSH.Shop_Name='" & frm_Save_Money.Combo_ShopName.Text.Replace("'", "''") & "' AND TPER.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND TPER.Book_Name Like '%" & Txt_Search.Text.Replace("'", "''") & "%' Order By TPER.Book_Name ASC")
        End If

        Dim dss As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1

            ' Setting ColumnCount to 4 drops the button column added by the previous search from
            ' the end. Each refresh therefore ends with exactly five columns: number, picture,
            ' book number, name and button.
            .ColumnCount = 4
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False

            DataGridView1.Columns(2).ReadOnly = True
            DataGridView1.Columns(3).ReadOnly = True

            Dim btnck As New DataGridViewButtonColumn
            btnck.HeaderText = "เลือกรายการ"
            btnck.Text = "เลือก"
            btnck.UseColumnTextForButtonValue = True
            btnck.FlatStyle = FlatStyle.Flat
            btnck.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            btnck.DefaultCellStyle.ForeColor = Color.Blue
            .Columns.Add(btnck)
            btnck.Width = 100
            ' Rows are cleared before refilling, so grid row c always matches DataTable row c.
            .Rows.Clear()

            For c = 0 To dss.Rows.Count - 1
                .Rows.Add()
                .Rows(c).Height = 60
                ' The displayed sequence starts at 1, not at the zero-based index.
                .Rows(c).Cells(0).Value = c + 1

                ' If Pic_Book is DBNull or not a readable image, the cast or FromStream throws and
                ' the stock no-picture icon is shown instead. Both images are scaled to 100x55 to
                ' fit the 60-pixel row.
                Try
                    Dim hhj As Byte() = dss.Rows(c)("Pic_Book")
                    Dim kpi As System.IO.MemoryStream
                    kpi = New System.IO.MemoryStream(hhj)
                    Dim get_Pic As Image = Image.FromStream(kpi)
                    Dim setfitpic As Image = M_upload_image_videos.ResizeImage(get_Pic, 100, 55)
                    .Rows(c).Cells(1).Value = setfitpic
                Catch ex As Exception
                    Dim kk3 As Image = My.Resources.icon_nopicture
                    Dim setfitpic2 As Image = M_upload_image_videos.ResizeImage(kk3, 100, 55)
                    .Rows(c).Cells(1).Value = setfitpic2
                End Try

                .Rows(c).Cells(2).Value = dss.Rows(c)("Book_Number").ToString
                .Rows(c).Cells(3).Value = dss.Rows(c)("Book_Name").ToString

            Next
        End With
    End Sub

    '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@กรณีคลิกที่เซลล์@@@@@@@@@@@@@@@@@@@@
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' The column is identified by its header text, not its index. A header click (RowIndex
            ' -1) makes Rows(e.RowIndex) throw, and the empty Catch silently ignores it.
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือกรายการ" Then
                If frm_Save_Money.Visible Then
                    With frm_Save_Money
                        .Txt_Book_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                        .Combo_BookName.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                        .Txt_Book_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                        .Txt_BookName.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                        ' Switching the save form to its second page shows the fields just filled.
                        .NavigationFrame1.SelectedPage = .NavigationPage2
                    End With
                End If
                If frm_Book_Money_Tranfer.Visible Then
                    With frm_Book_Money_Tranfer
                        ' The destination book must differ from the source in Lbl_Book_ID1. On a
                        ' match the warning is shown and the dialog stays open so another row can
                        ' be picked.
                        If DataGridView1.Rows(e.RowIndex).Cells(2).Value = .Lbl_Book_ID1.Text Then
                            Call M_cd.msg_confirm("กรุณาเลือกสมุดบัญชีปลายทางให้ถูกต้อง !", "แจ้งเตือน")
                            Exit Sub
                        Else
                            .Lbl_Book_ID2.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                            .Txt_BookName2.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                        End If
                    End With

                End If
                ' The dialog closes after any button click, even when neither calling form is
                ' visible.
                Me.Close()
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' This skips header double-clicks. Unlike CellClick, a double-click on any column selects
        ' the row.
        If e.RowIndex < 0 Then Exit Sub

        If frm_Save_Money.Visible Then
            With frm_Save_Money
                .Txt_Book_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                .Combo_BookName.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                .Txt_Book_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                .Txt_BookName.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                .NavigationFrame1.SelectedPage = .NavigationPage2
            End With
        End If

        If frm_Book_Money_Tranfer.Visible Then
            With frm_Book_Money_Tranfer
                If DataGridView1.Rows(e.RowIndex).Cells(2).Value = .Lbl_Book_ID1.Text Then
                    Call M_cd.msg_confirm("กรุณาเลือกสมุดบัญชีปลายทางให้ถูกต้อง !", "แจ้งเตือน")
                    Exit Sub
                Else
                    .Lbl_Book_ID2.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                    .Txt_BookName2.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value

                End If
            End With
        End If
        Me.Close()
    End Sub
End Class
