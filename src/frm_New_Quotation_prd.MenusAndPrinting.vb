' Lets the user reopen a quotation line for editing, show or hide list columns, delete or reload
' serial numbers, and print the quotation. Editing reuses the price dialog by swapping its confirm
' buttons before and after ShowDialog. Serial rows are read and deleted through SqlCommand, on a
' connection picked from a setting, and each delete reloads ListView5_SN. Both print handlers draw
' the lines from Quotation_Head first, then walk ListView1's items, and end with totals taken from
' the form's total boxes.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' Handlers of the quotation: editing a line, the column menus, the serial menu and the two
''' printed layouts (80 mm label paper and A4).
''' </summary>
Partial Public Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>Opens the focused line in the price dialog in edit mode.</summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.FocusedItem Is Nothing Then Return
        ' Column 7 is the discount percent, not the amount in column 8, so the dialog gets back
        ' the same kind of value it first took.
        With ListView1.FocusedItem.SubItems
            frm_New_Quotation_Prc_Selec.txt_Prd_ID.Text = .Item(1).Text
            frm_New_Quotation_Prc_Selec.Lbl_Prd_Name.Text = .Item(2).Text
            frm_New_Quotation_Prc_Selec.Lbl_Unit.Text = .Item(3).Text
            frm_New_Quotation_Prc_Selec.txt_Prd_Qty.Text = .Item(4).Text
            frm_New_Quotation_Prc_Selec.txt_Prc_Sale.Text = .Item(5).Text
            frm_New_Quotation_Prc_Selec.txt_Prd_DisCount.Text = .Item(7).Text
        End With
        ' Hiding Confirm and showing Confirm_Edit makes the dialog take its edit path.
        ' Confirm_Edit is hidden again after the dialog closes, because the add paths only set
        ' btn_Confirm visible and never hide Confirm_Edit.
        frm_New_Quotation_Prc_Selec.btn_Confirm.Visible = False
        frm_New_Quotation_Prc_Selec.btn_Confirm_Edit.Visible = True
        frm_New_Quotation_Prc_Selec.ShowDialog()
        frm_New_Quotation_Prc_Selec.btn_Confirm_Edit.Visible = False
    End Sub

    ''' <summary>
    ''' A width of 0 hides a column and 100 shows it. Indexes at or past the column count are
    ''' skipped, so they do not throw.
    ''' </summary>
    Private Sub Set_Widths(List As ListView, Width As Integer, ParamArray Columns() As Integer)
        For Each c In Columns
            If c < List.Columns.Count Then List.Columns(c).Width = Width
        Next
    End Sub

    Private Sub ToolStrip_Open_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Lis1.Click
        ' Columns 6, 7 and 8 are the gross, discount percent and discount amount of each line.
        Set_Widths(ListView1, 100, 6, 7, 8)
    End Sub

    Private Sub ToolStrip_Close_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Close_Lis1.Click
        Set_Widths(ListView1, 0, 6, 7, 8)
    End Sub

    Private Sub ToolStrip_Open_Lis_Prd_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Lis_Prd.Click
        ' Column 5 of the product list holds the cost price.
        Set_Widths(ListView_Prd, 100, 5)
    End Sub

    Private Sub ToolStrip_Close_Lis_Prd_Click(sender As Object, e As EventArgs) Handles ToolStrip_Close_Lis_Prd.Click
        Set_Widths(ListView_Prd, 0, 5)
    End Sub

    ''' <summary>The quotation's serial numbers in ListView5_SN.</summary>
    Friend Sub Reset_Listview5_SN()
        connect()
        ' An empty setting selects Cn. Any other value selects Cn2.
        Dim c As New SqlCommand("select * from tb_Quotation_Prd_SN where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        c.Parameters.AddWithValue("@Qt_ID", txt_Qt_ID.Text)
        Dim Tb As New DataTable
        Using da As New SqlDataAdapter(c)
            da.Fill(Tb)
        End Using
        ListView5_SN.Items.Clear()
        For Each r As DataRow In Tb.Rows
            ' Numbers are 1-based because the list was cleared before the loop.
            ListView5_SN.Items.Add(New ListViewItem({(ListView5_SN.Items.Count + 1).ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_SN").ToString}))
        Next
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Only the first selected item is used.
        If ListView5_SN.SelectedItems.Count = 0 Then msg_error("กรุณาเลือกหมายเลข Serial !", "ผิดพลาด") : Return
        If confirm("คุณต้องการลบหมายเลข Serial " & ListView5_SN.SelectedItems(0).SubItems(3).Text & " ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        connect()
        ' Rows are matched on shop and on the serial text in column 3.
        Dim c As New SqlCommand("delete from tb_Quotation_Prd_SN where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        c.Parameters.AddWithValue("@Prd_SN", ListView5_SN.SelectedItems(0).SubItems(3).Text)
        c.ExecuteNonQuery()
        ' Reloading renumbers the remaining serials.
        Reset_Listview5_SN()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Reset_Listview5_SN()
    End Sub

#Region "Printing"
    ''' <summary>
    ''' Eight lines: shop name, joined address, phone, a blank, quotation ID, date, customer, a
    ''' blank. Both layouts draw them in this order.
    ''' </summary>
    Private Function Quotation_Head() As String()
        Return {Lbl_shp_Name.Text, Lbl_shp_Address.Text & " " & Lbl_shp_Address2.Text, "โทร " & Lbl_shp_Phone.Text, "",
                "ใบเสนอราคา " & txt_Qt_ID.Text, "วันที่ " & GetdateStart(DateTimePicker1.Value), "ลูกค้า " & Lbl_Cus_Name.Text, ""}
    End Function

    ''' <summary>80 mm label paper: one line per item with its net amount.</summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Lines step 16 units down. Text on the right is aligned to x = 270.
        Dim y As Integer = 10
        For Each s In Quotation_Head()
            FormatStringMini(e.Graphics, s, 5, y, StringAlignment.Near) : y += 16
        Next
        For Each i As ListViewItem In ListView1.Items
            FormatStringMini(e.Graphics, i.SubItems(2).Text & " x" & i.SubItems(4).Text, 5, y, StringAlignment.Near)
            ' Column 9 is the net amount after discount.
            FormatStringMini(e.Graphics, i.SubItems(9).Text, 270, y, StringAlignment.Far) : y += 16
        Next
        FormatString_total(e.Graphics, "รวม " & txt_Total_SaleNex.Text, 270, y + 10, StringAlignment.Far)
    End Sub

    ''' <summary>A4: the head, then one row per item with quantity, price and net amount.</summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim y As Integer = 40
        ' y is not advanced here, so the title shares its row with the shop name on the right
        ' side.
        FormatString_fnt_14_bold(e.Graphics, "ใบเสนอราคา / QUOTATION", 780, y, StringAlignment.Far)
        For Each s In Quotation_Head()
            FormatString_Normal(e.Graphics, s, 40, y, StringAlignment.Near) : y += 24
        Next
        For Each i As ListViewItem In ListView1.Items
            ' The row reads row number, ID, name, quantity with unit, then "x" and the unit price
            ' from column 5.
            FormatString_Normal(e.Graphics, i.Text & "  " & i.SubItems(1).Text & "  " & i.SubItems(2).Text & "  " & i.SubItems(4).Text & " " & i.SubItems(3).Text & " x " & i.SubItems(5).Text, 40, y, StringAlignment.Near)
            FormatString_Normal(e.Graphics, i.SubItems(9).Text, 780, y, StringAlignment.Far) : y += 24
        Next
        y += 20
        ' Gross, discount and net totals, each right-aligned at x = 780 and 26 units apart.
        For Each s In {"รวม " & Txt_Total_Price.Text, "ส่วนลด " & Txt_Total_DiscountNex.Text, "รวมทั้งสิ้น " & txt_Total_SaleNex.Text}
            FormatString_total(e.Graphics, s, 780, y, StringAlignment.Far) : y += 26
        Next
    End Sub
#End Region

End Class
