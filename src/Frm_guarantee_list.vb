''' <summary>
''' Lists the current shop's guarantee records for a date range, filtered by guarantee ID or
''' customer name, and opens them in Frm_Guarantee_Ad to create or edit them. Search_Data fills the
''' ListView and adds a totals row. Get_Dat_Listview loads the focused row's record and its linked
''' employee, address and book-bank data into the detail form, then shows it modally.
''' Btn_Delete_Click removes the book-bank link row and then the guarantee row. Each query is built
''' in the shared Sql variable before a cmd_excute call, and the shop and user come from Frm_main's
''' labels.
''' </summary>
Public Class Frm_Guarantee_list

    Dim RowsID As Integer = 0

    Private Sub Frm_Guarantee_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Search_Data puts the cursor back to Default when it finishes.
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        ' The list is filled at once, using the date pickers' initial values.
        Call Search_Data()

    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click


        ' This puts the shared detail form in new-record mode: a fresh ID and a blue "save data"
        ' button. Get_Dat_Listview uses a red "edit data" button instead.
        With Frm_Guarantee_Ad
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' With an empty filter, LIKE '%%' matches any non-null ID, so every record in the date
        ' range is listed.
        txt_Search.Text = ""
        Call Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Marking the Enter key as handled stops it reaching the text box, so only the search
            ' runs.
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' The shop and date conditions appear on both sides of the OR because AND binds tighter
        ' than OR. Without them, a name match would ignore the shop and dates. Single quotes are
        ' doubled so typed text stays inside the SQL literals. FORMAT with the 'TH' culture adds a
        ' display-ready date column, Gur_DateTH.
        Sql = String.Format("select Format(Gur_Date,'dd MMM yyyy','TH')as Gur_DateTH, * from TB_Guarantee TGUR inner join TB_Customer TCS ON TGUR.Gur_CusID=TCS.CS_ID " &
              "Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.Gur_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.Gur_ID like '%" & txt_Search.Text.Replace("'", "''") & "%' OR " &
              "TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.Gur_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & txt_Search.Text.Replace("'", "''") & "%'")

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        ' Each result row becomes seven columns: sequence number, date, ID, customer name, address
        ' with phone, amount and user.
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim arr(6) As String
            ' The number is taken from the current item count, so rows are numbered 1, 2, 3 in
            ' query order.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = dt.Rows(i)("Gur_DateTH").ToString
            arr(2) = dt.Rows(i)("Gur_ID").ToString
            arr(3) = dt.Rows(i)("CS_Name").ToString
            arr(4) = dt.Rows(i)("CS_ad1").ToString & " " & dt.Rows(i)("CS_ad2").ToString & " " & dt.Rows(i)("CS_ad3").ToString & " " & dt.Rows(i)("CS_ad4").ToString &
                     " " & dt.Rows(i)("CS_ad5").ToString & " " & dt.Rows(i)("CS_ad6").ToString & " " & dt.Rows(i)("CS_ad7").ToString & " " & dt.Rows(i)("CS_Phone").ToString
            ' The amount is shown with grouping and two decimals, so 1234.5 becomes 1,234.50.
            ' Sum_Column_Currency later reads this text back.
            arr(5) = CDbl(dt.Rows(i)("Gur_Money")).ToString("#,##0.00")
            arr(6) = dt.Rows(i)("UserName").ToString
            Dim itm = New ListViewItem(arr)
            ListView1.Items.Add(itm)
        Next
        ' Rows are coloured in pairs, and stopping at Count - 2 keeps i + 1 in range. With 5 rows,
        ' i = 0 and 2 colour rows 0 to 3, and row 4 keeps the default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        ' The sum is taken before the totals row is added, so the total does not count itself.
        Dim Sum As Double = CDbl(Sum_Column_Currency(ListView1, 5))
        Dim arr2(6) As String
        ' The totals row has text only in the label and amount columns. Its empty ID column is how
        ' Get_Dat_Listview and the context menu recognise it and refuse to act on it.
        arr2(4) = "ยอดรวม "
        arr2(5) = Sum.ToString("#,##0.00")
        Dim itm1 As ListViewItem
        itm1 = New ListViewItem(arr2)
        ListView1.Items.Add(itm1)

        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Call Get_Dat_Listview()


    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call Get_Dat_Listview()

    End Sub

    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            ' The row comes from FocusedItem, not the selection, and this local shadows the class
            ' field.
            Dim RowsID As Integer = ListView1.FocusedItem.Index
            Dim Bil_Id As String = ListView1.Items(RowsID).SubItems(2).Text
            ' An empty ID means the totals row, so nothing is opened.
            If Bil_Id = "" Then
                Exit Sub
            End If
            With Frm_Guarantee_Ad
                ' The employee table is joined twice, once for each salesperson. The second copy's
                ' ID and name are aliased as EM_ID2 and EM_Name2 so they can be told apart from
                ' the first in SELECT *. Because of the inner joins, a row is returned only if the
                ' customer, both employees and the purchase address all exist.
                Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2 from TB_Guarantee TGUR inner join TB_Customer TCS ON TGUR.Gur_CusID=TCS.CS_ID " &
                      "inner join TB_Emproyee TEM ON TGUR.Gur_SaleID=TEM.EM_ID " &
                      "inner join TB_Emproyee TEM2 ON TGUR.Gur_SaleID2=TEM2.EM_ID " &
                      "inner join TB_AddPurchase TAdd ON TGUR.Gur_AddID=TAdd.AD_ID " &
                      "Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.Gur_ID='" & Bil_Id.Replace("'", "''") & "'"

                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Txt_Bil_ID.Text = dt.Rows(0)("Gur_ID").ToString
                .Txt_Add_ID.Text = dt.Rows(0)("Gur_AddID").ToString
                .DateTimePicker1.Value = dt.Rows(0)("Gur_Date").ToString
                .Txt_Cus_ID.Text = dt.Rows(0)("Gur_CusID").ToString
                .Txt_EM_ID.Text = dt.Rows(0)("Gur_SaleID").ToString
                .Txt_EM_Name.Text = dt.Rows(0)("EM_Name").ToString
                .Txt_EM_ID2.Text = dt.Rows(0)("EM_ID2").ToString
                .Txt_EM_Name2.Text = dt.Rows(0)("EM_Name2").ToString
                .Txt_GurFull_ID.Text = dt.Rows(0)("Gur_Full_ID").ToString
                .Txt_Money.Text = CDbl(dt.Rows(0)("Gur_Money")).ToString("#,##0.00")
                .Txt_Add_Name.Text = dt.Rows(0)("AD_ad1").ToString & " " & dt.Rows(0)("AD_ad2").ToString & " " & dt.Rows(0)("AD_ad3").ToString & " " & dt.Rows(0)("AD_ad4").ToString & " " & dt.Rows(0)("AD_ad5").ToString & " " & dt.Rows(0)("AD_ad6").ToString & " " & dt.Rows(0)("AD_ad7").ToString
                .Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString & " " & dt.Rows(0)("CS_ad1").ToString & " " & dt.Rows(0)("CS_ad2").ToString & " " & dt.Rows(0)("CS_ad3").ToString & " " & dt.Rows(0)("CS_ad4").ToString & " " & dt.Rows(0)("CS_ad5").ToString & " " & dt.Rows(0)("CS_ad6").ToString & " " & dt.Rows(0)("CS_ad7").ToString

                .Txt_GF_Cus_Name.Text = dt.Rows(0)("Gur_GF_CusName").ToString
                .Txt_Gur_Prd_Name.Text = dt.Rows(0)("Gur_GF_PrdName").ToString
                .Txt_Product_Geev.Text = dt.Rows(0)("Gur_ProductGeev").ToString

                ' A red button puts the shared form in edit mode, as opposed to the blue
                ' new-record mode.
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim dt3 As DataTable = cmd_excuteTeDataTable()
                ' The user's Chk_12 flag must equal "1" for saving to be allowed. The same flag
                ' controls the Delete menu item.
                If dt3.Rows(0)("Chk_12") = "1" Then
                    .btn_Save.Enabled = True
                Else
                    .btn_Save.Enabled = False
                End If

                ' The book-bank link is found by matching Bil_Number to the guarantee ID. It
                ' supplies the book name and bill ID shown on the form.
                Sql = "select Book_Name, Bil_ID from TB_Guarantee TGUR inner join TB_Book_Bank_Sub TBS ON TGUR.Gur_ID=TBS.Bil_Number " &
                      "inner join TB_Book_Bank TB ON TBS.Book_ID=TB.Book_ID " &
                      "Where TBS.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Bil_Number='" & dt.Rows(0)("Gur_ID").ToString.Replace("'", "''") & "'"
                Dim dt2 As DataTable = cmd_excuteTeDataTable()
                .Combo_BookNameControl.Text = dt2.Rows(0)("Book_Name").ToString
                .Lbl_Bil_ID.Text = dt2.Rows(0)("Bil_ID").ToString

                ' The form is shown modally. This list is not refreshed after it closes.
                .ShowDialog()
            End With
        Else
            ' With nothing selected, a warning asks the user to choose an item.
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items start enabled and are then narrowed by the row type and the user's
        ' permission.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Open_Bill.Enabled = True
            Btn_Delete.Enabled = True
            Dim RowsID As Integer = ListView1.FocusedItem.Index
            If ListView1.Items(RowsID).SubItems(2).Text = "" Then
                Btn_Open_Bill.Enabled = False
                Btn_Delete.Enabled = False
            Else
                ' Unlike the permission query in Get_Dat_Listview, this one also filters by
                ' Shop_ID. Open stays enabled whatever Chk_12 holds.
                Sql = "select * from tb_User_Account Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                If dt1.Rows(0)("Chk_12") = "1" Then
                    Btn_Delete.Enabled = True
                Else
                    Btn_Delete.Enabled = False
                End If
            End If
        Else
            Btn_Open_Bill.Enabled = False
            Btn_Delete.Enabled = False
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim RowsID As Integer = ListView1.FocusedItem.Index
            Dim Bil_Id As String = ListView1.Items(RowsID).SubItems(2).Text
            Dim Name As String = ListView1.Items(RowsID).SubItems(3).Text
            ' A row whose ID is "0" is refused with a "cannot be processed" warning.
            If Bil_Id = "0" Then
                msg_confirm("ข้อมูลนี้ ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
            ' The user confirms, with the ID and customer name shown. Answering No leaves the data
            ' unchanged.
            If confirm("คุณต้องการลบข้อมูล หมายเลข ID   " & Bil_Id & " " & vbNewLine & vbNewLine &
                               " ชื่อ   " & Name & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' The book-bank link row is deleted first. If no link row is deleted, the method stops
            ' before the guarantee row is touched, so a guarantee with no link row cannot be
            ' removed here.
            Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Bil_Number='" & Bil_Id.Replace("'", "''") & "'"
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูล TB_Book_Bank_Sub ได้ !", "ผิดพลาด")
                Exit Sub
            End If

            ' The guarantee is deleted in a separate statement, after its link row has already
            ' been removed.
            Sql = "delete from TB_Guarantee Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Gur_ID = '" & Bil_Id.Replace("'", "''") & "'"
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            End If

            PlaySoundEffect_Delete()

            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            ' The list is rebuilt so the deleted row and the total update.
            Call Search_Data()
        End If

    End Sub
End Class
