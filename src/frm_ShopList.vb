''' <summary>
''' Lists shops from tb_Shop in DataGridView1 and lets the user add, edit or delete them through
''' frm_ShopAdnew and the grid's button columns. On load, the form reads the logged-in user's Chk_10
''' and Chk_11 flags. Those flags decide whether Search_Data adds the edit and delete button
''' columns. Search_Data rebuilds the grid on load, on the search button, on Enter in the search
''' box, and after a successful delete. DataGridView1_CellClick decides between editing and deleting
''' by the clicked column's header text, so it must stay equal to the header set in Search_Data.
''' </summary>
Public Class frm_ShopList
    Dim Chk_10 As String
    Dim Chk_11 As String

    Private Sub frm_ShopList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Quotes in the username are doubled so the literal stays closed. Rows(0) assumes the user
        ' exists, and the load throws if no account row matches.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        Chk_10 = dt.Rows(0).Item("Chk_10").ToString
        Chk_11 = dt.Rows(0).Item("Chk_11").ToString

        ' Runs after both flags are set, because Search_Data reads them to decide which button
        ' columns to add.
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is the Enter key. Marking it handled keeps the keystroke out of the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click
        With frm_ShopAdnew
            ' The form's default instance is reused between openings, so its fields are cleared
            ' before it is shown for a new shop.
            .Clear_Textbox()
            .ShowDialog()
        End With
    End Sub

    Private Sub Search_Data()

        ' The search text is matched anywhere inside the ID, name or phone. Doubling quotes turns
        ' O'Neil into O''Neil. An empty box gives like '%%', which matches every row whose field
        ' is not null.
        M_cd.Sql = String.Format("select * from tb_Shop Where Shop_ID like '%{0}%' or Shop_Name like '%{0}%' or Shop_Phone like '%{0}%'", Replace(Txt_Search.Text, "'", "''"))
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        With DataGridView1
            ' If button columns from an earlier call exist, this trims the grid back to five text
            ' columns. The flags below then re-add the buttons, so repeated searches do not pile
            ' up duplicate button columns.
            .ColumnCount = 5
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Button columns land at index 5 and after, so cells 0 to 4 keep their fixed meanings.
            If Chk_10 = "1" Then
                Dim btn As New DataGridViewButtonColumn()
                btn.HeaderText = "แก้ใขรายการ"
                btn.Text = "แก้ใข"
                btn.UseColumnTextForButtonValue = True
                btn.FlatStyle = FlatStyle.Flat
                btn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                btn.DefaultCellStyle.ForeColor = Color.Blue
                btn.Width = 40
                .Columns.Add(btn)
            End If
            If Chk_11 = "1" Then
                Dim btn2 As New DataGridViewButtonColumn()
                btn2.HeaderText = "ลบรายการ"
                btn2.Text = "ลบออก"
                btn2.UseColumnTextForButtonValue = True
                btn2.FlatStyle = FlatStyle.Flat
                btn2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                btn2.DefaultCellStyle.ForeColor = Color.Red
                btn2.Width = 40
                .Columns.Add(btn2)
            End If

            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True

            .Rows.Clear()
            ' Cell 0 holds a 1-based running number, not a database value, so the numbering
            ' restarts after every search.
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("Shop_ID").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i)("Shop_Name").ToString
                ' The two address parts are joined with a space, so an empty second part leaves a
                ' trailing space.
                .Rows(i).Cells(3).Value = dt.Rows(i)("Shop_Address").ToString + " " + dt.Rows(i)("Shop_Address2").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("Shop_Phone").ToString
            Next
        End With

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A negative row index means a header click, which has no shop to act on.
        If e.RowIndex < 0 Then Exit Sub
        Try
            ' Cell 1 holds the Shop_ID written by Search_Data and is the key for both actions
            ' below.
            Dim Shop_ID As String = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "แก้ใขรายการ" Then
                Cursor.Current = Cursors.WaitCursor
                M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Replace(Shop_ID, "'", "''") & "'"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                With frm_ShopAdnew
                    .Txt_Shop_ID.Text = dt.Rows(0).Item("Shop_ID").ToString
                    .Txt_Shop_Name.Text = dt.Rows(0).Item("Shop_Name").ToString
                    .Txt_Shop_Add.Text = dt.Rows(0).Item("Shop_Address").ToString
                    .Txt_Shop_Add2.Text = dt.Rows(0).Item("Shop_Address2").ToString
                    .Txt_Shop_Phone.Text = dt.Rows(0).Item("Shop_Phone").ToString
                    .Txt_Shop_Email.Text = dt.Rows(0).Item("Shop_Email").ToString
                    .Txt_Shop_EmailPass.Text = dt.Rows(0).Item("Shop_Email_Pass").ToString

                    .Txt_Shop_NameEN.Text = dt.Rows(0).Item("Shop_NameEN").ToString
                    .Txt_Shop_AddEN.Text = dt.Rows(0).Item("Shop_AddressEN").ToString
                    .Txt_Shop_Add2EN.Text = dt.Rows(0).Item("Shop_Address2EN").ToString
                    .Txt_Shop_TaxID.Text = dt.Rows(0).Item("Shop_Tax_ID").ToString

                    ' The picture is cleared first. The inner Try swallows a null or unreadable
                    ' image, so the box then stays empty instead of showing the previous shop's
                    ' picture.
                    .PictureBox1.Image = Nothing
                    Try
                        Dim image4 As Byte() = dt.Rows(0).Item("Shop_Pic")
                        Dim ms As New IO.MemoryStream(image4)
                        .PictureBox1.Image = Image.FromStream(ms)
                    Catch ex As Exception
                    End Try

                    ' The save button's caption and red colour set the dialog apart from the
                    ' new-shop path, which opens it through Clear_Textbox.
                    .Btn_Save.Text = "แก้ใขข้อมูล"
                    .Btn_Save.ForeColor = Color.Red
                    .ShowDialog()
                End With

            ElseIf DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบรายการ" Then
                ' A shop referenced by any tb_Book_ACC row cannot be deleted, and the check stops
                ' before the user is asked to confirm.
                M_cd.Sql = "select count(Number) from tb_Book_ACC Where Shop_ID='" & Replace(Shop_ID, "'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.msg_confirm("ไม่สามารถลบได้ ! เนื่องจากมีจำนวนรายบันทึกรายรับรายจ่ายอยู่ ", "แจ้งเตือน")
                    Exit Sub
                End If
                If M_cd.confirm("คุณต้องการดำเนินการ ลบรายการ " & DataGridView1.Rows(e.RowIndex).Cells(2).Value & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

                Try
                    M_cd.Sql = "delete from tb_Shop where Shop_ID='" & Replace(Shop_ID, "'", "''") & "'"
                    ' Zero affected rows means no row had this ID, for example one already deleted
                    ' elsewhere.
                    If M_cd.cmd_excuteNonquery = 0 Then
                        M_cd.msg_confirm("ไม่สามารถลบได้ !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        M_cd.msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
                        ' The grid is reloaded so the deleted row disappears and the running
                        ' numbers close the gap.
                        Search_Data()
                    End If

                Catch ex As Exception
                    M_cd.msg_confirm("กระบวนการผิดพลาด !" & ex.Message, "แจ้งเตือน")
                    Exit Sub
                End Try
            End If

        Catch ex As Exception
            ' Catches errors the inner blocks do not handle, such as an edit click whose shop no
            ' longer returns a row.
            M_cd.msg_confirm("ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
