' Runs a money-recording form. On load it fills shop, customer, staff and autocomplete lists from
' the database. Picking a shop limits the book list to books the logged-in user is permitted to
' use, and picking a book or customer fills their detail fields. Line items are typed into text
' boxes chained by Enter and arrow keys, checked by Btn_Ad_Click and appended to DataGridView1 by
' To_datagridview_OK, or entered straight into the grid, whose add and delete columns insert or
' remove rows. Grid cells are read by index (2 row number, 3 group, 5 detail, 6 quantity, 7 unit,
' 8 unit price, 9 line amount, 10 remark), and every change ends in Calcultor_Total, which
' reformats the cells and rewrites the two total boxes.
Imports System.IO

Partial Public Class frm_Save_Money
    Inherits DevExpress.XtraEditors.XtraForm

#Region " เครื่องบันทึก "
    ''' <summary>
    ''' Builds the next bill number as the server date in yyMMdd, a dash, and a six-digit counter.
    ''' The counter is one more than the highest suffix found in tb_Book_ACC across all rows, so it
    ''' does not restart when the date changes. Example: YMD "210601" and highest suffix "000041"
    ''' give CheckID 41, NewID 42 and "210601-000042".
    ''' </summary>
    Friend Sub genarate_Grp_Prd_ID()
        ' Takes the date from the database server, not the client clock, so every workstation
        ' numbers bills by the same day.
        M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd')as YMD"
        Dim dt_2 As DataTable = M_cd.cmd_excuteTeDataTable
        Dim D1 As String = dt_2.Rows(0).Item("YMD")
        Try

            M_cd.Sql = "select count(LineID) from tb_Book_ACC"
            ' An empty tb_Book_ACC has no suffix to read, so numbering starts at 000001.
            If M_cd.cmd_excuteScalar > 0 Then
                ' Takes up to 10 characters after the first dash of Number and keeps the top value
                ' after sorting those suffix strings in descending order.
                M_cd.Sql = "select Top(1) SUBSTRING(Number,CHARINDEX('-',Number)+1,10)as Maxid from tb_Book_ACC Order by Maxid DESC"
                ' The suffix is converted to Integer here, so a suffix that is not a number throws
                ' and lands in the Catch below.
                Dim CheckID As Integer = M_cd.cmd_excuteScalar
                Dim NewID = CheckID + 1
                Txt_Bil_ID.Text = D1 & "-" & NewID.ToString.PadLeft(6, "0"c)

            Else
                Txt_Bil_ID.Text = D1 & "-" & "000001"
            End If

            ' The print copy is filled only on the success path; after an error it keeps its
            ' previous value.
            Txt_Bil_ID_Print.Text = Txt_Bil_ID.Text

        Catch ex As Exception
            M_cd.msg_confirm("ระบบรันหมายเลขผิดพลาด  ! รูปแบบตัวอย่าง ( 210601-000000 ) " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the logged-in user's rights and fills every list the form uses. It then formats the
    ''' grid and selects the starting navigation page.
    ''' </summary>
    Private Sub frm_Save_Money_Load(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' Single quotes in the username are doubled so the value stays inside the SQL string
        ' literal; the same is done in every query below that embeds typed or selected text.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim User_Role As DataTable = M_cd.cmd_excuteTeDataTable

        ' Reads row 0 without checking the row count, so it expects the username to exist in
        ' tb_User_Account; with no match, Rows(0) throws.
        Chk_10 = User_Role.Rows(0)("Chk_10").ToString()

        M_cd.Sql = "select Shop_Name from View_Shop_Select Where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_ShopName)

        M_cd.Sql = "SELECT DISTINCT Cus_Name_Last FROM Tb_Customer ORDER BY Cus_Name_Last ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_CusName)

        M_cd.Sql = "SELECT DISTINCT GroupType FROM tb_Gruoup_Type ORDER BY GroupType ASC"
        M_cd.cmd_excuteTextboxAutocomplete(Txt_Group)

        M_cd.Sql = "SELECT DISTINCT Detail FROM tb_Book_ACC ORDER BY Detail ASC"
        M_cd.cmd_excuteTextboxAutocomplete(Txt_Detail)

        M_cd.Sql = "SELECT DISTINCT Unit FROM tb_Book_ACC ORDER BY Unit ASC"
        M_cd.cmd_excuteTextboxAutocomplete(Txt_Unit)

        M_cd.Sql = "SELECT DISTINCT EM_RCV FROM tb_Book_ACC ORDER BY EM_RCV ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_EmRCV)
        ' The receiver defaults to the logged-in user's full name. Only a user whose Chk_10 flag
        ' is "1" may change it.
        Combo_EmRCV.Text = Frm_main.Lbl_User_Ful_Name.Text

        If Chk_10 = "1" Then
            Combo_EmRCV.Enabled = True
        Else
            Combo_EmRCV.Enabled = False
        End If

        M_cd.Sql = "SELECT DISTINCT EM_Pay FROM tb_Book_ACC ORDER BY EM_Pay ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_EmCheck)

        M_cd.Sql = "SELECT DISTINCT Approve FROM tb_Book_ACC ORDER BY Approve ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Approve)


        M_cd.Sql = "SELECT DISTINCT M_BookName FROM tb_Book_ACC ORDER BY M_BookName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_M_BookName)

        ' Addresses columns by index, so reordering the grid's columns in the designer changes
        ' which columns these settings hit. Columns 2 (row number) and 9 (line amount) are made
        ' read-only because the code itself fills them.
        With DataGridView1
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Font = New System.Drawing.Font("Tahoma", 11, System.Drawing.FontStyle.Regular)
            .Columns(2).ReadOnly = True
            .Columns(9).ReadOnly = True
        End With

        NavigationFrame2.SelectedPage = NavigationPage4

        ' The printed bill title comes from the saved application setting Bil_Title.
        Combo_Print_Bil_RCV.Text = My.Settings.Bil_Title

    End Sub

    Private Sub Combo_ShopName_SelectedValueChanged(sender As Object, e As EventArgs) Handles Combo_ShopName.SelectedValueChanged

    End Sub

    ''' <summary>
    ''' Empties the book list before refilling it, so books from the previously chosen shop cannot
    ''' remain selectable. It then copies the first tb_Shop row with this name into the shop fields.
    ''' When no shop row matches, the shop fields keep their old values.
    ''' </summary>
    Private Sub Combo_ShopName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_ShopName.SelectedIndexChanged

        Combo_BookName.Text = ""
        Combo_BookName.Items.Clear()

        ' Joins the permission, picture and shop tables, so only books this user is granted for
        ' the selected shop are listed.
        M_cd.Sql = "select TPER.Book_Name FROM Tb_Pic_Book TPIC inner join Tb_Permission_Book TPER ON TPIC.Book_Number=TPER.Book_Number inner join tb_Shop TSH ON TPER.Shop_ID=TSH.Shop_ID Where TPER.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND TSH.Shop_Name='" & Combo_ShopName.Text.Replace("'", "''") & "' ORDER BY TPER.Book_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_BookName)

        M_cd.Sql = "select * from tb_Shop where Shop_Name='" & Combo_ShopName.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count > 0 Then
            Lbl_Shop_ID.Text = dt.Rows(0).Item("Shop_ID").ToString
            Txt_Shop_Name.Text = dt.Rows(0).Item("Shop_Name").ToString
            ' Address lines and phone are joined with single spaces into one display field. Empty
            ' columns still leave their separating spaces.
            Txt_Shop_Add.Text = dt.Rows(0).Item("Shop_Address").ToString & " " & dt.Rows(0).Item("Shop_Address2").ToString & " " &
            dt.Rows(0).Item("Shop_Phone").ToString

        End If

        NavigationFrame1.SelectedPage = NavigationPage1
    End Sub

    ''' <summary>
    ''' Looks the book up by both name and username, so only a book the user holds permission for
    ''' fills Txt_Book_ID and Txt_BookName.
    ''' </summary>
    Private Sub Combo_BookName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BookName.SelectedIndexChanged
        M_cd.Sql = "select * from Tb_Permission_Book where Book_name='" & Combo_BookName.Text.Replace("'", "''") & "' AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count > 0 Then
            Txt_Book_ID.Text = dt.Rows(0).Item("Book_Number").ToString
            Txt_BookName.Text = dt.Rows(0).Item("Book_Name").ToString
        End If

        NavigationFrame1.SelectedPage = NavigationPage2
    End Sub

    ''' <summary>
    ''' Looks the customer up by the Cus_Name_Last text and uses the first matching row, so two
    ''' customers with the same value show only the first one's details.
    ''' </summary>
    Private Sub Combo_CusName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_CusName.SelectedIndexChanged
        M_cd.Sql = "select * from Tb_Customer where Cus_Name_Last='" & Combo_CusName.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count > 0 Then
            Lbl_Cus_ID.Text = dt.Rows(0).Item("Cus_ID").ToString
            Txt_CusName.Text = dt.Rows(0).Item("Cus_Name_Last").ToString
            Txt_CusAdd.Text = dt.Rows(0).Item("Cus_Address").ToString & " " & dt.Rows(0).Item("Cus_Address2").ToString & " " &
            dt.Rows(0).Item("Cus_Phone").ToString & " " & dt.Rows(0).Item("Cus_Email").ToString & " " &
            dt.Rows(0).Item("Cus_BookName").ToString

            ' The picture is cleared and its group hidden before loading, so a customer without a
            ' picture never shows the previous customer's image.
            PictureBox1.Image = Nothing
            GroupBox1.Visible = False

            Try
                ' A null or unreadable Cus_Pic throws here. The empty Catch leaves the image as
                ' Nothing, and the check below then keeps the group hidden.
                Dim byteArray As Byte() = dt.Rows(0)("Cus_Pic")
                PictureBox1.Image = Image.FromStream(New MemoryStream(byteArray))

            Catch ex As Exception

            End Try
            If PictureBox1.Image Is Nothing Then
                GroupBox1.Visible = False
            Else
                GroupBox1.Visible = True
            End If

        End If

        NavigationFrame1.SelectedPage = NavigationPage3
    End Sub

    ''' <summary>
    ''' Marks every keystroke as handled, so these fields cannot be typed into and change only when
    ''' code sets them.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress, Combo_Print_Bil_RCV.KeyPress, Txt_Total_Qty.KeyPress, Txt_Total_Price.KeyPress, Txt_Type_M.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Empties the form's fields through Clear_TextBox when the form closes.
    ''' </summary>
    Private Sub frm_Save_Money_FormClosing(sender As Object, e As FormClosingEventArgs)
        Clear_TextBox()
    End Sub

#End Region

    ''' <summary>
    ''' Handles clicks on the grid's add and delete columns. Any exception is swallowed, for example
    ''' a header click, where e.RowIndex is -1.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                Dim nRowIndes As Integer = .Rows.Count
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    ' A new row is added only when the clicked row has a numeric quantity (cell
                    ' 6), a numeric price (cell 8), and both group (cell 3) and detail (cell 5)
                    ' set. A missing group or detail adds nothing and shows no message.
                    If IsNumeric(.Rows(e.RowIndex).Cells(6).Value) = False Then
                        M_cd.msg_confirm("กรุณากรอกข้อมูล จำนวน ให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf IsNumeric(.Rows(e.RowIndex).Cells(8).Value) = False Then
                        M_cd.msg_confirm("กรุณากรอกข้อมูล ราคา ให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf .Rows(e.RowIndex).Cells(3).Value Is Nothing Or .Rows(e.RowIndex).Cells(5).Value Is Nothing Then

                    Else
                        Ad_New_Rows()
                    End If

                End If

                If DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                    If M_cd.confirm("คุณต้องการลบรายการ ( " & .Rows(e.RowIndex).Cells(2).Value & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                        Exit Sub
                    End If

                    ' Removes CurrentRow, the row the click made current. It then renumbers column
                    ' 2 from 1 so numbering stays contiguous, and recomputes the totals.
                    DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
                    For nRow = 0 To DataGridView1.Rows.Count - 1
                        DataGridView1.Rows(nRow).Cells(2).Value = nRow + 1
                    Next
                    Calcultor_Total()

                End If

            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends an empty grid row with default values for direct typing. nRowIndes is read before
    ''' Rows.Add, so it equals the new row's index: with 3 rows, the new row is index 3 and shows
    ''' number 4.
    ''' </summary>
    Private Sub Ad_New_Rows()
        With DataGridView1
            Dim nRowIndes As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(nRowIndes).Height = 30
            .Rows(nRowIndes).Cells(2).Value = nRowIndes + 1
            .Rows(nRowIndes).Cells(4).Value = "-"
            .Rows(nRowIndes).Cells(6).Value = "1.00"
            .Rows(nRowIndes).Cells(8).Value = "0.00"
            .Rows(nRowIndes).Cells(9).Value = "0.00"
            .Rows(nRowIndes).Cells(10).Value = ""

            ' Moves the current cell to column 2 of the last row, which is the row just added.
            DataGridView1.CurrentCell = DataGridView1(2, DataGridView1.RowCount - 1)
        End With
    End Sub

    ''' <summary>
    ''' Recomputes totals after each cell edit. A non-numeric quantity or unit price shows a message
    ''' and returns before Calcultor_Total, so the totals keep their previous values.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        With DataGridView1
            Dim oC As DataGridViewCell = .CurrentCell
            Dim nC As Integer = oC.ColumnIndex

            If DataGridView1.Columns(oC.ColumnIndex).HeaderText = "จำนวน" Then
                If IsNumeric(.Rows(oC.RowIndex).Cells(6).Value) = False Then
                    M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
            ElseIf DataGridView1.Columns(oC.ColumnIndex).HeaderText = "ราคา/หน่วย" Then
                If IsNumeric(.Rows(oC.RowIndex).Cells(8).Value) = False Then
                    M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If

            Calcultor_Total()
        End With

    End Sub

    ''' <summary>
    ''' Works in two passes. The first parses each row's quantity and unit price, writes both back
    ''' in "#,##0.00" format and sets the line amount. Example: quantity 2 and price 1250.5 give
    ''' "2.00", "1,250.50" and "2,501.00". Any non-numeric cell throws, shows a message and exits
    ''' before the totals are touched. The second pass sums quantity and amount into Txt_Total_Qty
    ''' and Txt_Total_Price.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Try
            Dim P1 As Double
            For nR1 = 0 To (DataGridView1.Rows.Count) - 1
                Dim Qty = CDbl(DataGridView1.Rows(nR1).Cells(6).Value)
                Dim Price = CDbl(DataGridView1.Rows(nR1).Cells(8).Value)
                P1 = Qty * Price
                ' Cells hold formatted strings with group separators. Both passes convert them
                ' again through CDbl under the current culture.
                DataGridView1.Rows(nR1).Cells(6).Value = Qty.ToString("#,##0.00")
                DataGridView1.Rows(nR1).Cells(8).Value = Price.ToString("#,##0.00")
                DataGridView1.Rows(nR1).Cells(9).Value = P1.ToString("#,##0.00")
            Next

        Catch ex As Exception
            M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !" & vbNewLine & vbNewLine & "ในคอลัม ( จำนวน - ราคา/หน่วย )", "แจ้งเตือน")
            Exit Sub
        End Try
        Dim Total_Qty1, Total_Price, Total_Qty2, Total_Price2, Total_Qty3, Total_Price3, Any1 As Double
        Total_Qty1 = 0
        Total_Price = 0
        Total_Qty2 = 0
        Total_Price2 = 0
        Total_Qty3 = 0
        Total_Price3 = 0
        Any1 = 0

        With DataGridView1
            For nR As Integer = 0 To DataGridView1.RowCount - 1
                ' Totals are read from the strings the first pass just wrote, so they use the same
                ' rounded two-decimal values that are shown.
                Total_Qty1 += Convert.ToDouble(CDbl(.Rows(nR).Cells(6).Value))
                Total_Price += Convert.ToDouble(CDbl(.Rows(nR).Cells(9).Value))
            Next

            Txt_Total_Qty.Text = Total_Qty1.ToString("#,##0.00")
            Txt_Total_Price.Text = Total_Price.ToString("#,##0.00")

        End With
    End Sub

    ''' <summary>
    ''' Makes Enter move across the grid. In most cells it advances to the next column, wrapping to
    ''' column 0 after the last through Mod Columns.Count. Exceptions are swallowed.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        Try
            With DataGridView1
                Dim oC As DataGridViewCell = .CurrentCell
                Dim nC As Integer = oC.ColumnIndex

                If e.KeyCode = Keys.Enter Then
                    If DataGridView1.Columns(oC.ColumnIndex).HeaderText = "เพิ่ม" Then
                        ' Enter on the add column validates like a click does. It differs in one
                        ' case: when group or detail is missing, focus moves on to the next column
                        ' instead of doing nothing.
                        If IsNumeric(.Rows(oC.RowIndex).Cells(6).Value) = False Then
                            M_cd.msg_confirm("กรุณากรอกข้อมูล จำนวน ให้ถูกต้อง !", "แจ้งเตือน")
                            Exit Sub
                        ElseIf IsNumeric(.Rows(oC.RowIndex).Cells(8).Value) = False Then
                            M_cd.msg_confirm("กรุณากรอกข้อมูล ราคา ให้ถูกต้อง !", "แจ้งเตือน")
                            Exit Sub
                        ElseIf .Rows(oC.RowIndex).Cells(3).Value Is Nothing Or .Rows(oC.RowIndex).Cells(5).Value Is Nothing Then
                            nC = (nC + 1) Mod .Columns.Count
                            oC = .CurrentRow.Cells(nC)
                            .CurrentCell = oC
                            e.Handled = True
                        Else
                            Ad_New_Rows()
                        End If

                    ElseIf DataGridView1.Columns(oC.ColumnIndex).HeaderText = "ลบ" Then
                        Dim Row_No As Integer = .Rows.Count
                        ' Enter on the delete column removes a row only while more than one row
                        ' exists, so the grid always keeps at least one row. With a single row,
                        ' Enter just moves on.
                        If Row_No > 1 Then
                            If M_cd.confirm("คุณต้องการลบรายการ ( " & DataGridView1.Rows(oC.RowIndex).Cells(2).Value & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            .Rows.RemoveAt(.CurrentRow.Index)
                            For nRow = 0 To DataGridView1.Rows.Count - 1
                                DataGridView1.Rows(nRow).Cells(2).Value = nRow + 1
                            Next
                            Calcultor_Total()
                        Else
                            nC = (nC + 1) Mod .Columns.Count
                            oC = .CurrentRow.Cells(nC)
                            .CurrentCell = oC
                            e.Handled = True

                        End If
                    ElseIf DataGridView1.Columns(oC.ColumnIndex).HeaderText = "จำนวน" Then

                        ' In the quantity and unit price cells, Enter advances only when the value
                        ' is numeric; otherwise the cell stays current so the entry can be fixed.
                        If IsNumeric(.Rows(oC.RowIndex).Cells(6).Value) = True Then
                            nC = (nC + 1) Mod .Columns.Count
                            oC = .CurrentRow.Cells(nC)
                            .CurrentCell = oC
                            e.Handled = True
                        End If
                    ElseIf DataGridView1.Columns(oC.ColumnIndex).HeaderText = "ราคา/หน่วย" Then
                        If IsNumeric(.Rows(oC.RowIndex).Cells(8).Value) = True Then
                            nC = (nC + 1) Mod .Columns.Count
                            oC = .CurrentRow.Cells(nC)
                            .CurrentCell = oC
                            e.Handled = True
                        End If

                    Else
                        nC = (nC + 1) Mod .Columns.Count
                        oC = .CurrentRow.Cells(nC)
                        .CurrentCell = oC
                        e.Handled = True
                    End If

                End If

            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The shop box advances on Enter only. The boxes after it also accept the Right arrow, and
    ''' from Txt_Detail onward Left steps back to the previous field.
    ''' </summary>
    Private Sub Combo_ShopName_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_ShopName.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Combo_BookName.Focus()
            Combo_BookName.SelectAll()
        End If
    End Sub

    Private Sub Combo_BookName_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_BookName.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            e.Handled = True
            Combo_CusName.Focus()
            Combo_CusName.SelectAll()
        End If
    End Sub

    Private Sub Combo_CusName_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_CusName.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            e.Handled = True
            Txt_Group.Focus()
            Txt_Group.SelectAll()
        End If
    End Sub

    Private Sub Txt_Group_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Group.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            e.Handled = True
            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
        End If
    End Sub

    Private Sub Txt_Detail_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Detail.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            e.Handled = True
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            Txt_Group.Focus()
            Txt_Group.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Txt_Qty and Txt_Price handle Enter in KeyPress by checking Chr(13) and handle the arrows in
    ''' KeyDown. Setting Handled in KeyPress keeps the Enter character out of the text.
    ''' </summary>
    Private Sub Txt_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Unit.Focus()
            Txt_Unit.SelectAll()
        End If
    End Sub

    Private Sub Txt_Qty_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Qty.KeyDown
        If e.KeyCode = Keys.Right Then
            e.Handled = True
            Txt_Unit.Focus()
            Txt_Unit.SelectAll()
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
        End If
    End Sub

    Private Sub Txt_Unit_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Unit.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            e.Handled = True
            Txt_Price.Focus()
            Txt_Price.SelectAll()
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
        End If
    End Sub

    Private Sub Txt_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Remark.Focus()
            Txt_Remark.SelectAll()
        End If
    End Sub

    Private Sub Txt_Price_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Price.KeyDown
        If e.KeyCode = Keys.Right Then
            e.Handled = True
            Txt_Remark.Focus()
            Txt_Remark.SelectAll()
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            Txt_Unit.Focus()
            Txt_Unit.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The last field in the chain sends focus to Btn_Ad, so the next Enter can press the button.
    ''' </summary>
    Private Sub Txt_Remark_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Remark.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Ad.Focus()
        End If
    End Sub

    Private Sub Txt_Remark_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Remark.KeyDown
        If e.KeyCode = Keys.Right Then
            e.Handled = True
            Btn_Ad.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            Txt_Price.Focus()
            Txt_Price.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Checks the entry fields in a fixed order and focuses the first one that fails. Group, detail
    ''' and unit must not still hold their gray placeholder text. Quantity and price must be
    ''' numeric, and the unit must not be a number.
    ''' </summary>
    Private Sub Btn_Ad_Click(sender As Object, e As EventArgs) Handles Btn_Ad.Click
        If Txt_Group.Text = "กลุ่มประเภท" Then
            Txt_Group.Focus()
            M_cd.msg_confirm("กรุณากรอกข้อมูล !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Detail.Text = "รายการ" Then
            Txt_Detail.Focus()
            M_cd.msg_confirm("กรุณากรอกข้อมูล !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Unit.Text = "หน่วยนับ" Then
            Txt_Unit.Focus()
            M_cd.msg_confirm("กรุณากรอกข้อมูล !", "แจ้งเตือน")
            Exit Sub
        ElseIf IsNumeric(Txt_Qty.Text) = False Then
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
            M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        ElseIf IsNumeric(Txt_Unit.Text) = True Then
            Txt_Unit.Focus()
            Txt_Unit.SelectAll()
            M_cd.msg_confirm("หน่วยนับ กรุณาระบุเป็นตัวอักษร !", "แจ้งเตือน")
            Exit Sub
        ElseIf IsNumeric(Txt_Price.Text) = False Then
            Txt_Price.Focus()
            Txt_Price.SelectAll()
            M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Runs only after every check above has passed.
        To_datagridview_OK()

    End Sub

    ''' <summary>
    ''' Appends the entry boxes as one grid row, then resets them for the next item. CDbl expects
    ''' Txt_Qty and Txt_Price to hold numbers, which Btn_Ad_Click checks before calling; any other
    ''' caller must check them first.
    ''' </summary>
    Friend Sub To_datagridview_OK()
        With DataGridView1
            Dim nRowIndes As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(nRowIndes).Height = 30
            .Rows(nRowIndes).Cells(2).Value = nRowIndes + 1
            .Rows(nRowIndes).Cells(3).Value = Txt_Group.Text
            .Rows(nRowIndes).Cells(4).Value = "-"
            .Rows(nRowIndes).Cells(5).Value = Txt_Detail.Text
            .Rows(nRowIndes).Cells(6).Value = CDbl(Txt_Qty.Text).ToString("#,##0.00")
            .Rows(nRowIndes).Cells(7).Value = Txt_Unit.Text
            .Rows(nRowIndes).Cells(8).Value = CDbl(Txt_Price.Text).ToString("#,##0.00")
            Dim P1 As Double
            ' Computes the line amount from the raw text values, not from the rounded strings
            ' written to cells 6 and 8.
            P1 = CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)
            .Rows(nRowIndes).Cells(9).Value = P1.ToString("#,##0.00")
            ' A remark still showing its placeholder is stored as an empty string, not as the
            ' placeholder text.
            If Txt_Remark.Text = "หมายเหตุ" Then
                .Rows(nRowIndes).Cells(10).Value = ""
            Else
                .Rows(nRowIndes).Cells(10).Value = Txt_Remark.Text
            End If

            DataGridView1.CurrentCell = DataGridView1(2, DataGridView1.RowCount - 1)
        End With

        ' Restores each box to its gray placeholder text and the numeric defaults, so the
        ' placeholder checks in Btn_Ad_Click apply again to the next item.
        Txt_Group.Clear()
        Txt_Group.Text = "กลุ่มประเภท"
        Txt_Group.ForeColor = Color.Gray
        Txt_Detail.Clear()
        Txt_Detail.Text = "รายการ"
        Txt_Detail.ForeColor = Color.Gray
        Txt_Qty.Text = "1.00"
        Txt_Unit.Clear()
        Txt_Unit.Text = "หน่วยนับ"
        Txt_Unit.ForeColor = Color.Gray
        Txt_Price.Text = "0.00"
        Txt_Remark.Clear()
        Txt_Remark.Text = "หมายเหตุ"
        Txt_Remark.ForeColor = Color.Gray
        Txt_Group.Focus()

        ' Totals are recomputed after the inputs are reset, so they include the row just added.
        Calcultor_Total()

    End Sub

End Class
