' Prepares the receipt form and runs its product searches. Load fills the group and bank combos,
' the shop labels, the product list and the VAT type, then shows or hides the cost columns
' according to the user's CHK_15 flag. Queries pass through the shared Sql field, so each helper
' call must come right after Sql is assigned. Search results go either to ListView_Prd (products)
' or to ListView2 (past receipt lines), depending on Chk_Hist_Prd. genarate_ID builds the next
' receipt number from program settings and the highest existing number.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class frm_New_Recive_Prd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_New_Recive_Prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'ค้นหาสินค้าแบบที่เลือกหาเป็นหมวดๆ กรองด้วยหมวดสินค้า
        Sql = "select Grp_prd_Name from tb_Gruop_Product ORDER BY Grp_prd_Name ASC "
        ' The helper takes its query from the Sql value assigned just above.
        cmd_excuteComboBoxAndListBox(Comb_grp)


        ' A failure while loading the bank list is swallowed, so the form still opens.
        Try
            Sql = "select Book_Name from tb_Book_Bank Group By Book_Name ORDER BY Book_Name ASC "
            cmd_excuteComboBoxAndListBox(Combo_BK_Name)
        Catch ex As Exception

        End Try
        Get_data_Shop_totexbox()
        Search_product()
        ' A scan with no quantity typed adds 1.
        txt_Ad_Qty1.Text = "1"

        Call_Total()

        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' This needs a settings row for the shop; with none, Rows(0) throws during load.
        Vat_Type.Text = dt.Rows(0)("Vat_Ount")


        'Chk ROle
        Sql = "select * from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "'"
        Dim dt2 As DataTable = cmd_excuteTeDataTable()
        ' Chk_15 is kept in a form field because ListView1_ColumnWidthChanging reads it later.
        Chk_15 = dt2.Rows(0)("CHK_15").ToString
        ' "1" shows the cost and total cost columns and the cost panels. Any other value hides
        ' them by setting the column widths to 0.
        If Chk_15 = "1" Then
            ListView1.Columns.Item(5).Width = "100"
            ListView1.Columns.Item(7).Width = "150"
            Panel_price_cost.Visible = True
            PanelControl_price_cost.Visible = True
        Else
            ListView1.Columns.Item(5).Width = "0"
            ListView1.Columns.Item(7).Width = "0"
            Panel_price_cost.Visible = False
            PanelControl_price_cost.Visible = False

        End If

    End Sub
    Private Sub ListView1_ColumnWidthChanging(sender As Object, e As ColumnWidthChangingEventArgs) Handles ListView1.ColumnWidthChanging
        ' With Chk_15 at "0", resizing columns 5, 7 or 8 is cancelled, so the user cannot drag a
        ' hidden cost column back into view.
        If Chk_15 = "0" Then
            If e.ColumnIndex = "5" Or e.ColumnIndex = "7" Then
                e.NewWidth = "0"
                e.Cancel = True
            ElseIf e.ColumnIndex = "8" Then
                e.NewWidth = "0"
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txt_Grp_Prd_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_DL_ID.ButtonClick
        PlaySoundEffect_Click()
        frm_New_Rcv_DL_Search.ShowDialog()
    End Sub

    ''' <summary>
    ''' The number is the shop id, a dash, the RV prefix from settings, two year digits and a
    ''' six-digit sequence. The year digits are the third and fourth digits of the current year plus
    ''' 543.
    ''' </summary>
    Friend Sub genarate_ID()
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim Number As String = dt.Rows(0)("RV")
        ' "-" means no prefix has been set. The settings dialog opens and the receipt number stays
        ' as it was.
        If Number = "-" Then
            msg_confirm("กรุณาตั้งค่า อักษรนำหน้าหมายเลขเอกสาร !", "แจ้งเตือน")
            With frm_Program_Setting
                .Txt_Number_Recive.Focus()
                .ShowDialog()
            End With
            Exit Sub
        End If
        Try


            ' Takes the highest value of the last six characters over every receipt of the shop,
            ' whatever their year, and returns 0 when there are none.
            Sql = "select isnull(max(cast(right(Rcv_ID,6) as int)),0) from tb_Recive Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"

            If cmd_excuteScalar() > 0 Then
                Dim Y1 As String = CInt(Date.Now.Year) + 543
                Dim Y2 As String = Mid(Y1, 3, 2)
                ' The scalar is run a second time here. A highest value of 41 gives 42, padded to
                ' 000042.
                Dim ST As Integer = cmd_excuteScalar() + 1
                txt_Recive_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-" & Number & Y2 & ST.ToString.PadLeft(6, "0")
            Else

                Dim Y1 As String = CInt(Date.Now.Year) + 543
                Dim Y2 As String = Mid(Y1, 3, 2)
                ' No earlier receipt, or a highest value of 0, starts the sequence at 000001.
                txt_Recive_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-" & Number & Y2 & "000001"


            End If

        Catch ex As Exception
            ' Any failure shows a connection error and leaves the receipt number unchanged.
            msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูลได้ !", "ผิดพลาด")

        End Try

    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        ' An empty txt_DL_ID also makes the receive button refuse until a dealer is chosen again.
        txt_DL_ID.Text = ""
        txt_DL_Name.Text = ""
        Lbl_DL_id.Text = ""
        Lbl_DL_Name.Text = ""
        Lbl_DL_Address.Text = ""
        Lbl_DL_Address2.Text = ""
        Lbl_DL_Phone.Text = ""
        Lbl_DL_Email.Text = ""
        Lbl_Dl_Tax_ID.Text = ""
    End Sub

    Private Sub Get_data_Shop_totexbox()
        Try
            Sql = "select Shop_ID,shop_Name,shop_Address,shop_Address2,shop_Tax_ID,shop_Phone,shop_Email,BK_Name,BK_NUmber from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Lbl_shp_ID.Text = dt.Rows(0)("Shop_ID").ToString
            Lbl_shp_Name.Text = dt.Rows(0)("shop_Name").ToString
            Lbl_shp_Address.Text = dt.Rows(0)("shop_Address").ToString
            Lbl_shp_Address2.Text = dt.Rows(0)("Shop_Address2").ToString
            Lbl_TaxShop_ID.Text = dt.Rows(0)("shop_Tax_ID").ToString
            Lbl_shp_Phone.Text = dt.Rows(0)("shop_Phone").ToString
            Lbl_shp_Email.Text = dt.Rows(0)("shop_Email").ToString
            Combo_BK_Name.Text = dt.Rows(0)("BK_Name").ToString
            Txt_BK_Number.Text = dt.Rows(0)("BK_NUmber").ToString

        Catch ex As Exception
            ' If the shop row is missing, the error shows the exception text, and labels already
            ' filled keep their values.
            msg_error("ยังไม่พบข้อมูล Shop ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    Friend Sub Color_Listview_Prd()
        For i As Integer = 0 To ListView_Prd.Items.Count - 1
            ' Even rows are white and odd rows light yellow, counting from 0.
            ListView_Prd.Items(i).BackColor = If(i Mod 2 = 0, Color.White, Color.LightYellow)
        Next
    End Sub

    Friend Sub Reset_Listview_Prd()
        ' Lists up to 100 of the shop's products with Prd_Srv of 0, sorted by name.
        Sql = "select TOP 100 prd_id,prd_name,Prd_Qty,prd_unit,prd_cos,prd_Sale,Prd_Detail " &
                    "from tb_product " &
                    "Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND " &
                    "Prd_Srv='" & CStr(0) & "' " &
                    "ORDER BY Prd_Name ASC "

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView_Prd.Items.Clear()
        For I As Integer = 0 To dt.Rows.Count - 1

            Dim lst(7) As String
            lst(0) = ListView_Prd.Items.Count + 1
            lst(1) = dt.Rows(I)("Prd_ID")
            lst(2) = dt.Rows(I)("Prd_Name")
            Dim Qty = CDbl(dt.Rows(I)("Prd_Qty"))
            lst(3) = Qty.ToString("#,##0.00")
            ' Negative stock is shown as 0. A quantity of -3.00 displays as "0".
            If CDbl(lst(3)) < 0 Then
                lst(3) = CStr(0)
            End If
            lst(4) = dt.Rows(I)("Prd_Unit")
            lst(5) = CDbl(dt.Rows(I)("Prd_Cos")).ToString("#,##0.00")
            lst(6) = CDbl(dt.Rows(I)("Prd_Sale")).ToString("#,##0.00")
            Dim lv As New ListViewItem(lst)
            ListView_Prd.Items.Add(lv)
        Next
        ' Colours rows in pairs. With an odd number of rows, the last row keeps its default
        ' colour.
        For I As Integer = 0 To ListView_Prd.Items.Count - 2 Step 2
            ListView_Prd.Items(I).BackColor = Color.White
            ListView_Prd.Items(I + 1).BackColor = Color.LightYellow

        Next

    End Sub

    Public Sub Select_to_Data_ListView2()
        Cursor.Current = Cursors.WaitCursor
        ' Single quotes are doubled so the search text stays inside the LIKE string literal.
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        ' AND binds tighter than OR, so the shop filter is repeated in each branch. A row matches
        ' when its product id or its name contains the text. At most 200 rows are returned, sorted
        ' by receipt id.
        Sql = "select TOP(200) * from tb_Recive_Detail INNER JOIN tb_Product ON tb_Recive_Detail.Prd_ID = tb_Product.Prd_ID where tb_Recive_Detail.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND tb_Recive_Detail.Prd_ID like N'%" & Search_Text & "%' OR tb_Recive_Detail.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND tb_Recive_Detail.Prd_Name like N'%" & Search_Text & "%' ORDER By tb_Recive_Detail.Rcv_ID ASC"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView2.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1

            Dim lst(14) As String
            lst(0) = ListView2.Items.Count + 1
            lst(1) = dt.Rows(i)("FT_Date")
            lst(2) = dt.Rows(i)("Rcv_ID")
            lst(3) = dt.Rows(i)("Prd_ID")
            lst(4) = dt.Rows(i)("Prd_Name")
            lst(5) = dt.Rows(i)("Prd_Unit")
            lst(6) = CDbl(dt.Rows(i)("Prd_Qty")).ToString("#,##0.00")
            lst(7) = CDbl(dt.Rows(i)("Prd_Cos")).ToString("#,##0.00")
            lst(8) = CDbl(dt.Rows(i)("Prd_Sale")).ToString("#,##0.00")
            ' Totals are computed from the formatted strings. A quantity of 2.00 at a cost of
            ' 10.50 gives 21.00.
            Dim Cos = CDbl(lst(6)) * CDbl(lst(7))
            lst(9) = Cos.ToString("#,##0.00")
            Dim Sale = CDbl(lst(6)) * CDbl(lst(8))
            lst(10) = Sale.ToString("#,##0.00")
            lst(11) = CDbl(dt.Rows(i)("Prd_AVG_Cos")).ToString("#,##0.00")
            lst(12) = CDbl(dt.Rows(i)("Prd_QtyInbox")).ToString("#,##0.00")
            ' Column 13 is quantity times Prd_QtyInbox, not a cost amount.
            Dim CosInBox = CDbl(lst(6)) * CDbl(lst(12))
            lst(13) = CosInBox.ToString("#,##0.00")
            lst(14) = CDbl(dt.Rows(i)("Prd_Qty_After")).ToString("#,##0.00")


            Dim lv As New ListViewItem(lst)
            ListView2.Items.Add(lv)

        Next
        For i As Integer = 0 To ListView2.Items.Count - 2 Step 2

            ListView2.Items(i).BackColor = Color.White
            ListView2.Items(i + 1).BackColor = Color.LightBlue
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Chk_Show_Pic_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Hist_Prd.CheckedChanged
        PlaySoundEffect_Click()
        If Chk_Hist_Prd.Checked = True Then
            ListView2.Visible = True
            ListView_Prd.Visible = False
            Select_to_Data_ListView2()
            ' The group filter is disabled in history mode because the history query does not use
            ' Comb_grp.
            Comb_grp.Enabled = False
        Else
            ListView2.Visible = False
            ListView_Prd.Visible = True
            Comb_grp.Enabled = True
        End If
    End Sub

    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click
        PlaySoundEffect_Click()
        Comb_grp.Text = ""
        txt_Search.Text = ""
        ' Unchecking history also switches back to the product list through the CheckedChanged
        ' handler.
        Chk_Hist_Prd.Checked = False
        Search_product()
    End Sub

    Private Sub Comb_grp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_grp.SelectedIndexChanged
        PlaySoundEffect_Click()
        Search_product()

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' The search button runs whichever query matches the current mode.
        If Chk_Hist_Prd.Checked = True Then
            Select_to_Data_ListView2()
        Else
            Search_product()
        End If
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' Live search while typing runs only when a group is chosen. Otherwise the search waits
        ' for Enter or the search button.
        If Comb_grp.Text <> "" Then
            If Chk_Hist_Prd.Checked = True Then
                Select_to_Data_ListView2()
            Else
                Search_product()
            End If
        End If
    End Sub
    Public Sub Search_product()
        Cursor.Current = Cursors.WaitCursor
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        Dim Grp_Text As String = Comb_grp.Text.Replace("'", "''")
        If Comb_grp.Text = "" Then
            ' Without a group, the query matches the product id or name. Each branch of the OR
            ' repeats the shop filter, because AND binds tighter.
            Sql = "select TOP 100 prd_id,prd_name,Prd_Qty,prd_unit,prd_cos,prd_Sale,Prd_Detail from tb_product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID like N'%" & Search_Text & "%' OR Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_Name like N'%" & Search_Text & "%'"
        Else
            ' With a group, both branches also require the group name to contain the chosen group
            ' text.
            Sql = "select TOP 100 prd_id,prd_name,Prd_Qty,prd_unit,prd_cos,prd_Sale,Prd_Detail from tb_product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_Grp_Name like N'%" & Grp_Text & "%' AND prd_ID like N'%" & Search_Text & "%' OR Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_Grp_Name like N'%" & Grp_Text & "%' AND prd_Name like N'%" & Search_Text & "%'"
        End If

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView_Prd.Items.Clear()
        For I As Integer = 0 To dt.Rows.Count - 1

            Dim lst(7) As String
            lst(0) = ListView_Prd.Items.Count + 1
            lst(1) = dt.Rows(I)("prd_id")
            lst(2) = dt.Rows(I)("prd_name")
            lst(3) = CDbl(dt.Rows(I)("Prd_Qty")).ToString("#,##0.00")
            lst(4) = dt.Rows(I)("prd_unit")
            lst(5) = CDbl(dt.Rows(I)("prd_cos")).ToString("#,##0.00")
            lst(6) = CDbl(dt.Rows(I)("prd_Sale")).ToString("#,##0.00")
            ' Unlike Reset_Listview_Prd, this fills column 7 with Prd_Detail.
            lst(7) = dt.Rows(I)("Prd_Detail")
            Dim lv As New ListViewItem(lst)
            ListView_Prd.Items.Add(lv)
        Next
        Color_Listview_Prd()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub txt_Search_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Search.ButtonClick
        PlaySoundEffect_Click()
        Sql = "select Chk_2 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "'"

        Dim cndRole As Double = cmd_excuteScalar()
        ' Only a Chk_2 value of 1 opens the product form. Any other value gets a permission
        ' warning.
        If cndRole = 1 Then
            ' A product form already showing is closed and then reopened as a modal dialog.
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

    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click
        PlaySoundEffect_Click()
        ' Clears every line only after confirmation, and resets the totals afterward.
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        ListView1.Items.Clear()
        Call_Total()
        PlaySoundEffect_Delete()
    End Sub

End Class
