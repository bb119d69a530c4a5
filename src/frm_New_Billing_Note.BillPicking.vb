' Builds a billing note for one customer of the shop whose ID is shown on Frm_main. The shop
' header is read on load, a customer is chosen by ID, and that customer's sales in DELIVERY NOTE
' status fill ListView2. Double-clicking moves a bill into ListView1; returning or cancelling
' sends it back by reloading ListView2 from the database, and Call_Total recomputes the totals
' after each change. Confirming writes one tb_BilLing row and one tb_BilLing_Detail row per picked
' bill, marks each sale BILLING, previews the print and takes a new note number. All database work
' goes through Bn_Command.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' The billing note: the customer's DELIVERY NOTE bills (ListView2) are picked into ListView1 and
''' saved as one tb_BilLing note; the picked bills turn BILLING.
''' </summary>
Partial Class frm_New_Billing_Note

    ''' <summary>
    ''' Runs a query through Bn_Command and returns every row; the Using block disposes the adapter
    ''' once Fill has run.
    ''' </summary>
    Private Function Bn_Table(text As String, ParamArray args() As Object) As DataTable
        Dim Tb As New DataTable
        Using da As New SqlDataAdapter(Bn_Command(text, args))
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    ''' <summary>
    ''' connect() runs first, then the command is bound to Cn when the connection setting is empty,
    ''' otherwise to Cn2.
    ''' </summary>
    Private Function Bn_Command(text As String, args() As Object) As SqlCommand
        connect()
        Dim c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        ' args holds name/value pairs, so it needs an even length: {"@Shop_ID", x} adds one
        ' parameter, and an empty array adds none.
        For i = 0 To args.Length - 1 Step 2
            c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Return c
    End Function

    Private Sub frm_New_Billing_Note_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Labels stay as they were when the shop ID has no row; they feed the printed header.
        Dim Tb As DataTable = Bn_Table("select * from tb_Shop where Shop_ID=@Shop_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        If Tb.Rows.Count > 0 Then
            Lbl_shp_ID.Text = Tb.Rows(0)("Shop_ID").ToString : Lbl_shp_Name.Text = Tb.Rows(0)("shop_Name").ToString
            Lbl_shp_Address.Text = Tb.Rows(0)("shop_Address").ToString : Lbl_shp_Address2.Text = Tb.Rows(0)("shop_Address2").ToString
            Lbl_shp_Phone.Text = Tb.Rows(0)("shop_Phone").ToString : Lbl_shp_Email.Text = Tb.Rows(0)("shop_Email").ToString
            Lbl_Shop_Taxinvoice.Text = Tb.Rows(0)("Shop_Tax_ID").ToString
        End If
        ' Passing Nothing is enough because the handler ignores its arguments, so the form opens
        ' with a note number already set.
        txt_BIL_ID_ButtonClick(Nothing, Nothing)
        ' Txt_cus_ID may still be empty here, so ListView2 shows only bills whose Cus_ID matches
        ' that text.
        Reset_Listview()
    End Sub

    Private Sub frm_New_Billing_Note_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Everything is emptied on close so the next open starts blank; Call_Total then zeroes the
        ' totals and hides Btn_Confirm.
        ListView1.Items.Clear() : ListView2.Items.Clear()
        Txt_cus_ID.Text = "" : Txt_Remark.Text = ""
        For Each l In {Lbl_Cus_id, Lbl_Cus_Name, Lbl_Cus_Address, Lbl_Cus_Address2, Lbl_Cus_Phone, Lbl_Cus_Email, Lbl_Cus_Tax_ID}
            l.Text = ""
        Next
        Call_Total()
    End Sub

    ''' <summary>Numbers the note as the shop's billing prefix (BL), Thai year and running count.</summary>
    Private Sub txt_BIL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_BIL_ID.ButtonClick
        Dim Tb As DataTable = Bn_Table("select BL from Tb_Program_Setting Where Shop_ID=@Shop_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' A shop without a setting row falls back to the prefix BL.
        Dim Prefix As String = If(Tb.Rows.Count > 0, Tb.Rows(0)(0).ToString, "BL")
        ' The running number counts notes of every shop plus one: with 41 notes stored, n is 42
        ' and the digits end in "000042".
        Dim n As Integer = Bn_Table("select count(*) from tb_BilLing", New Object() {}).Rows(0)(0) + 1
        ' The year is shifted by 543 and only its last two digits are kept, placed between the
        ' prefix and the six-digit count.
        txt_BIL_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-" & Prefix & Mid(CStr(Date.Now.Year + 543), 3, 2) & n.ToString.PadLeft(6, "0"c)
    End Sub

    Private Sub Txt_cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_cus_ID.ButtonClick
        frm_New_Billing_Note_Select_Cus.ShowDialog()
    End Sub

    Private Sub Txt_cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_cus_ID.KeyPress
        ' Only Enter triggers the lookup; other keys type normally.
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        Dim Tb As DataTable = Bn_Table("select * from tb_Customer where Cus_ID=@Cus_ID", "@Cus_ID", Txt_cus_ID.Text)
        ' An unknown ID shows an error and leaves the labels and ListView2 unchanged.
        If Tb.Rows.Count = 0 Then msg_error("ไม่พบรหัสลูกค้านี้ !", "ผิดพลาด") : Return
        Lbl_Cus_id.Text = Tb.Rows(0)("Cus_ID").ToString : Lbl_Cus_Name.Text = Tb.Rows(0)("Cus_Name_Last").ToString
        Lbl_Cus_Address.Text = Tb.Rows(0)("Cus_Address").ToString : Lbl_Cus_Address2.Text = Tb.Rows(0)("Cus_Address2").ToString
        Lbl_Cus_Phone.Text = Tb.Rows(0)("Cus_Phone").ToString : Lbl_Cus_Email.Text = Tb.Rows(0)("Cus_Email").ToString
        Lbl_Cus_Tax_ID.Text = Tb.Rows(0)("Cus_Tax_ID").ToString
        Reset_Listview()
    End Sub

    ''' <summary>The customer's delivery-note bills not yet picked.</summary>
    Friend Sub Reset_Listview()
        ListView2.Items.Clear()
        Dim Tb As DataTable = Bn_Table("select * from tb_Sale where Shop_ID=@Shop_ID AND Cus_ID=@Cus_ID AND SA_Status='DELIVERY NOTE' order by SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Cus_ID", Txt_cus_ID.Text)
        For Each r As DataRow In Tb.Rows
            ' A bill already picked into ListView1 (matched on SA_ID in sub-item 6) is skipped, so
            ' reloading never lists a bill twice.
            If ListView1.Items.Cast(Of ListViewItem).Any(Function(i) i.SubItems(6).Text = r("SA_ID").ToString) Then Continue For
            ' VAT is recomputed from the ex-VAT total and the stored rate: 1,000 at 7 gives 70 and
            ' a column-10 total of 1,070.
            Dim Total As Double = Val(r("SA_Total_SaleNex").ToString), Vat As Double = Total * Val(r("Vat_Persen").ToString) / 100
            ListView2.Items.Add(New ListViewItem({(ListView2.Items.Count + 1).ToString, r("SA_Date").ToString, r("SA_ID").ToString, r("Cus_ID").ToString, r("Cus_Name").ToString,
                Val(r("SA_Qty").ToString).ToString("#,##0.00"), Val(r("SA_Total_Sale").ToString).ToString("#,##0.00"), Val(r("SA_Discount").ToString).ToString("#,##0.00"),
                Total.ToString("#,##0.00"), Vat.ToString("#,##0.00"), (Total + Vat).ToString("#,##0.00"), r("SA_Status").ToString, r("Delivery_Date").ToString,
                r("Taxinvoice_Date").ToString, r("Receipet_Date").ToString, r("PO_Number").ToString, r("PO_Date_RV").ToString, r("SA_Pay_Date").ToString}))
        Next
    End Sub

    Private Sub ListView2_DoubleClick(sender As Object, e As EventArgs) Handles ListView2.DoubleClick
        If ListView2.SelectedItems.Count = 0 Then Return
        With ListView2.SelectedItems(0).SubItems
            ' ListView1 columns are number, PO number, PO date, description, two copies of the
            ' VAT-inclusive total from column 10, SA_ID and the ex-VAT total from column 8.
            ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, .Item(15).Text, .Item(16).Text, "บิลขาย " & .Item(2).Text & " วันที่ " & .Item(1).Text,
                                                   .Item(10).Text, .Item(10).Text, .Item(2).Text, .Item(8).Text}))
        End With
        ' Removing the source row keeps the bill in one list only.
        ListView2.SelectedItems(0).Remove()
        Call_Total()
    End Sub

    Private Sub Btn_Return_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Return_Bill.Click
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือกรายการที่ต้องการคืน !", "ผิดพลาด") : Return
        ListView1.SelectedItems(0).Remove()
        ' Reloading from the database, rather than moving the row back, brings the returned bill
        ' into ListView2 through the filter in Reset_Listview.
        Reset_Listview()
        Call_Total()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The menu does not open while nothing is picked.
        e.Cancel = ListView1.Items.Count = 0
    End Sub

    Private Sub ToolStrip_Cancle_Click(sender As Object, e As EventArgs) Handles ToolStrip_Cancle.Click
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        ListView1.Items.Clear()
        Reset_Listview()
        Call_Total()
    End Sub

    ''' <summary>Sums the picked bills; "in vat" totals already hold the VAT, "Ex vat" adds 7 %. The note can be issued once a bill is picked.</summary>
    Private Sub Call_Total()
        ' Column 5 holds each bill's VAT-inclusive total as formatted text; CDbl parses it back,
        ' separators included.
        Dim Total As Double = ListView1.Items.Cast(Of ListViewItem).Sum(Function(i) CDbl(i.SubItems(5).Text))
        ' With index 1 VAT is added on top: 100 gives 7 and a total of 107. Otherwise VAT is taken
        ' out of the sum: 107 gives 7 and the total stays 107.
        Dim Vat As Double = If(Combo_Vat_Type.SelectedIndex = 1, Total * 7 / 100, Total * 7 / 107)
        Txt_Total_Price.Text = Total.ToString("#,##0.00")
        Txt_Vat.Text = Vat.ToString("#,##0.00")
        txt_Total_SaleNex_Vat.Text = (If(Combo_Vat_Type.SelectedIndex = 1, Total + Vat, Total)).ToString("#,##0.00")
        Btn_Confirm.Visible = ListView1.Items.Count > 0
    End Sub

    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        PlaySoundEffect_Click()
        If ListView1.Items.Count = 0 Then msg_error("ยังไม่มีรายการบิลที่เลือก !", "ผิดพลาด") : Return
        If confirm("คุณต้องการออกใบวางบิล " & txt_BIL_ID.Text & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' The stored amount is the final total shown in txt_Total_SaleNex_Vat, so Call_Total must
        ' have run after the last change to ListView1.
        Bn_Command("insert into tb_BilLing (Bil_ID,Bil_FT_Date,Bil_Cus_ID,Bil_Pay_Date,Bil_Total_Monney,Bil_Status,Bil_Remark,Shop_ID) values (@Bil_ID,@Bil_FT_Date,@Bil_Cus_ID,@Bil_Pay_Date,@Bil_Total_Monney,'BILLING',@Bil_Remark,@Shop_ID)",
                   {"@Bil_ID", txt_BIL_ID.Text, "@Bil_FT_Date", GetdateStart(DateTimePicker1_Billing.Value), "@Bil_Cus_ID", Txt_cus_ID.Text, "@Bil_Pay_Date", GetdateStart(DateTimePicker2_SA_Pay.Value),
                    "@Bil_Total_Monney", CDbl(txt_Total_SaleNex_Vat.Text), "@Bil_Remark", Txt_Remark.Text, "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text}).ExecuteNonQuery()
        For Each i As ListViewItem In ListView1.Items
            Bn_Command("insert into tb_BilLing_Detail (Bil_ID,SA_ID,PO_Number,PO_Date,Bil_Detail,Bil_Monney) values (@Bil_ID,@SA_ID,@PO_Number,@PO_Date,@Bil_Detail,@Bil_Monney)",
                       {"@Bil_ID", txt_BIL_ID.Text, "@SA_ID", i.SubItems(6).Text, "@PO_Number", i.SubItems(1).Text, "@PO_Date", If(IsDate(i.SubItems(2).Text), CObj(CDate(i.SubItems(2).Text)), DBNull.Value), "@Bil_Detail", i.SubItems(3).Text, "@Bil_Monney", CDbl(i.SubItems(5).Text)}).ExecuteNonQuery()
            ' Setting BILLING takes the sale out of the DELIVERY NOTE filter, so Reset_Listview no
            ' longer offers it.
            Bn_Command("Update tb_Sale Set SA_Status='BILLING',SA_Pay_Date=@SA_Pay_Date where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                       {"@SA_Pay_Date", GetdateStart(DateTimePicker2_SA_Pay.Value), "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", i.SubItems(6).Text}).ExecuteNonQuery()
        Next
        msg_ok("ออกใบวางบิล " & txt_BIL_ID.Text & " เรียบร้อย", "บันทึก")
        ' Previewing before ListView1 is cleared is required: the print reads the picked rows, and
        ' CheckButton4_Click refuses an empty list.
        CheckButton4_Click(sender, e)
        ListView1.Items.Clear()
        Call_Total()
        ' A fresh number is taken after the insert, so the count now includes the saved note.
        txt_BIL_ID_ButtonClick(Nothing, Nothing)
    End Sub

    Private Sub CheckButton4_Click(sender As Object, e As EventArgs) Handles CheckButton4.Click
        If ListView1.Items.Count = 0 Then msg_error("ยังไม่มีรายการบิลที่เลือก !", "ผิดพลาด") : Return
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ClientSize = New Size(900, 600)
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Everything is drawn on one page, starting 40 units from the top with text at x 40 and
        ' right-aligned amounts ending at x 780.
        Dim g = e.Graphics, y As Integer = 40
        FormatString_fnt_14_bold(g, Lbl_shp_Name.Text, 40, y, StringAlignment.Near)
        FormatString_fnt_14_bold(g, "ใบวางบิล / BILLING NOTE", 780, y, StringAlignment.Far)
        For Each s In {Lbl_shp_Address.Text & " " & Lbl_shp_Address2.Text, "โทร " & Lbl_shp_Phone.Text & "  เลขประจำตัวผู้เสียภาษี " & Lbl_Shop_Taxinvoice.Text, "",
                       "ลูกค้า " & Lbl_Cus_Name.Text & "   เลขที่ " & txt_BIL_ID.Text, Lbl_Cus_Address.Text & " " & Lbl_Cus_Address2.Text,
                       "วันที่ " & GetdateStart(DateTimePicker1_Billing.Value) & "   วันนัดชำระ " & GetdateStart(DateTimePicker2_SA_Pay.Value), ""}
            ' Each header line moves 24 units down; the empty strings leave blank lines.
            y += 24 : FormatString_Normal(g, s, 40, y, StringAlignment.Near)
        Next
        For Each i As ListViewItem In ListView1.Items
            y += 24
            FormatString_Normal(g, i.Text & "  " & i.SubItems(6).Text & "  " & i.SubItems(3).Text, 40, y, StringAlignment.Near)
            FormatString_Normal(g, i.SubItems(5).Text, 780, y, StringAlignment.Far)
        Next
        ' A 40-unit gap separates the bill rows from the totals, which are then spaced 26 units
        ' apart.
        y += 40
        For Each s In {"รวม " & Txt_Total_Price.Text, "ภาษีมูลค่าเพิ่ม " & Txt_Vat.Text, "รวมทั้งสิ้น " & txt_Total_SaleNex_Vat.Text}
            FormatString_total(g, s, 780, y, StringAlignment.Far) : y += 26
        Next
    End Sub

End Class
