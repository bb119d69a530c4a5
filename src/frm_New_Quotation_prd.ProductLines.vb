' Builds the product-picking side of the quotation form, where lines are collected in ListView1
' and the totals are recomputed from them. Every query is assembled as text in the shared Sql
' variable and run by the cmd_excute* helpers, so each step sets Sql just before its call.
' Products are searched into a text list or a picture list; a double-click opens a serial picker
' or a price dialog, depending on the product's Prd_SN flag. Deletions remove both the ListView1
' rows and the matching tb_Quotation_Prd_SN rows, then Call_Total refreshes the footer.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.IO.Ports
Partial Public Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each apostrophe so a value can sit inside a single-quoted SQL literal; Nothing
    ''' becomes an empty string. For example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Function Sql_Text(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Writes the next quotation number into txt_Qt_ID in the form shop ID, "-", prefix, two-digit
    ''' Thai-era year, six-digit counter.
    ''' </summary>
    Friend Sub genarate_ID()
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
        Dim _Dt_set As DataTable = cmd_excuteTeDataTable()
        ' Reads the first settings row for the shop. This lookup sits outside the Try, so a shop
        ' with no settings row raises here rather than showing the message below.
        Dim bill_set As String = _Dt_set.Rows(0).Item("BL")

        ' A prefix of "-" means no prefix has been set. The settings dialog opens modally and the
        ' method exits without producing a number.
        If bill_set = "-" Then
            msg_confirm("กรุณาตั้งค่า อักษรนำหน้าหมายเลขเอกสาร !", "แจ้งเตือน")
            With frm_Program_Setting
                .Txt_Number_Billng.Focus()
                .ShowDialog()
            End With
            Exit Sub

        End If

        Try
            'เลขที่บิลภาษาไทย
            'หากไม่มีการรันเลขที่หรือเอกสาร จากฐานข้อมูลในแต่ละเลข จะทำการกำหนดค่าตั้นต้นค่อนไป ผ่านเงื่อนไข if else  นะค่ะ-----

            Sql = "select count(LineID) from tb_Quotation Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            ' The count query stays in Sql, so the call below runs it a second time to get the
            ' counter.
            If cmd_excuteScalar() > 0 Then

                ' Adds 543 to the Gregorian year to get the Buddhist-era year, and Mid keeps its
                ' 3rd and 4th digits. For example, 2000 becomes 2543, which gives "43".
                Dim year As String = CStr(Date.Now.Year + 543)
                Dim year2 = Mid(year, 3, 2)

                ' The counter is the row count plus one, not a maximum of existing IDs. With shop
                ' S1, prefix QT and 5 rows, the count 5 becomes 6 and the ID is S1-QT43000006.
                Dim newcode As Integer = cmd_excuteScalar() + 1

                Dim Qt_ID As String = Frm_main.StatusLbl_Shop_ID.Text & "-" & bill_set & year2 & newcode.ToString().PadLeft(6, "0"c)

                txt_Qt_ID.Text = Qt_ID


            Else
                'ปีตรวจสอบยังเป็นค่าว่างอยู่ ยังไม่มีเลขที่เอกสาร ให้วิ่งเข้าเงื่อนไขนี้-----

                Dim year As String = CStr(Date.Now.Year + 543)
                Dim year2 = Mid(year, 3, 2)
                ' With no rows yet the counter starts at 000001. This gives the same six-digit
                ' form that PadLeft produces in the other branch.
                Dim newcode As String = "000001"
                Dim Qt_ID As String = Frm_main.StatusLbl_Shop_ID.Text & "-" & bill_set & year2 & newcode

                txt_Qt_ID.Text = Qt_ID
            End If

        Catch ex As Exception
            msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูลได้ !", "ผิดพลาด")
        End Try

    End Sub

    ''' <summary>
    ''' Clears the customer and total fields, then recomputes the totals from whatever lines remain
    ''' in ListView1, which this button does not clear.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        Clear_texbox()
        Call_Total()
    End Sub

    ''' <summary>
    ''' Resets customer details, the date and most total boxes. Txt_Total_Price is not touched here
    ''' and is only refreshed by Call_Total.
    ''' </summary>
    Private Sub Clear_texbox()
        DateTimePicker1.Value = Today

        txt_Cus_ID.Text = ""
        txt_Cus_Name.Text = ""

        txt_Total_Qty.Text = ""
        Txt_Total_DiscountNex.Text = ""
        txt_Total_SaleNex.Text = ""

        Lbl_Cus_id.Text = ""
        Lbl_Cus_Name.Text = ""
        Lbl_Cus_Address.Text = ""
        Lbl_Cus_Address2.Text = ""
        Lbl_Cus_Phone.Text = ""
        Lbl_Cus_Email.Text = ""
        Lbl_CusTaxID.Text = ""
        Chk_Credit.Checked = False
        Combo_Detail.Text = "-"
    End Sub

    ''' <summary>
    ''' Copies the shop's row into the header labels. If no row exists, Rows(0) throws and the catch
    ''' shows the error with the exception text.
    ''' </summary>
    Private Sub Get_data_Shop_totexbox()
        Try
            Sql = "select * from tb_Shop Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            Lbl_shp_ID.Text = Dt.Rows(0).Item("Shop_ID").ToString
            Lbl_shp_Name.Text = Dt.Rows(0).Item("shop_Name").ToString
            Lbl_shp_Address.Text = Dt.Rows(0).Item("shop_Address").ToString
            Lbl_shp_Address2.Text = Dt.Rows(0).Item("shop_Address2").ToString
            Lbl_shp_Phone.Text = Dt.Rows(0).Item("shop_Phone").ToString
            Lbl_shp_Email.Text = Dt.Rows(0).Item("shop_Email").ToString
            Lbl_TaxID.Text = Dt.Rows(0).Item("Shop_Tax_ID").ToString
        Catch ex As Exception
            msg_error("ยังไม่พบข้อมูล Shop ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Loads every product of the shop into the picture list. Load_Sale_item_frm_Sale receives the
    ''' image list, the column names to read and a fallback icon for products without a picture.
    ''' </summary>
    Public Sub Reset_Listview_Prd_Pic()
        Sql = String.Format("select prd_id, prd_name, prd_pic, Prd_Sale from tb_product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'")
        Dim _Dt As DataTable = cmd_excuteTeDataTable()
        Load_Sale_item_frm_Sale(ImageList1, ListView_prd_Pic, _Dt, My.Resources.icon_nopicture, "prd_pic", "prd_id", "prd_name", "prd_Sale")
    End Sub

    ''' <summary>
    ''' Keeps exactly one of the two product lists visible, depending on the picture checkbox.
    ''' </summary>
    Private Sub Chk_Show_Pic_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Show_Pic.CheckedChanged
        M_gn.PlaySoundEffect_Click()

        If Chk_Show_Pic.Checked = True Then
            ListView_prd_Pic.Visible = True
            ListView_Prd.Visible = False
        Else
            ListView_prd_Pic.Visible = False
            ListView_Prd.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The group is cleared before the search text. Because of that order, the TextChanged handler
    ''' sees an empty group and skips its reload.
    ''' </summary>
    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click
        M_gn.PlaySoundEffect_Click()
        Comb_grp.Text = ""
        txt_Search.Text = ""
    End Sub

    ''' <summary>
    ''' Only the text list is refreshed on a group change; the picture list waits for the search
    ''' button.
    ''' </summary>
    Private Sub Comb_grp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_grp.SelectedIndexChanged
        M_gn.PlaySoundEffect_Click()
        Search_product()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_product()
        Search_product_Pic()
    End Sub

    ''' <summary>
    ''' Live search while typing runs only when a group is chosen. Without a group, the search
    ''' button has to be pressed.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        If Comb_grp.Text <> "" Then
            Search_product()
            Search_product_Pic()
        End If
    End Sub

    ''' <summary>
    ''' Runs only in picture mode and fetches at most 40 products.
    ''' </summary>
    Private Sub Search_product_Pic()
        If Chk_Show_Pic.Checked = True Then
            Cursor.Current = Cursors.WaitCursor
            If Comb_grp.Text = "" Then
                ' Each side of the OR repeats the Shop_ID test because AND binds tighter than OR.
                ' That keeps both the ID match and the name match inside the shop. An empty search
                ' gives '%%', which matches any non-null value.
                Sql = String.Format("select TOP(40) prd_id, prd_name, prd_pic, Prd_Sale from tb_product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_Name like '%" & Sql_Text(txt_Search.Text) & "%'")
            Else
                ' Adds the group filter to both OR branches in the same way.
                Sql = String.Format("select TOP(40) prd_id, prd_name, prd_pic, Prd_Sale from tb_product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name like '%" & Sql_Text(Comb_grp.Text) & "%' AND prd_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name like '%" & Sql_Text(Comb_grp.Text) & "%' AND prd_Name like '%" & Sql_Text(txt_Search.Text) & "%'")
            End If

            Dim _Dt As DataTable = cmd_excuteTeDataTable()
            Load_Sale_item_frm_Sale(ImageList1, ListView_prd_Pic, _Dt, My.Resources.icon_nopicture, "prd_pic", "prd_id", "prd_name", "prd_Sale")
            Cursor.Current = Cursors.Default
        Else

        End If
    End Sub
    ''' <summary>
    ''' Refills the text list with up to 100 matching products, using the same WHERE layout as
    ''' Search_product_Pic, and then re-stripes the rows.
    ''' </summary>
    Public Sub Search_product()
        If Comb_grp.Text = "" Then
            Sql = String.Format("select TOP(100) prd_id,prd_name,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Point,Prd_Discount from tb_product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_Name like '%" & Sql_Text(txt_Search.Text) & "%'")
        Else

            Sql = String.Format("select TOP(100) prd_id,prd_name,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Point,Prd_Discount from tb_product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name like '%" & Sql_Text(Comb_grp.Text) & "%' AND prd_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name like '%" & Sql_Text(Comb_grp.Text) & "%' AND prd_Name like '%" & Sql_Text(txt_Search.Text) & "%'")

        End If
        Dim _Dt As DataTable = cmd_excuteTeDataTable()
        ListView_Prd.Items.Clear()

        For i As Integer = 0 To _Dt.Rows.Count - 1
            ' Slot 0 holds a 1-based running number taken from the current item count. Slots 1 to
            ' 8 hold the product fields, with the numeric ones formatted to two decimals.
            Dim str As String() = New String(10) {}
            Dim results As ListViewItem
            str(0) = (ListView_Prd.Items.Count + 1).ToString
            str(1) = _Dt.Rows(i).Item("prd_id")
            str(2) = _Dt.Rows(i).Item("prd_name")
            str(3) = CDbl(_Dt.Rows(i).Item("Prd_Qty")).ToString("#,##0.00")
            str(4) = _Dt.Rows(i).Item("Prd_Unit")
            str(5) = CDbl(_Dt.Rows(i).Item("Prd_Cos")).ToString("#,##0.00")
            str(6) = CDbl(_Dt.Rows(i).Item("Prd_Sale")).ToString("#,##0.00")
            str(7) = CDbl(_Dt.Rows(i).Item("Prd_Point")).ToString("#,##0.00")
            str(8) = CDbl(_Dt.Rows(i).Item("Prd_Discount")).ToString("#,##0.00")
            results = New ListViewItem(str)
            ListView_Prd.Items.Add(results)
        Next
        Color_Listview_Prd()
    End Sub

    ''' <summary>
    ''' Opens the product maintenance form only when the user's Chk_2 value equals 1. If that form
    ''' is already visible, it is closed and reopened modally.
    ''' </summary>
    Private Sub txt_Search_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Search.ButtonClick
        M_gn.PlaySoundEffect_Click()
        Sql = "select Chk_2 from tb_User_Account where Username='" & Sql_Text(Frm_main.StatusLabel_Username.Text) & "'"
        Dim data As Double = cmd_excuteScalar()
        If data = 1 Then
            If frm_Product.Visible = True Then
                frm_Product.Close()
                frm_Product.ShowDialog()
            Else
                frm_Product.ShowDialog()
            End If
        Else
            msg_confirm("คุณยังไม่ได้รับสิทธิ์ในการดำเนินงานนี้ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, deletes every serial row stored for this shop and quotation. A failed
    ''' delete is ignored, and the lines and totals are cleared regardless.
    ''' </summary>
    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click
        M_gn.PlaySoundEffect_Click()
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try

            Sql = "delete from tb_Quotation_Prd_SN where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND QT_ID='" & Sql_Text(txt_Qt_ID.Text) & "'"
            If cmd_excuteNonquery() = 0 Then
            Else
            End If
        Catch ex As Exception
        End Try

        ListView1.Items.Clear()
        Call_Total()

        PlaySoundEffect_Delete()
    End Sub

    ''' <summary>
    ''' Stripes the rows in pairs. With 5 items, i takes 0 and 2, which colours items 0 to 3, and
    ''' the odd last item keeps its previous colour.
    ''' </summary>
    Friend Sub Color_Listview1()
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.Bisque
        Next
    End Sub

    Friend Sub Color_Listview_Prd()
        For i As Integer = 0 To ListView_Prd.Items.Count - 2 Step 2
            ListView_Prd.Items(i).BackColor = Color.White
            ListView_Prd.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub
    ''' <summary>
    ''' Deletes the selected line along with that product's serial rows for this quotation, then
    ''' renumbers, re-stripes and retotals.
    ''' </summary>
    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        M_gn.PlaySoundEffect_Click()
        If ListView1.SelectedItems.Count > 0 Then
            Dim prd_id As String = ListView1.SelectedItems(0).SubItems(1).Text
            Dim Prd_name As String = ListView1.SelectedItems(0).SubItems(2).Text
            ' Column 10 is read here. Adnew_Prd_ID leaves that slot empty.
            Dim Prd_id_sn As String = ListView1.SelectedItems(0).SubItems(10).Text
            Dim unit As String = ListView1.SelectedItems(0).SubItems(4).Text
            Dim DisCount As String = ListView1.SelectedItems(0).SubItems(8).Text
            Dim net_total As String = ListView1.SelectedItems(0).SubItems(9).Text
            If confirm("  รายการสินค้า " & prd_id & "  " & Prd_name & "   " & vbCrLf & vbCrLf & "คุณต้องการลบรายการสินค้านี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                Try
                    Sql = "delete from tb_Quotation_Prd_SN where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND QT_ID='" & Sql_Text(txt_Qt_ID.Text) & "' AND Prd_ID='" & Sql_Text(prd_id) & "'"
                    If cmd_excuteNonquery() = 0 Then
                    Else
                    End If
                Catch ex As Exception
                End Try
                ListView1.Items.Remove(ListView1.SelectedItems(0))

                PlaySoundEffect_Delete()
            Else
                ' This Else belongs to the confirmation, so it runs when the user answers No while
                ' a line is selected.
                msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด")
            End If

            Dim myitem As Integer
            ' Renumbers the first column from 1. The Integer plus the string "1" is evaluated
            ' numerically, so item 0 gets 1, item 1 gets 2, and so on. This loop also runs when
            ' the delete was declined.
            For myitem = 0 To ListView1.Items.Count - 1
                ListView1.Items(myitem).Text = myitem + (1.ToString)
            Next
        End If
        Color_Listview1()
        Call_Total()

    End Sub

    ''' <summary>
    ''' Accepts a drag as a copy only when the payload is a ListViewItem.
    ''' </summary>
    Private Sub ListView_prd_Pic_DragEnter(sender As Object, e As DragEventArgs) Handles ListView_prd_Pic.DragEnter
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then
            Exit Sub
        End If

        If e.Data.GetDataPresent(GetType(System.Windows.Forms.ListViewItem)) = True _
       Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Starts a copy drag that carries the dragged ListViewItem itself as its data.
    ''' </summary>
    Private Sub ListView_prd_Pic_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView_prd_Pic.ItemDrag
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then
            Exit Sub
        End If
        Dim objListView As ListView = CType(sender, ListView)
        objListView.DoDragDrop(e.Item, DragDropEffects.Copy)
        objListView = Nothing
    End Sub

    ''' <summary>
    ''' ListView1 takes the same ListViewItem payload as a copy, without the sender check.
    ''' </summary>
    Private Sub ListView1_DragEnter(sender As Object, e As DragEventArgs) Handles ListView1.DragEnter
        If e.Data.GetDataPresent(GetType(System.Windows.Forms.ListViewItem)) = True _
       Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Appends one quotation line from the first row of whatever query Sql already holds. The
    ''' caller must set Sql to a product query with the columns read below before calling.
    ''' </summary>
    Private Sub Adnew_Prd_ID()
        Dim _Dt_Prd As DataTable = cmd_excuteTeDataTable()
        Dim str As String() = New String(15) {}
        Dim results As ListViewItem
        str(0) = (ListView1.Items.Count + 1).ToString
        str(1) = _Dt_Prd.Rows(0).Item("prd_id")
        str(2) = _Dt_Prd.Rows(0).Item("prd_name")
        str(3) = _Dt_Prd.Rows(0).Item("prd_unit")
        ' New lines start at quantity 1. Column 6 is quantity times price, column 7 is the
        ' discount percent, column 8 is the discount amount, and column 9 is the net.
        str(4) = (1).ToString("#,##0")
        str(5) = CDbl(_Dt_Prd.Rows(0).Item("Prd_Sale")).ToString("#,##0.00")
        Dim Net_total = CDbl(str(4)) * CDbl(str(5))
        str(6) = (Net_total).ToString("#,##0.00")
        Dim prd_Dis As Double = CDbl(_Dt_Prd.Rows(0).Item("prd_Discount"))
        str(7) = (prd_Dis).ToString("#,##0.00")
        ' For example, price 200 with discount 10 gives a gross of 200, a discount of 200 × 10 /
        ' 100 = 20 and a net of 180. The formatted strings are converted back to numbers here.
        Dim Tong_Dis = (Net_total * str(7) / 100)
        str(8) = Tong_Dis.ToString("#,##0.00")
        Dim Net = (Net_total - str(8))
        str(9) = (Net).ToString("#,##0.00")

        ' Column 10 is left empty. Columns 11 and 12 hold the points per unit and the points times
        ' quantity, so 5 points at quantity 1 gives 5.00.
        Dim prd_Point As Double = CDbl(_Dt_Prd.Rows(0).Item("Prd_Point"))
        str(11) = (prd_Point).ToString("#,##0.00")
        Dim Tong_Point = CDbl(str(4)) * CDbl(str(11))
        str(12) = (Tong_Point).ToString("#,##0.00")
        results = New ListViewItem(str)
        ListView1.Items.Add(results)
    End Sub

    ''' <summary>
    ''' Besides accepting the copy, this switches the tab control to XtraTabPage6.
    ''' </summary>
    Private Sub ListView_Prd_DragEnter(sender As Object, e As DragEventArgs) Handles ListView_Prd.DragEnter
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then
            Exit Sub
        End If

        If e.Data.GetDataPresent(GetType(System.Windows.Forms.ListViewItem)) = True _
       Then
            e.Effect = DragDropEffects.Copy
            XtraTabControl2.SelectedTabPage = XtraTabPage6
        End If
    End Sub

    ''' <summary>
    ''' Starts the same ListViewItem copy drag as the picture list.
    ''' </summary>
    Private Sub ListView_Prd_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView_Prd.ItemDrag
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then
            Exit Sub
        End If
        Dim objListView As ListView = CType(sender, ListView)
        objListView.DoDragDrop(e.Item, DragDropEffects.Copy)
        objListView = Nothing
    End Sub

    ''' <summary>
    ''' Takes the product ID as the trimmed text before the first '|' in the focused item. With no
    ''' focused item, the exception is caught and reported.
    ''' </summary>
    Private Sub ListView_prd_Pic_DoubleClick(sender As Object, e As EventArgs) Handles ListView_prd_Pic.DoubleClick
        Try
            Dim str_text As String = ListView_prd_Pic.FocusedItem.Text
            Dim str_a() As String = str_text.Split("|"c)
            str_a(0) = str_a(0).ToString.Trim

            Sql = "select prd_id,prd_name,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Point,Prd_Discount from tb_Product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_ID='" & Sql_Text(str_a(0)) & "'"
            Dim _Dt_prd As DataTable = cmd_excuteTeDataTable()

            'up ข้อมูล
            With frm_New_Quotation_Prc_Selec
                ' Fills the price dialog with the raw database values. The text-list path formats
                ' these values to two decimals instead.
                .txt_Prd_ID.Text = _Dt_prd.Rows(0).Item("prd_ID").ToString
                .Lbl_Prd_Name.Text = _Dt_prd.Rows(0).Item("prd_Name").ToString
                .Lbl_Unit.Text = _Dt_prd.Rows(0).Item("prd_Unit").ToString


                .txt_Prd_DisCount.Text = _Dt_prd.Rows(0).Item("Prd_Discount").ToString
                .txt_Prc_Sale.Text = _Dt_prd.Rows(0).Item("prd_Sale").ToString
                .txt_Prd_Qty.Text = 1
                .btn_Confirm.Visible = True
                .ShowDialog()
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก รายการสินค้า ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' FocusedItem is used outside any Try, so a double-click with no focused item throws. The
    ''' product ID comes from column 1 of the text list.
    ''' </summary>
    Private Sub ListView_Prd_DoubleClick(sender As Object, e As EventArgs) Handles ListView_Prd.DoubleClick
        Dim val = ListView_Prd.FocusedItem.Index

        Dim Prd_ID As String = ListView_Prd.Items.Item(val).SubItems(1).Text
        Sql = "select Prd_ID,Prd_Name,Prd_SN from tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_ID='" & Sql_Text(Prd_ID) & "'"
        Dim _Dt_prd As DataTable = cmd_excuteTeDataTable()
        Dim Product_Name As String = _Dt_prd.Rows(0).Item("Prd_Name")
        ' Prd_SN equal to 1 selects the serial-number picker. Any other value goes to the price
        ' dialog.
        Dim Product_SN As Integer = _Dt_prd.Rows(0).Item("Prd_SN")


        '################ serial here #################
        If Product_SN = 1 Then
            msg_confirm("สินค้ามีซีเรียล", "แจ้งเตือน")
            Dim _Dt As DataTable

            Try
                ' Preloads serial rows for this shop, quotation and product. On failure the picker
                ' shows the list as cleared.
                Sql = "select * from tb_Quotation_Prd_SN where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND QT_ID='" & Sql_Text(txt_Qt_ID.Text) & "' AND Prd_ID='" & Sql_Text(Prd_ID) & "'"
                _Dt = cmd_excuteTeDataTable()
                With frm_New_Quotation_prd_SN
                    .ListView1.Items.Clear()
                    ' Rebuilds the picker's list from the stored serial rows: a running number,
                    ' then the ID, name and serial.
                    For j As Integer = 0 To _Dt.Rows.Count - 1
                        Dim str As String() = New String(4) {}
                        Dim results As ListViewItem
                        str(0) = (.ListView1.Items.Count + 1).ToString
                        str(1) = _Dt.Rows(j).Item("Prd_ID")
                        str(2) = _Dt.Rows(j).Item("Prd_Name")
                        str(3) = _Dt.Rows(j).Item("Prd_SN")
                        results = New ListViewItem(str)
                        .ListView1.Items.Add(results)
                    Next
                    .Color_Listview1()
                End With

            Catch ex As Exception
                frm_New_Quotation_prd_SN.ListView1.Items.Clear()
                frm_New_Quotation_prd_SN.Color_Listview1()
                msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูลได้ ! " & ex.Message, "ผิดพลาด")
            End Try

            ' Passes the product and the current quotation ID to the picker, then opens it modally
            ' with focus on the barcode box.
            With frm_New_Quotation_prd_SN
                .Txt_Prd_Id.Text = Prd_ID
                .Txt_Prd_Name.Text = Product_Name
                .LbL_QT_ID.Text = txt_Qt_ID.Text

                .txt_Scan_Barcode.Focus()
                .ShowDialog()

            End With
        Else
            '#################  end ############################
            XtraTabControl2.SelectedTabPage = XtraTabPage6
            Try

                'up ข้อมูล
                Sql = "select prd_id,prd_name,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Point,Prd_Discount from tb_Product where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND prd_ID='" & Sql_Text(Prd_ID) & "'"
                Dim _Dt_prod As DataTable = cmd_excuteTeDataTable()
                With frm_New_Quotation_Prc_Selec
                    .txt_Prd_ID.Text = _Dt_prod.Rows(0).Item("prd_ID").ToString
                    .Lbl_Prd_Name.Text = _Dt_prod.Rows(0).Item("prd_Name").ToString
                    .Lbl_Unit.Text = _Dt_prod.Rows(0).Item("prd_Unit").ToString


                    .txt_Prd_DisCount.Text = CDbl(_Dt_prod.Rows(0).Item("Prd_Discount")).ToString("#,##0.00")
                    .txt_Prc_Sale.Text = CDbl(_Dt_prod.Rows(0).Item("prd_Sale")).ToString("#,##0.00")
                    .txt_Prd_Qty.Text = 1
                    .btn_Confirm.Visible = True
                    .ShowDialog()
                End With
            Catch ex As Exception
                msg_error("กรุณาเลือก รายการสินค้า ! " & ex.Message, "ผิดพลาด")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the footer from ListView1 columns 4 (quantity), 6 (gross), 8 (discount) and 9
    ''' (net), using the layout built by Adnew_Prd_ID. Quantity is shown without decimals and the
    ''' amounts with two.
    ''' </summary>
    Friend Sub Call_Total()
        Dim total_qty As Double = M_listview.Sum_Column_Currency(ListView1, 4)
        Dim Total_Price As Double = M_listview.Sum_Column_Currency(ListView1, 6)
        Dim Total_DiscountNext As Double = M_listview.Sum_Column_Currency(ListView1, 8)
        Dim Total_Next As Double = M_listview.Sum_Column_Currency(ListView1, 9)

        txt_Total_Qty.Text = total_qty.ToString("#,##0")
        Txt_Total_Price.Text = Total_Price.ToString("#,##0.00")
        Txt_Total_DiscountNex.Text = Total_DiscountNext.ToString("#,##0.00")
        txt_Total_SaleNex.Text = Total_Next.ToString("#,##0.00")
    End Sub

End Class
