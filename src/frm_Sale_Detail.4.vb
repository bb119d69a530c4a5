Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' Handlers of the bill detail: taking the money of a BILLING bill, printing, and returning a
''' RETURN bill's goods to stock.
''' </summary>
Partial Public Class frm_Sale_Detail
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function Sd_Execute(text As String, ParamArray args() As Object) As Integer
        connect()
        Using c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            For i = 0 To args.Length - 1 Step 2
                c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            Return c.ExecuteNonQuery()
        End Using
    End Function

    Private Function Money(t As String) As Double
        Return If(IsNumeric(t), CDbl(t), 0)
    End Function

    Private Sub frm_Sale_Detail_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Btn_Confirm.Visible = True : Btn_Preview.Visible = True : Btn_Return_Bill.Visible = False
        ListView1.Items.Clear() : ListView2.Items.Clear() : ListView5_SN.Items.Clear()
        Txt_Cas_Monney.Text = "0.00" : Txt_Credit_Monney.Text = "0.00"
    End Sub

    ''' <summary>Takes the money and turns the bill into a receipt (or tax invoice/receipt).</summary>
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        PlaySoundEffect_Click()
        Dim Total As Double = Money(Txt_Total_Sale_Vat.Text), Cash As Double = Money(Txt_Cas_Monney.Text), Credit As Double = Money(Txt_Credit_Monney.Text)
        If Cash + Credit < Total Then msg_error("จำนวนเงินที่รับ น้อยกว่ายอดที่ต้องชำระ !", "ผิดพลาด") : Txt_Cas_Monney.Select() : Return
        If confirm("คุณต้องการออก " & Txt_Bil_Head1.Text & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        Dim Status As String = If(Txt_Bil_Head1.SelectedIndex = 1, "TAXINVOICE/RECEIPET", "RECEIPET")
        If Sd_Execute("Update tb_Sale Set SA_Status=@SA_Status,Receipet_Date=@Receipet_Date,SA_Recive_Money=@SA_Recive_Money,SA_Rv_Credit_Money=@SA_Rv_Credit_Money,SA_Ton_Money=@SA_Ton_Money,Time_Date=@Time_Date,User_Name=@User_Name where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                      "@SA_Status", Status, "@Receipet_Date", GetdateStart(DateTimePicker2_Receipet.Value), "@SA_Recive_Money", Cash, "@SA_Rv_Credit_Money", Credit,
                      "@SA_Ton_Money", Cash + Credit - Total, "@Time_Date", Format(TimeOfDay, "H:mm:ss"), "@User_Name", Frm_main.StatusLabel_Username.Text,
                      "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", txt_SA_ID.Text) = 0 Then
            msg_error("อัพเดท ข้อมูล Status เป็น " & Status & " ไม่สำเร็จ !", "ผิดพลาด") : Return
        End If
        Lbl_Bil_Head2.Text = Status
        Lbl_Money.Text = Cash.ToString("#,##0.00") : Lbl_Money_Credid.Text = Credit.ToString("#,##0.00")
        Lbl_Money_Chang.Text = (Cash + Credit - Total).ToString("#,##0.00")
        Btn_Preview_Click(sender, e)
        Me.Close()
    End Sub

    Private Function Receipt_Data() As SaleReceiptData
        Return BuildFromSaleDetail(Me)
    End Function

    Private Sub Btn_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Preview.Click
        PrintReceipt(PrintDocument1, PrintDocument2, PrintPreviewDialog1, Nothing,
                     Sub() PreviewReceiptReport(Receipt_Data()), Sub() PreviewLaoReceipt(Receipt_Data()),
                     Sub() If ListView5_SN.Items.Count > 0 Then PreviewReceiptSerialNumbers(Receipt_Data()), Nothing, preview80:=True)
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        PrintReceiptPage(e, _receiptA4State, AddressOf Receipt_Data, False)
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument2.PrintPage
        PrintReceiptPage(e, _receipt80State, AddressOf Receipt_Data, True)
    End Sub

    Private Sub PrintSerailNumber_Click(sender As Object, e As EventArgs) Handles PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Click
        If ListView5_SN.Items.Count = 0 Then msg_error("บิลนี้ไม่มีหมายเลข Serial !", "ผิดพลาด") : Return
        PreviewReceiptSerialNumbers(Receipt_Data())
    End Sub

    ''' <summary>Puts the goods of a RETURN bill back into stock and frees its serials.</summary>
    Private Sub Btn_Return_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Return_Bill.Click
        PlaySoundEffect_Click()
        If confirm("ระบบจะคืนจำนวนสินค้าของบิล " & txt_SA_ID.Text & " เข้าสต็อก ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        For Each Line As ListViewItem In ListView1.Items
            If Line.SubItems(15).Text <> "CUSTOCK" Then Continue For
            Sd_Execute("Update tb_Product Set Prd_Qty=Prd_Qty+@Qty where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Qty", Money(Line.SubItems(4).Text), "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Prd_ID", Line.SubItems(1).Text)
            Line.SubItems(15).Text = "NEW"
        Next
        Sd_Execute("Update tb_Sale_Detail Set prd_Status='NEW' where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", txt_SA_ID.Text)
        For Each Sn As ListViewItem In ListView5_SN.Items
            Sd_Execute("Update tb_Product_Serieal Set Prd_SN_Status='RECIVE' where Prd_SN=@Prd_SN", "@Prd_SN", Sn.SubItems(3).Text)
        Next
        Sd_Execute("delete from tb_Sale_Prd_serieal where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", txt_SA_ID.Text)
        msg_ok("คืนจำนวนสินค้าเข้าสต็อก สำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub

    Private Sub Show_Columns(Width As Integer)
        For Each c In {6, 7, 8}
            If c < ListView1.Columns.Count Then ListView1.Columns(c).Width = Width
        Next
    End Sub

    Private Sub ToolStrip_Open_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Lis1.Click
        Show_Columns(100)
    End Sub

    Private Sub ToolStrip_Close_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Close_Lis1.Click
        Show_Columns(0)
    End Sub

    Private Sub Pick_Only_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_Head1.KeyPress, Vat_Type.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_Bil_Head1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Bil_Head1.SelectedIndexChanged
        Lbl_Bil_Head2.Text = If(Txt_Bil_Head1.SelectedIndex = 1, "TAXINVOICE/RECEIPET", "RECEIPET")
    End Sub

    Private Sub Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Vat_Type.SelectedIndexChanged
        Call_Vat()
    End Sub

    Private Sub Combo_Credit_Card_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Credit_Card.SelectedIndexChanged
        Lbl_Credit_Card.Text = Combo_Credit_Card.Text
        If Money(Txt_Credit_Monney.Text) = 0 Then Txt_Credit_Monney.Text = (Money(Txt_Total_Sale_Vat.Text) - Money(Txt_Cas_Monney.Text)).ToString("#,##0.00")
    End Sub

    Private Sub Money_Click(sender As Object, e As EventArgs) Handles Txt_Cas_Monney.Click, Txt_Credit_Monney.Click, Txt_Total_Sale_Vat.Click
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub Money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cas_Monney.KeyPress, Txt_Credit_Monney.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Credit_Monney_Leave(sender, e)
            Btn_Confirm.Select()
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Txt_Credit_Monney_Leave(sender As Object, e As EventArgs) Handles Txt_Credit_Monney.Leave
        Dim Box = CType(sender, TextBox)
        Box.Text = Money(Box.Text).ToString("#,##0.00")
    End Sub

    Private Sub Txt_Credit_Monney_TextChanged(sender As Object, e As EventArgs) Handles Txt_Credit_Monney.TextChanged
        Lbl_Money_Chang.Text = (Money(Txt_Cas_Monney.Text) + Money(Txt_Credit_Monney.Text) - Money(Txt_Total_Sale_Vat.Text)).ToString("#,##0.00")
    End Sub

End Class
