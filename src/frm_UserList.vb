''' <summary>
''' Lists user accounts joined with their shops in a grid, filtered by a search box, and lets the
''' logged-in user edit or delete them when their own account allows it. Load reads the current
''' user's Chk_10 and Chk_11 values before the first search, and Search_Data reads them to decide
''' which button columns to add. Search_Data runs on load, on the search button, on Enter in the
''' search box and after a delete. Grid clicks are routed by column header text: the edit header
''' fills frm_UserAdnew with the stored account and shows it, and the delete header confirms,
''' deletes by username and reloads.
''' </summary>
Public Class frm_UserList
    ''' <summary>
    ''' Permission values of the logged-in user, set once in Load; only the exact text "1" enables
    ''' the edit (Chk_10) or delete (Chk_11) button column in Search_Data.
    ''' </summary>
    Dim Chk_10 As String
    Dim Chk_11 As String
    Private Sub frm_UserList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Single quotes are doubled so the value stays inside the SQL string literal; O'Neil
        ' becomes O''Neil.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim MyTable As DataTable = M_cd.cmd_excuteTeDataTable
        ' Rows(0) assumes the logged-in username has an account row; an empty result throws here
        ' and the grid is never filled.
        Chk_10 = MyTable.Rows(0)("Chk_10").ToString
        Chk_11 = MyTable.Rows(0)("Chk_11").ToString
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled keeps the key from reaching the text box, and the
        ' search runs instead.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click
        With frm_UserAdnew
            ' The edit path in DataGridView1_CellClick fills this same form, so its fields are
            ' cleared first to start a new account blank.
            .Claer_Textbox()
            .ShowDialog()
        End With
    End Sub
    Private Sub Search_Data()
        ' The search text is matched as a substring of shop ID, shop name, phone or username; an
        ' empty box gives '%%', which matches any non-null value, so the full list shows. Accounts
        ' without a matching shop are dropped by the inner join.
        M_cd.Sql = String.Format("select * from tb_User_Account INNER JOIN tb_Shop ON tb_User_Account.Shop_ID = tb_Shop.Shop_ID Where tb_Shop.Shop_ID like '%{0}%' or tb_Shop.Shop_Name like '%{0}%' or tb_Shop.Shop_Phone like '%{0}%'or tb_User_Account.Username like '%{0}%'", Replace(Txt_Search.Text, "'", "''"))
        Dim MyTable As DataTable = M_cd.cmd_excuteTeDataTable
        With Me.DataGridView1
            ' Columns 0 to 5 hold row number, username, masked password, full name, shop name and
            ' remark; button columns come after them.
            .ColumnCount = 6
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' CellClick finds this column by its header text, not by index, so its position can
            ' shift with the delete column.
            If Chk_10 = "1" Then
                Dim Frm_Edit As New DataGridViewButtonColumn
                '//เพิ่มปุ่ม Button
                Frm_Edit.HeaderText = "แก้ใขรายการ"
                Frm_Edit.Text = "แก้ใข"
                Frm_Edit.UseColumnTextForButtonValue = True
                Frm_Edit.FlatStyle = FlatStyle.Flat
                Frm_Edit.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Frm_Edit.DefaultCellStyle.ForeColor = Color.Blue
                Frm_Edit.Width = 40
                .Columns.Add(Frm_Edit)
            End If

            If Chk_11 = "1" Then
                Dim Frm_Del As New DataGridViewButtonColumn
                '//เพิ่มปุ่ม Button
                Frm_Del.HeaderText = "ลบรายการ"
                Frm_Del.Text = "ลบออก"
                Frm_Del.UseColumnTextForButtonValue = True
                Frm_Del.FlatStyle = FlatStyle.Flat
                Frm_Del.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Frm_Del.DefaultCellStyle.ForeColor = Color.Red
                Frm_Del.Width = 40
                .Columns.Add(Frm_Del)
            End If
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True

            ' After clearing, grid row i lines up with MyTable row i, which the indexing below
            ' relies on.
            .Rows.Clear()
            For i = 0 To MyTable.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                ' The number is one-based: the third data row shows 3.
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = MyTable.Rows(i)("username").ToString
                ' The real password is not put in the grid; editing reads it again from the
                ' database.
                .Rows(i).Cells(2).Value = "********"
                .Rows(i).Cells(3).Value = MyTable.Rows(i)("FirstName").ToString & " " & MyTable.Rows(i)("LastName").ToString
                .Rows(i).Cells(4).Value = MyTable.Rows(i)("Shop_Name").ToString
                .Rows(i).Cells(5).Value = MyTable.Rows(i)("Remark").ToString
            Next
        End With
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Header clicks have RowIndex -1 and are ignored.
            If e.RowIndex < 0 Then Exit Sub
            ' The username in column 1 is the key for both the edit lookup and the delete.
            Dim Id As String = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "แก้ใขรายการ" Then
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                M_cd.Sql = "select * from tb_User_Account INNER JOIN tb_Shop ON tb_User_Account.Shop_ID = tb_Shop.Shop_ID where tb_User_Account.Username='" & Replace(Id, "'", "''") & "'"
                Dim MyTable As DataTable = M_cd.cmd_excuteTeDataTable
                With frm_UserAdnew
                    .Txt_Username.Text = MyTable.Rows(0)("Username").ToString
                    .Txt_Password.Text = MyTable.Rows(0)("Password").ToString
                    .Txt_Name.Text = MyTable.Rows(0)("Firstname").ToString
                    .Txt_Lastname.Text = MyTable.Rows(0)("Lastname").ToString
                    .Txt_Remark.Text = MyTable.Rows(0)("Remark").ToString
                    ' Each Chk value is converted implicitly to Boolean; a value that can't
                    ' convert throws and is reported by the outer Catch.
                    .CheckBox1.Checked = MyTable.Rows(0)("Chk_1")
                    .CheckBox2.Checked = MyTable.Rows(0)("Chk_2")
                    .CheckBox3.Checked = MyTable.Rows(0)("Chk_3")
                    .CheckBox4.Checked = MyTable.Rows(0)("Chk_4")
                    .CheckBox5.Checked = MyTable.Rows(0)("Chk_5")
                    .CheckBox6.Checked = MyTable.Rows(0)("Chk_6")
                    .CheckBox7.Checked = MyTable.Rows(0)("Chk_7")
                    .CheckBox8.Checked = MyTable.Rows(0)("Chk_8")
                    .CheckBox9.Checked = MyTable.Rows(0)("Chk_9")
                    .CheckBox10.Checked = MyTable.Rows(0)("Chk_10")
                    .CheckBox11.Checked = MyTable.Rows(0)("Chk_11")
                    .Lbl_Shop_ID.Text = MyTable.Rows(0)("Shop_ID").ToString
                    .Combo_Shop_Name.Text = MyTable.Rows(0)("Shop_Name").ToString
                    ' The save button is relabelled and turned red to mark the dialog as editing
                    ' an existing account.
                    .Btn_Save.Text = "แก้ใขข้อมูล"
                    .Btn_Save.ForeColor = Color.Red
                    .ShowDialog()
                End With
            ElseIf DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบรายการ" Then
                ' The prompt shows the full name from column 3; answering No leaves the account
                ' untouched.
                If M_cd.confirm("คุณต้องการดำเนินการ ลบรายการ " & DataGridView1.Rows(e.RowIndex).Cells(3).Value & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub '‘//ปุ่มยืนยันี่7/12/2023
                Try
                    M_cd.Sql = "delete from tb_User_Account where Username='" & Replace(Id, "'", "''") & "'"
                    ' A result of 0 means no row had that username, so a warning is shown and the
                    ' grid is not reloaded.
                    If M_cd.cmd_excuteNonquery = 0 Then M_cd.msg_confirm("ไม่สามารถลบได้ !", "แจ้งเตือน") : Exit Sub
                    M_cd.msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
                    ' The reload keeps the current search text, so the deleted account simply
                    ' drops out of the same filtered list.
                    Call Search_Data()
                Catch ex As Exception
                    ' This Catch covers the delete itself; errors in the edit lookup or dialog
                    ' reach the outer Catch.
                    M_cd.msg_confirm("กระบวนการผิดพลาด !" & ex.Message, "แจ้งเตือน") : Exit Sub
                End Try
            End If
        Catch ex As Exception
            M_cd.msg_confirm("กระบวนการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
