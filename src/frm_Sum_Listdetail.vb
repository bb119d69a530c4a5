' A Windows Forms screen that lists bank-book entries from tb_Book_Bank, filtered by date range,
' book, entry type and search text, either one row per entry or as totals grouped by book, detail
' and type. Search_Data is the hub: filter changes, the buttons and the Enter key all end in it.
' It stages a query in the shared Sql variable, fills ListView1 from cmd_excuteTeDataTable, then
' calls Total_Money and Color_Lisview. Edit, delete and picture actions read the focused row's
' bill number and detail back from fixed grid columns and query again, so they depend on the
' column order Search_Data writes. Pictures for a bill appear in a side panel that stays at zero
' width unless the picture checkbox is ticked.
Imports DevExpress.Utils
Public Class frm_Sum_Listdetail

    ''' <summary>
    ''' Fills the type combo with the four values Search_Data compares against, loads the book list,
    ''' runs a first search and collapses the picture panel.
    ''' </summary>
    Private Sub frm_Sum_Listdetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Combo_Type.Items.Clear()
        Combo_Type.Items.Add("ทั้งหมด")
        Combo_Type.Items.Add("รายรับ")
        Combo_Type.Items.Add("รายจ่าย")
        Combo_Type.Items.Add("ผลรวมรายการ")

        ' Grouping by Book_Name gives each book name once, sorted; the query is staged in Sql
        ' before the helper call, which takes no query text.
        Sql = "select Book_Name from tb_Book_Bank Group By Book_Name Order By Book_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_Book_Name_Search)

        ' Added after the loaded names, so it is the last entry; Search_Data and the reset button
        ' rely on this exact text to mean "no book filter".
        Combo_Book_Name_Search.Items.Add("สมุดบัญชีทั้งหมด")
        Search_Data()
        Group_Pic.Width = 0
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Function Sql_Text(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Builds one of eight queries from the book choice (all books or one) and the type choice,
    ''' fills the grid in the matching layout, then recomputes totals and row colors.
    ''' </summary>
    Friend Sub Search_Data()

        Cursor.Current = Cursors.WaitCursor
        ' Clears the gray placeholder so it is never used as search text; an empty search makes
        ' every LIKE '%%' match any non-null value.
        If txt_Search.Text = "รายการ / หมายเหตุ" Then txt_Search.Text = ""
        If Combo_Book_Name_Search.Text = "สมุดบัญชีทั้งหมด" Then
            If Combo_Type.Text = "ทั้งหมด" Then
                ' SQL evaluates AND before OR, so the date range is repeated in each OR group: a
                ' row in range matches if the search text appears in Detail, Remark or Bills.
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Remark like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Bills like '%" & Sql_Text(txt_Search.Text) & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายรับ" Then
                ' The combo text is used directly as the stored Type value; unlike the all-types
                ' query, only Detail and Remark are searched, not Bills.
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Remark like '%" & Sql_Text(txt_Search.Text) & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายจ่าย" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Remark like '%" & Sql_Text(txt_Search.Text) & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "ผลรวมรายการ" Then
                ' Totals mode: one row per Book_Name, Detail and Type, summing Qty and the stored
                ' T_M_RCV and T_M_pay columns; it is not filtered by type and searches Detail
                ' only.
                Sql = String.Format("select Book_Name,Type,Detail,sum(Qty)as Total_Qty,sum(T_M_RCV)as TotalRCV,sum(T_M_pay)as TotalPay from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' Group By Book_Name,Detail,Type Order By Book_Name ASC")
            End If
        Else
            If Combo_Type.Text = "ทั้งหมด" Then
                ' The book is matched by exact name, so only the chosen book's rows are returned.
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Remark like '%" & Sql_Text(txt_Search.Text) & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายรับ" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Remark like '%" & Sql_Text(txt_Search.Text) & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายจ่าย" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' OR FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Type='" & Sql_Text(Combo_Type.Text) & "' AND Remark like '%" & Sql_Text(txt_Search.Text) & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "ผลรวมรายการ" Then
                Sql = String.Format("select Book_Name,Type,Detail,sum(Qty)as Total_Qty,sum(T_M_RCV)as TotalRCV,sum(T_M_pay)as TotalPay from tb_Book_Bank Where FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "' AND Detail like '%" & Sql_Text(txt_Search.Text) & "%' Group By Book_Name,Detail,Type Order By Book_Name ASC")
            End If
        End If


        ' The two layouts share column positions 3 to 6 and 9 to 10, so Total_Money and
        ' Color_Lisview work on either; totals mode fills 12 columns, detail mode 14.
        If Combo_Type.Text = "ผลรวมรายการ" Then
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ListView1.Items.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim lvmn(11) As String
                ' Numbers rows from 1 because the count is read before the item is added.
                lvmn(0) = ListView1.Items.Count + 1
                ' Totals rows have no single date, bill or unit price, so those columns show "-";
                ' editing or deleting from this layout therefore finds no matching entry.
                lvmn(1) = "-"
                lvmn(2) = "-"
                lvmn(3) = dt.Rows(i).Item("Book_Name")
                lvmn(4) = dt.Rows(i).Item("Type")
                lvmn(5) = dt.Rows(i).Item("Detail")
                lvmn(6) = CDbl(dt.Rows(i).Item("Total_Qty")).ToString("#,##0")
                lvmn(7) = "-"
                lvmn(8) = "-"
                lvmn(9) = CDbl(dt.Rows(i).Item("TotalRCV")).ToString("#,##0.00")
                lvmn(10) = CDbl(dt.Rows(i).Item("TotalPay")).ToString("#,##0.00")
                lvmn(11) = "-"

                Dim itm = New ListViewItem(lvmn)
                ListView1.Items.Add(itm)
            Next
        Else
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ListView1.Items.Clear()

            For ii As Integer = 0 To dt.Rows.Count - 1
                Dim lvmn(13) As String
                lvmn(0) = ListView1.Items.Count + 1
                lvmn(1) = dt.Rows(ii).Item("Date")
                lvmn(2) = dt.Rows(ii).Item("Bills")
                lvmn(3) = dt.Rows(ii).Item("Book_Name")
                lvmn(4) = dt.Rows(ii).Item("Type")
                lvmn(5) = dt.Rows(ii).Item("Detail")
                lvmn(6) = CDbl(dt.Rows(ii).Item("Qty")).ToString("#,##0")
                lvmn(7) = CDbl(dt.Rows(ii).Item("M_RCV")).ToString("#,##0.00")
                lvmn(8) = CDbl(dt.Rows(ii).Item("M_Pay")).ToString("#,##0.00")

                ' Multiplies the formatted text in columns 6 and 7 through VB's implicit
                ' string-to-number conversion, e.g. "3" × "150.00" = 450 shown as "450.00"; the
                ' unit price is rounded to two places before multiplying, and the line total comes
                ' from Qty × unit price rather than the stored T_M_RCV column.
                Dim T_M_RCV As Double = lvmn(6) * lvmn(7)
                Dim T_M_pay As Double = lvmn(6) * lvmn(8)
                lvmn(9) = T_M_RCV.ToString("#,##0.00")
                lvmn(10) = T_M_pay.ToString("#,##0.00")

                ' Columns 12 and 13 exist only in detail mode.
                lvmn(11) = dt.Rows(ii).Item("Remark")
                lvmn(12) = dt.Rows(ii).Item("EM_RCV")
                lvmn(13) = dt.Rows(ii).Item("EM_Pay")
                Dim itm = New ListViewItem(lvmn)
                ListView1.Items.Add(itm)
            Next
        End If

        ' Stripes rows in pairs; with an odd count the loop stops before the last row, e.g. 5 rows
        ' colors rows 0 to 3 and leaves row 4 at its default.
        For itms As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(itms).BackColor = Color.White
            ListView1.Items(itms + 1).BackColor = Color.LightYellow
        Next

        Total_Money()
        Color_Lisview()

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sums the receipt column (9) and payment column (10) of whatever layout is shown and writes
    ''' both sums and their difference to the footer boxes.
    ''' </summary>
    Private Sub Total_Money()

        Dim C_Sum_Money_RCV As Double = Sum_Column_Currency(ListView1, 9)
        Dim C_Sum_Money_Pay As Double = Sum_Column_Currency(ListView1, 10)
        ' Net figure, e.g. receipts 1,500.00 minus payments 400.00 gives 1,100.00; it is negative
        ' when payments exceed receipts.
        Dim T_Money As Double = C_Sum_Money_RCV - C_Sum_Money_Pay

        Txt_Total_RCV_M.Text = C_Sum_Money_RCV.ToString("#,##0.00")
        Txt_Total_Pay_M.Text = C_Sum_Money_Pay.ToString("#,##0.00")
        Txt_Total_Money.Text = T_Money.ToString("#,##0.00")

    End Sub

    ''' <summary>
    ''' Applies the white and light-yellow striping, then sets each row's text color from its type
    ''' column.
    ''' </summary>
    Private Sub Color_Lisview()

        For items As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(items).BackColor = Color.White
            ListView1.Items(items + 1).BackColor = Color.LightYellow
        Next

        ' Column 4 holds Type in both layouts; expense rows turn red and every other value,
        ' including income, turns green.
        For item As Integer = 0 To ListView1.Items.Count - 1
            Dim A As String = ListView1.Items(item).SubItems(4).Text
            If A = "รายจ่าย" Then
                ListView1.Items(item).ForeColor = Color.Red
            Else
                ListView1.Items(item).ForeColor = Color.Green
            End If
        Next
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Resets every filter to today and to the all-books and all-types values, clears the book
    ''' labels and searches again.
    ''' </summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click

        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Combo_Type.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Combo_Book_Name_Search.Text = "สมุดบัญชีทั้งหมด"
        Lbl_Book_ID.Text = ""
        Lbl_Book_Name.Text = ""
        Search_Data()
    End Sub

    ''' <summary>
    ''' Shows the chosen book's account number and name, then refreshes the grid.
    ''' </summary>
    Private Sub Combo_Book_Search_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name_Search.SelectedIndexChanged
        Try
            ' Restricted to the shop ID shown in the main form's status bar; only the first
            ' matching row is used for the labels.
            Sql = "select * from tb_Book_Bank where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'AND Book_Name='" & Sql_Text(Combo_Book_Name_Search.Text) & "'"
            Dim dto As DataTable = cmd_excuteTeDataTable()

            Lbl_Book_ID.Text = "เลขบัญชี : " & dto.Rows(0).Item("Book_ID").ToString
            Lbl_Book_Name.Text = "ชื่อบัญชี : " & dto.Rows(0).Item("Book_Name").ToString

        Catch ex As Exception
            ' No matching row (e.g. the all-books entry) makes Rows(0) throw, and the labels are
            ' cleared here instead.
            Lbl_Book_Name.Text = ""
            Lbl_Book_ID.Text = ""
        End Try

        Search_Data()
    End Sub

    Private Sub Combo_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type.SelectedIndexChanged
        Search_Data()
    End Sub

    ''' <summary>
    ''' Enter runs the search; marking the key handled stops the text box from processing it
    ''' further.
    ''' </summary>
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Removes the placeholder on focus and switches the text to black, then calls Change_LANG_Thai
    ''' each time the box gets focus.
    ''' </summary>
    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        If txt_Search.Text = "รายการ / หมายเหตุ" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        Else
            txt_Search.ForeColor = Color.Black
        End If
        Change_LANG_Thai()
    End Sub

    ''' <summary>
    ''' Puts the gray placeholder back when the box is left empty; Search_Data strips it again
    ''' before querying.
    ''' </summary>
    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text = "" Then
            txt_Search.Text = "รายการ / หมายเหตุ"
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Edit_Items_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Edit_Items_ToolStripMenuItem.Click
        Edit_Items()
    End Sub

    ''' <summary>
    ''' Finds the focused entry again by bill number and detail, preloads the edit form's lists and
    ''' fields, and shows it modally.
    ''' </summary>
    Private Sub Edit_Items()

        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor

        Try

            ' FocusedItem is Nothing when no row has focus; the resulting exception goes to the
            ' message in the handler below.
            Dim I As Integer = ListView1.FocusedItem.Index
            Dim Bills As String = ListView1.Items(I).SubItems(2).Text
            Dim Detial As String = ListView1.Items(I).SubItems(5).Text

            ' Bill number (column 2) and detail (column 5) together select the record; with
            ' duplicates only the first row is used, and in totals mode the "-" bill finds
            ' nothing, so Rows(0) throws.
            Sql = "select * from tb_Book_Bank where Bills='" & Sql_Text(Bills) & "' AND Detail='" & Sql_Text(Detial) & "'"
            Dim dto As DataTable = cmd_excuteTeDataTable()
            Dim Types As String = dto.Rows(0).Item("Type").ToString

            With frm_Edit_Item
                .Comb_Book_Name.Items.Clear()
                .Combo_Detail.Items.Clear()

                Sql = "select Book_Name from tb_Book_Bank Group By Book_Name"
                cmd_excuteComboBoxAndListBox(.Comb_Book_Name)
                ' Offers only details already used by entries of the same type as the record being
                ' edited.
                Sql = "select Detail from tb_Book_Bank Where Type='" & Sql_Text(Types) & "' Group By Detail"
                cmd_excuteComboBoxAndListBox(.Combo_Detail)

                .Lbl_ID.Text = dto.Rows(0).Item("Bills").ToString
                .Lbl_Type.Text = dto.Rows(0).Item("Type").ToString
                ' The lists are filled before these Text values are set, so each current value is
                ' shown alongside its list of choices.
                .Comb_Book_Name.Text = dto.Rows(0).Item("Book_Name").ToString
                .Lbl_Detail.Text = dto.Rows(0).Item("Detail").ToString
                .Combo_Detail.Text = dto.Rows(0).Item("Detail").ToString
                .Txt_Qty.Text = dto.Rows(0).Item("Qty").ToString
                .Txt_Remark.Text = dto.Rows(0).Item("Remark").ToString
                ' Expense entries show their M_Pay amount and all others show M_RCV, so one money
                ' box serves both types.
                If Types = "รายจ่าย" Then
                    .Txt_Money.Text = CDbl(dto.Rows(0).Item("M_Pay")).ToString("#,##0.00")
                Else
                    .Txt_Money.Text = CDbl(dto.Rows(0).Item("M_RCV")).ToString("#,##0.00")
                End If

                .Color_Texbox()
                .ShowDialog()
            End With

        Catch ex As Exception
            msg_error("กรุณาเลือก รายการ ! " & ex.Message & " คุณไม่ควรเลือกชนิดเป็น ผลรวมรายการ !", "ผิดพลาด")
            Exit Sub
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Looks up the focused entry the same way as Edit_Items and fills the delete form's labels
    ''' before showing it modally.
    ''' </summary>
    Private Sub Delete_Item_Click(sender As Object, e As EventArgs) Handles Delete_Item.Click
        Try

            Dim I As Integer = ListView1.FocusedItem.Index
            Dim Bills As String = ListView1.Items(I).SubItems(2).Text
            Dim Detial As String = ListView1.Items(I).SubItems(5).Text

            Sql = "select * from tb_Book_Bank where Bills='" & Sql_Text(Bills) & "' AND Detail='" & Sql_Text(Detial) & "'"
            Dim dto As DataTable = cmd_excuteTeDataTable()
            Dim Types As String = dto.Rows(0).Item("Type").ToString

            With frm_Delete_Item
                .Lbl_ID.Text = dto.Rows(0).Item("Bills").ToString
                .Lbl_Book.Text = dto.Rows(0).Item("Book_Name").ToString
                .Lbl_Detail.Text = dto.Rows(0).Item("Detail").ToString
                If Types = "รายจ่าย" Then
                    .Lbl_Monney.Text = CDbl(dto.Rows(0).Item("M_Pay")).ToString("#,##0.00")
                Else
                    .Lbl_Monney.Text = CDbl(dto.Rows(0).Item("M_RCV")).ToString("#,##0.00")
                End If
                .Lbl_Remark.Text = dto.Rows(0).Item("Remark").ToString

                .ShowDialog()
            End With

        Catch ex As Exception
            msg_error("กรุณาเลือก รายการ ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Reads the current user's permission flags each time the menu opens, so a changed setting
    ''' applies without reopening this form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        Sql = "select Chk_11,Chk_12,Chk_13 from tb_User_Account where Username='" & Sql_Text(Frm_main.StatusLabel_Username.Text) & "'"

        Dim dto As DataTable = cmd_excuteTeDataTable()
        ' Only Chk_11 is used here; a value of 1 enables both edit and delete, and any other value
        ' disables both.
        Dim Chk_Change_Delete_Money As Integer = dto.Rows(0).Item("Chk_11")
        If Chk_Change_Delete_Money = 1 Then
            Delete_Item.Enabled = True
            Edit_Items_ToolStripMenuItem.Enabled = True
        Else
            Delete_Item.Enabled = False
            Edit_Items_ToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the focused bill's pictures into the side list only while the panel is shown;
    ''' exceptions are swallowed here.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If Chk_Show_Pic.Checked Then
            Cursor.Current = Cursors.WaitCursor
            Try
                Dim I As Integer = ListView1.FocusedItem.Index
                Dim Bills As String = ListView1.Items(I).SubItems(2).Text
                ListView_Pic.Items.Clear()
                Sql = String.Format("select Bills, NamePic, Pic from tb_Book_Bank_Pic where Bills ='" & Sql_Text(Bills) & "'")
                Dim dta As DataTable = cmd_excuteTeDataTable()
                ' Load_item gets the icon_nopicture resource together with the pic and NamePic
                ' column names.
                Load_item(ImageList1, ListView_Pic, dta, My.Resources.icon_nopicture, "pic", "NamePic")
                Cursor.Current = Cursors.Default
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the picture form for the focused row's bill, setting its bill label before Search_Pic
    ''' so that it runs against this bill.
    ''' </summary>
    Private Sub PicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PicToolStripMenuItem.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            With frm_Ad_Pic
                Dim I As Integer = ListView1.FocusedItem.Index
                Dim Bills As String = ListView1.Items(I).SubItems(2).Text
                .Lbl_Bills.Text = Bills
                .Search_Pic()
                .ShowDialog()
            End With
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            msg_error("ฟังชั่นนี้ ยังไม่พร้อมใช้งาน !", "ผิดพลาด")
        End Try
    End Sub

    Private Sub Show_Pic_Full_Click(sender As Object, e As EventArgs) Handles Show_Pic_Full.Click
        Get_Pic()
    End Sub

    Private Sub ListView_Pic_DoubleClick(sender As Object, e As EventArgs) Handles ListView_Pic.DoubleClick
        Get_Pic()
    End Sub

    ''' <summary>
    ''' Shows one picture at full size, loaded by name from Tb_Pic instead of tb_Book_Bank_Pic,
    ''' which feeds the side list.
    ''' </summary>
    Private Sub Get_Pic()
        Cursor.Current = Cursors.WaitCursor
        Dim C_File As String
        Try
        With frm_Show_Full_Pic

            C_File = ListView_Pic.FocusedItem.Text

            ' Only the text before the first "|" is used, trimmed, e.g. "receipt01 | 2" gives
            ' "receipt01"; text with no "|" is used whole.
            Dim stringSplit() As String = C_File.Split("|"c)

            stringSplit(0) = stringSplit(0).ToString().Trim()
            Dim namepic As String
            namepic = stringSplit(0)
            Sql = "select * from Tb_Pic where NamePic ='" & Sql_Text(namepic) & "'"
            Dim dta As DataTable = cmd_excuteTeDataTable()
            ' This needs a focused picture item and at least one matching Tb_Pic row; otherwise
            ' the handler below shows a message.
            Dim bytes() As Byte = dta.Rows(0).Item("pic")
            ' The stored bytes are decoded through a MemoryStream.
            .PictureBox1.Image = Image.FromStream(New IO.MemoryStream(bytes))

            .ShowDialog()
        End With
        Catch ex As Exception
            msg_error("กรุณาเลือก รายการ ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub
    ''' <summary>
    ''' The panel is hidden by collapsing its width to 0 rather than by changing Visible; 448 is its
    ''' shown width.
    ''' </summary>
    Private Sub Chk_Show_Pic_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Show_Pic.CheckedChanged
        If Chk_Show_Pic.Checked Then
            Group_Pic.Width = 448
        Else
            Group_Pic.Width = 0
        End If
    End Sub

    ''' <summary>
    ''' Unticking the box on close also collapses the panel through the CheckedChanged handler.
    ''' </summary>
    Private Sub frm_Sum_Listdetail_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Chk_Show_Pic.Checked = False
    End Sub

    ''' <summary>
    ''' Despite its name, this handles the arrow part of Btn_Search_Book and drops ContextMenuStrip3
    ''' just below the button.
    ''' </summary>
    Private Sub Btn_Export_Excell_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Search_Book.ArrowButtonClick
        ContextMenuStrip3.Show(Btn_Search_Book, 0, Btn_Search_Book.Height)
    End Sub

    ''' <summary>
    ''' The main part of the same split button opens frm_Search_Book_Bank modally.
    ''' </summary>
    Private Sub Btn_Export_Excell_Click(sender As Object, e As EventArgs) Handles Btn_Search_Book.Click
        PlaySoundEffect_Click()
        frm_Search_Book_Bank.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens frm_insert_Mouney modally.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        PlaySoundEffect_Click()
        frm_insert_Mouney.ShowDialog()
    End Sub

    ''' <summary>
    ''' Swallowing every typed key leaves picking from the list as the only way to change the text,
    ''' so it always equals one of the values Search_Data checks.
    ''' </summary>
    Private Sub Combo_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo_Book_Name_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Book_Name_Search.KeyPress
        e.Handled = True
    End Sub
End Class
