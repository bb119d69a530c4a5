' Lists delivery notes for the current shop, joined to their sales, within a date range and
' matching a search text, and shows line items for them in a second list that can be shown or
' hidden. Filter_Data is the central refresh: the search box, the sort toggle and the VAT-type
' combo all rerun it. Each run fills ListView1 and recomputes the footer totals through
' Call_Total, and it also reloads the detail list when that panel is switched on. Queries go
' through the shared Sql variable, which must be set before each cmd_excuteTeDataTable call.
Imports ElvoVio._0._0.Module_database
Imports ElvoVio._0._0.M_gn

Public Class frm_Delivery_Note
    Private Sub frm_Delivery_Note_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the shop's settings row to seed the VAT-type combo. Row 0 is indexed directly, so
        ' the shop must have a settings row or loading fails.
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt = cmd_excuteTeDataTable()
        Combo_Vat_Type.Text = dt.Rows(0)("Vat_Ount")
        ' A width of 0 keeps the detail panel hidden until the checkbox opens it.
        Group_Delivery_Detail.Width = 0
        Filter_Data()
    End Sub
    Private Sub Color_Lisviw1()

        ' Colours rows in pairs, so with an odd count the last row keeps its default colour; for
        ' example, with 5 rows only indices 0 to 3 are coloured.
        For ToTal_ As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(ToTal_).BackColor = Color.White
            ListView1.Items(ToTal_ + 1).BackColor = Color.LightYellow
        Next


    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Filter_Data()
    End Sub
    Private Sub Filter_Data()
        ' Turns the placeholder into an empty search, so LIKE '%%' matches every bill in the
        ' range.
        If txt_Search.Text = "เลขบิล/รหัส/ชื่อลูกค้า" Then txt_Search.Text = ""
        ' Doubles single quotes so the text stays inside its SQL string literal.
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        ' The sort button currently showing decides the order: ascending by status then bill ID,
        ' otherwise both descending.
        If Btn_AZ.Visible = True Then
            ' AND binds tighter than OR, so each of the three OR branches repeats the shop and
            ' date conditions, matching the search on bill ID, customer ID or customer name.
            Sql = String.Format("select TB_N.FT_Date,TB_N.SA_ID,TB_S.Cus_ID,TB_S.Cus_Name,TB_S.SA_Qty,TB_S.SA_Total_Sale,TB_S.SA_Discount,TB_S.SA_Total_SaleNex,TB_S.SA_Total_Cos,TB_S.SA_Status,TB_S.Cus_Credit,TB_S.Cus_Tax_ID,TB_S.SA_Discou_Bill,TB_S.SA_ID from tb_Delivery_Note TB_N inner join tb_Sale TB_S ON TB_N.SA_ID=TB_S.SA_ID where TB_S.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TB_N.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and TB_S.SA_ID like '%" & Search_Text & "%' OR TB_S.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TB_N.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and TB_S.Cus_ID like '%" & Search_Text & "%' OR TB_S.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TB_N.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and TB_S.Cus_Name like '%" & Search_Text & "%' Order by TB_S.SA_Status,TB_S.SA_ID ASC")
        Else
            Sql = String.Format("select TB_N.FT_Date,TB_N.SA_ID,TB_S.Cus_ID,TB_S.Cus_Name,TB_S.SA_Qty,TB_S.SA_Total_Sale,TB_S.SA_Discount,TB_S.SA_Total_SaleNex,TB_S.SA_Total_Cos,TB_S.SA_Status,TB_S.Cus_Credit,TB_S.Cus_Tax_ID,TB_S.SA_Discou_Bill,TB_S.SA_ID from tb_Delivery_Note TB_N inner join tb_Sale TB_S ON TB_N.SA_ID=TB_S.SA_ID where TB_S.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TB_N.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and TB_S.SA_ID like '%" & Search_Text & "%' OR TB_S.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TB_N.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and TB_S.Cus_ID like '%" & Search_Text & "%' OR TB_S.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TB_N.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and TB_S.Cus_Name like '%" & Search_Text & "%' Order by TB_S.SA_Status DESC,TB_S.SA_ID DESC")
        End If

        Dim dt = cmd_excuteTeDataTable()

        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt2 = cmd_excuteTeDataTable()
        ' The VAT percentage is reread on every refresh, so a changed setting shows up without
        ' reopening the form.
        Dim Vat_Ount As Double = dt2.Rows(0)("Vat_Per")
        ListView1.Items.Clear()
        For n As Integer = 0 To dt.Rows.Count - 1 Step 1
            Dim Arr(15) As String
            ' The running number comes from the list's current count, which starts at zero after
            ' the Clear above.
            Arr(0) = ListView1.Items.Count + 1
            Arr(1) = Getdate_Normal(dt.Rows(n)("FT_Date"))
            Arr(2) = dt.Rows(n)("SA_ID")
            Arr(3) = dt.Rows(n)("Cus_ID")
            Arr(4) = dt.Rows(n)("Cus_Name")
            Arr(5) = CDbl(dt.Rows(n)("SA_Qty")).ToString("#,##0")
            Arr(6) = CDbl(dt.Rows(n)("SA_Total_Sale")).ToString("#,##0.00")
            ' The bill discount is rounded to two decimals through a format-and-parse step and
            ' then added to the item discount.
            Arr(7) = CDbl(dt.Rows(n)("SA_Discount")) + CDbl(CDbl(dt.Rows(n)("SA_Discou_Bill")).ToString("#,##0.00"))
            Arr(8) = CDbl(dt.Rows(n)("SA_Total_SaleNex")).ToString("#,##0.00")
            ' In the exclusive case, VAT is added on top of the net amount; for example, 100.00 at
            ' 7% gives VAT 7.00 and a total of 107.00.
            If Combo_Vat_Type.Text = "Ex vat ภาษีแยก" Then
                Dim vat As Double = CDbl(Arr(8)) * Vat_Ount / 100
                Arr(9) = vat.ToString("#,##0.00")
                Dim Sum_Nex_vat = CDbl(Arr(8)) + vat
                Arr(10) = Sum_Nex_vat.ToString("#,##0.00")
            Else
                ' In the inclusive case, the amount already contains VAT, so the net is backed
                ' out; for example, 107.00 at 7% gives net 100.00, VAT 7.00 and a total of 107.00,
                ' and column 8 is overwritten with the net.
                Dim Sum_Nex = CDbl(Arr(8)) * 100 / (100 + Vat_Ount)
                Dim vat = CDbl(Arr(8)) - Sum_Nex
                Arr(8) = Sum_Nex.ToString("#,##0.00")
                Arr(9) = vat.ToString("#,##0.00")
                Dim Sum_Nex_vat = Sum_Nex + vat
                Arr(10) = Sum_Nex_vat.ToString("#,##0.00")
            End If

            Arr(11) = dt.Rows(n)("SA_Status")
            Dim lvt As New ListViewItem(Arr)
            ListView1.Items.Add(lvt)
        Next
        Color_Lisviw1()
        ' Totals are summed from the list's cells, so they reflect the formatted and rounded
        ' values just written.
        Call_Total()
        If Chk_Show_Delivery_Detail.Checked Then
            Seath_Delivery_Detail()
        End If
    End Sub

    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        txt_Search.Text = ""
        txt_Search.Focus()
        ' The refresh runs while the detail checkbox may still be ticked, so the detail list is
        ' reloaded before the panel is hidden.
        Filter_Data()
        Chk_Show_Delivery_Detail.Checked = False
        Cursor.Current = Cursors.Default
    End Sub
    Friend Sub Call_Total()

        ' Column indexes must match the Arr positions filled in Filter_Data: 5 is quantity, 6 is
        ' sale, 7 is discount, 8 is net, 9 is VAT and 10 is the total with VAT.
        Dim dblQty As Double = M_listview.Sum_Column_Currency(ListView1, 5)
        Dim dblTotal_Sale As Double = M_listview.Sum_Column_Currency(ListView1, 6)
        Dim dblTotal_Discount As Double = M_listview.Sum_Column_Currency(ListView1, 7)
        Dim dblTotal_Vat As Double = M_listview.Sum_Column_Currency(ListView1, 9)
        Dim dblTotal_Sale_nex_Vat As Double = M_listview.Sum_Column_Currency(ListView1, 8)
        Dim dblTotal_Sale_Vat As Double = M_listview.Sum_Column_Currency(ListView1, 10)

        txt_Total_Qty.Text = dblQty.ToString("#,##0")
        Txt_Total_Price_Sale.Text = dblTotal_Sale.ToString("#,##0.00")
        Txt_Total_Discount.Text = dblTotal_Discount.ToString("#,##0.00")
        txt_Total_Vat.Text = dblTotal_Vat.ToString("#,##0.00")
        txt_Total_Sale_Nex.Text = dblTotal_Sale_nex_Vat.ToString("#,##0.00")
        Txt_Total_Sale_Vat.Text = dblTotal_Sale_Vat.ToString("#,##0.00")
    End Sub

    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        ' Clears the gray placeholder on entry so typed text starts empty.
        If txt_Search.Text = "เลขบิล/รหัส/ชื่อลูกค้า" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        ' Restores the gray placeholder when the box is left empty; Filter_Data and
        ' Seath_Delivery_Detail treat that text as no search.
        If txt_Search.Text = "" Then
            txt_Search.Text = "เลขบิล/รหัส/ชื่อลูกค้า"
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Suppresses the Enter key character, and the search does not run while the
            ' placeholder is shown.
            e.Handled = True
            If txt_Search.Text <> "เลขบิล/รหัส/ชื่อลูกค้า" Then
                Cursor.Current = Cursors.WaitCursor
                Filter_Data()
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub

    Private Sub Btn_ZA_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_ZA.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        ' The two buttons swap visibility, and Filter_Data reads Btn_AZ.Visible to choose the sort
        ' order.
        Btn_ZA.Visible = False
        Btn_AZ.Visible = True
        Filter_Data()
    End Sub

    Private Sub Btn_AZ_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_AZ.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Btn_AZ.Visible = False
        Btn_ZA.Visible = True
        Filter_Data()
    End Sub
    Private Sub Seath_Delivery_Detail()

        If txt_Search.Text = "เลขบิล/รหัส/ชื่อลูกค้า" Then txt_Search.Text = ""
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        ' The search matches bill ID, product ID or product name, with the shop and date
        ' conditions repeated in each OR branch as in Filter_Data.
        Sql = String.Format("select * from tb_Delivery_Note INNER JOIN tb_Delivery_Note_Detail ON tb_Delivery_Note.SA_ID = tb_Delivery_Note_Detail.SA_ID where tb_Delivery_Note_Detail.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND tb_Delivery_Note_Detail.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Delivery_Note_Detail.SA_ID like '%" & Search_Text & "%' OR tb_Delivery_Note_Detail.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND tb_Delivery_Note_Detail.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Delivery_Note_Detail.Prd_ID like '%" & Search_Text & "%' OR tb_Delivery_Note_Detail.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND tb_Delivery_Note_Detail.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Delivery_Note_Detail.Prd_Name like '%" & Search_Text & "%' ORDER By tb_Delivery_Note_Detail.SA_ID ")
        Dim dt = cmd_excuteTeDataTable()
        ListView2.Items.Clear()
        For n As Integer = 0 To dt.Rows.Count - 1 Step 1
            Dim Arr(13) As String
            Arr(0) = ListView2.Items.Count + 1
            Arr(1) = dt.Rows(n)("FT_Date")
            Arr(2) = dt.Rows(n)("SA_ID")
            Arr(3) = dt.Rows(n)("Prd_ID")
            Arr(4) = dt.Rows(n)("Prd_Name")
            Arr(5) = dt.Rows(n)("Prd_Unit")
            Arr(6) = CDbl(dt.Rows(n)("Prd_Qty")).ToString("#,##0.00")
            Arr(7) = CDbl(dt.Rows(n)("prd_Sale")).ToString("#,##0.00")
            Dim dbld_Discount As Double = CDbl(dt.Rows(n)("prd_Discount"))
            Arr(9) = dt.Rows(n)("prd_Discount") & " " & "%"
            ' Quantity and price are parsed back from their two-decimal strings; for example, qty
            ' 2 at 50.00 with a 10% discount gives 100.00 gross, 10.00 discount and 90.00 net.
            Dim dblSum_Total_Product As Double = CDbl(Arr(6)) * CDbl(Arr(7))
            Arr(8) = dblSum_Total_Product.ToString("#,##0.00")
            Dim dbl As Double = dblSum_Total_Product * dbld_Discount / 100
            Arr(10) = dbl.ToString("#,##0.00")
            Dim dblNet_Total As Double = dblSum_Total_Product - dbl
            Arr(11) = dblNet_Total.ToString("#,##0.00")
            Dim lvt As New ListViewItem(Arr)
            ListView2.Items.Add(lvt)
        Next
        For ToTal_ As Integer = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(ToTal_).BackColor = Color.White
            ListView2.Items(ToTal_ + 1).BackColor = Color.LightYellow
        Next

    End Sub

    Private Sub Chk_Show_Delivery_Detail_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Show_Delivery_Detail.CheckedChanged
        If Chk_Show_Delivery_Detail.Checked Then
            ' The panel is shown by giving it a fixed width; unchecking it collapses the width
            ' back to 0.
            Group_Delivery_Detail.Width = 634
        Else
            Group_Delivery_Detail.Width = 0
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If Chk_Show_Delivery_Detail.Checked = True Then
            ' Selecting a bill copies its ID from column 2 into the search box and reloads the
            ' details, so the detail list narrows to that bill through its LIKE filter.
            Dim intI As Integer = ListView1.FocusedItem.Index
            Dim SA_ID As String = ListView1.Items(intI).SubItems(2).Text
            txt_Search.Focus()
            txt_Search.SelectAll()
            txt_Search.Text = SA_ID
            Seath_Delivery_Detail()
            ' Returns focus to the list after the search box took it for the text change.
            ListView1.Focus()
        End If

    End Sub

    Private Sub Combo_Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Vat_Type.SelectedIndexChanged
        ' Changing the VAT type recomputes the net, VAT and total columns with the other formula.
        Filter_Data()
    End Sub

    Private Sub Combo_Vat_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Vat_Type.KeyPress
        ' Swallows every key so the VAT type can change only by picking an item, keeping the text
        ' equal to one of the values Filter_Data compares against.
        e.Handled = True
    End Sub
End Class
