' Drives the entry side of the tax invoice form: each database read goes through Iv_Table with
' named parameters, and the rows it returns fill the shop, customer, product and line controls. An
' invoice gets its lines in one of three ways: it is reopened by number from the stored sub-rows,
' copied from a sale bill, or typed into the item entry row. Each of these paths ends with
' Calcultor_Total, which refreshes the totals. The text and colour of btn_Save show the mode: blue
' "บันทึกข้อมูล" for a new number, red "แก้ไขข้อมูล" for an invoice that was reopened.
Imports System.Data.SqlClient

''' <summary>
''' Handlers of the tax invoice form: shop, customer and source bill, the item entry row and the
''' totals.
''' </summary>
Partial Public Class frm_invoice_ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function Iv_Table(text As String, ParamArray args() As Object) As DataTable
        connect()
        Dim c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        For i = 0 To args.Length - 1 Step 2
            c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Dim Tb As New DataTable
        Using da As New SqlDataAdapter(c)
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    ''' <summary>
    ''' Blank or non-numeric text counts as 0, so empty entry boxes never stop a calculation.
    ''' </summary>
    Private Function Num(t As String) As Double
        Return If(IsNumeric(t), CDbl(t), 0)
    End Function

    Private Sub frm_invoice_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The columns are built only once. Their names become Col0 to Col7 because Count grows on
        ' each pass. Every Rows.Add in this file fills them in this order: number, code, name,
        ' qty, unit, price, discount amount, net.
        If DataGridView1.Columns.Count = 0 Then
            For Each h In {"ลำดับ", "รหัสสินค้า", "รายการ", "จำนวน", "หน่วย", "ราคา/หน่วย", "ส่วนลด", "จำนวนเงิน"}
                DataGridView1.Columns.Add("Col" & DataGridView1.Columns.Count, h)
            Next
        End If
        ' The VAT rate defaults to 7 only when the box is empty, so a rate that is already set is
        ' kept.
        If Combo_Vat_Persen.Items.Count = 0 Then Combo_Vat_Persen.Items.Add("7")
        If Combo_Vat_Persen.Text = "" Then Combo_Vat_Persen.Text = "7"
        ' One Sql value serves both calls, so the approver list and the money-receiver list show
        ' the same usernames.
        Sql = "select Username from tb_User_Account"
        cmd_excuteComboBoxAndListBox(Combo_Approve)
        cmd_excuteComboBoxAndListBox(Combo_EM_Money)
        Sql = "select Prd_Name from tb_Product order by Prd_Name"
        cmd_excuteComboBoxAndListBox(Combo_Prd_Detail)
        Sql = "select Unit from tb_Unit"
        cmd_excuteComboBoxAndListBox(Combo_Prd_Unit)
        Txt_Shop_ID.Text = Frm_main.StatusLbl_Shop_ID.Text
        Load_Shop()
        ' The form is cleared only when no invoice number is set, so a number placed in the box
        ' before the form opens is kept.
        If Txt_Bil_ID.Text = "" Then Clear_TextBox()
    End Sub

    Private Sub frm_invoice_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing on close makes the next opening of the same form instance start empty.
        Clear_TextBox()
    End Sub

    Private Sub Load_Shop()
        Dim Tb As DataTable = Iv_Table("select * from tb_Shop where Shop_ID=@Shop_ID", "@Shop_ID", Txt_Shop_ID.Text)
        ' If the shop is not found, the name and address boxes keep their previous text.
        If Tb.Rows.Count = 0 Then Return
        Txt_Shop_Name.Text = Tb.Rows(0)("shop_Name").ToString
        Txt_Shop_Add.Text = Tb.Rows(0)("shop_Address").ToString & " " & Tb.Rows(0)("shop_Address2").ToString & " " & Tb.Rows(0)("shop_Phone").ToString
    End Sub

    ''' <summary>Next RowsID of the shop's tax invoices and the document number built from it, e.g. S01-TX0000042.</summary>
    Private Sub genarate_ID_Auto()
        If Txt_Shop_ID.Text = "" Then Return
        ' Numbering is per shop. A shop with no invoices gets 1. If its highest RowsID is 41, the
        ' next is 42, which gives "S01-TX0000042" for shop S01. Numbers longer than seven digits
        ' are not padded.
        Dim Tb As DataTable = Iv_Table("select isnull(Max(RowsID),0)+1 from TB_Bil_Taxinvoice where Bil_Tax_Shop_ID=@Shop_ID", "@Shop_ID", Txt_Shop_ID.Text)
        RowsID = CInt(Tb.Rows(0)(0))
        Txt_Bil_ID.Text = Txt_Shop_ID.Text & "-TX" & RowsID.ToString.PadLeft(7, "0"c)
    End Sub

    Private Sub Txt_Shop_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_ID.KeyPress
        ' On a single-line If, every statement joined by ':' runs only when the key is Enter.
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True : Load_Shop() : Txt_Cus_ID.Select()
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
        btn_Save.Text = "บันทึกข้อมูล" : btn_Save.ForeColor = Color.Blue
    End Sub

    ''' <summary>Enter on an existing invoice number opens that invoice for editing.</summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        ' The lookup is an exact match on the typed number. If nothing is found, the message is
        ' shown and the form is left unchanged.
        Dim Tb As DataTable = Iv_Table("select * from TB_Bil_Taxinvoice where Bil_Tax_ID=@ID", "@ID", Txt_Bil_ID.Text)
        If Tb.Rows.Count = 0 Then msg_confirm("ไม่พบเลขที่เอกสารนี้ !", "แจ้งเตือน") : Return
        Dim r As DataRow = Tb.Rows(0)
        DateTimePicker1.Value = CDate(r("Bil_Tax_Date"))
        ' Load_Shop and Load_Customer run right after their ID boxes are set, because they read
        ' those boxes.
        Txt_Shop_ID.Text = r("Bil_Tax_Shop_ID").ToString : Load_Shop()
        Txt_Bil_Id_Form.Text = r("Bil_Tax_SaleID").ToString
        Combo_Type_Sale.Text = r("Bil_Tax_Type_Sale").ToString : Combo_Type_Vat_Name.Text = r("Bil_Tax_Type_VatName").ToString
        Combo_Vat_Persen.Text = r("Bil_Tax_Vat_Persen").ToString : Txt_Remark.Text = r("Bil_Tax_Remark").ToString
        Combo_Approve.Text = r("Bil_Tax_Approve").ToString : Combo_EM_Money.Text = r("Bil_Tax_EM_Money").ToString
        Txt_Cus_ID.Text = r("Bil_Tax_CusID").ToString : Load_Customer()
        DataGridView1.Rows.Clear()
        ' The stored sub-rows are added as they are, without the number formatting that the other
        ' two line paths apply.
        For Each s As DataRow In Iv_Table("select * from TB_Bil_Taxinvoice_Sub where BilS_Tax_ID=@ID", "@ID", Txt_Bil_ID.Text).Rows
            DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, s("BilS_Prd_ID"), s("BilS_Prd_Name"), s("BilS_Qty"), s("BilS_Prd_Unit"), s("BilS_Price"), s("BilS_Discount"), s("BilS_PriceNet"))
        Next
        Calcultor_Total()
        btn_Save.Text = "แก้ไขข้อมูล" : btn_Save.ForeColor = Color.Red
    End Sub

    ''' <summary>Fills the invoice from a sale bill: its customer and its lines.</summary>
    Private Sub Txt_Bil_Id_Form_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_Id_Form.ButtonClick
        ' The sale bill is looked up only within the current shop.
        Dim Tb As DataTable = Iv_Table("select Cus_ID from tb_Sale where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Txt_Shop_ID.Text, "@SA_ID", Txt_Bil_Id_Form.Text)
        If Tb.Rows.Count = 0 Then msg_confirm("ไม่พบเลขที่บิลขายนี้ !", "แจ้งเตือน") : Txt_Bil_Id_Form.Select() : Return
        Txt_Cus_ID.Text = Tb.Rows(0)(0).ToString : Load_Customer()
        DataGridView1.Rows.Clear()
        For Each s As DataRow In Iv_Table("select * from tb_Sale_Detail where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Txt_Shop_ID.Text, "@SA_ID", Txt_Bil_Id_Form.Text).Rows
            ' Here prd_Discount is a percent that becomes an amount. A qty of 2 at 100.00 with 10
            ' gives Amount 200 and Disc 20, and the net is 180.00. Column 6 stores the 20.00, not
            ' the 10.
            Dim Amount As Double = Num(s("Prd_Qty").ToString) * Num(s("Prd_Sale").ToString), Disc As Double = Amount * Num(s("prd_Discount").ToString) / 100
            DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, s("Prd_ID"), s("Prd_Name"), Num(s("Prd_Qty").ToString).ToString("#,##0.00"), s("Prd_Unit"),
                                   Num(s("Prd_Sale").ToString).ToString("#,##0.00"), Disc.ToString("#,##0.00"), (Amount - Disc).ToString("#,##0.00"))
        Next
        Calcultor_Total()
    End Sub

    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        ' ShowDialog is modal, so this handler waits until the customer dialog closes.
        frm_invoice_Select_Cus.ShowDialog()
    End Sub

    Private Sub Txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cus_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True : Load_Customer()
    End Sub

    Private Sub Load_Customer()
        Dim Tb As DataTable = Iv_Table("select * from tb_Customer where Cus_ID=@Cus_ID", "@Cus_ID", Txt_Cus_ID.Text)
        ' If the customer is not found, a message is shown and the name and address boxes keep
        ' their text.
        If Tb.Rows.Count = 0 Then msg_confirm("ไม่พบรหัสลูกค้านี้ !", "แจ้งเตือน") : Return
        Txt_CusName.Text = Tb.Rows(0)("Cus_Name_Last").ToString
        Txt_CusAdd.Text = Tb.Rows(0)("Cus_Address").ToString & " " & Tb.Rows(0)("Cus_Address2").ToString & " " & Tb.Rows(0)("Cus_Phone").ToString
    End Sub

    Private Sub Pick_Only_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type_Sale.KeyPress, Combo_Type_Vat_Name.KeyPress
        ' Every key press is swallowed, so these two combos can only be set by choosing from their
        ' lists.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Totals are recomputed when the VAT type changes and on every change to the VAT percent text.
    ''' </summary>
    Private Sub Totals_Changed(sender As Object, e As EventArgs) Handles Combo_Type_Vat_Name.SelectedIndexChanged, Combo_Vat_Persen.TextChanged
        Calcultor_Total()
    End Sub

#Region "Item entry"
    ''' <summary>
    ''' Only the first matching row is used. Qty and discount are reset only when they are not
    ''' numeric, so a quantity the user typed survives a change of product.
    ''' </summary>
    Private Sub Show_Product(Tb As DataTable)
        If Tb.Rows.Count = 0 Then Return
        Txt_Prd_ID.Text = Tb.Rows(0)("Prd_ID").ToString
        Combo_Prd_Detail.Text = Tb.Rows(0)("Prd_Name").ToString
        Combo_Prd_Unit.Text = Tb.Rows(0)("Prd_Unit").ToString
        Txt_Prd_Price.Text = Num(Tb.Rows(0)("Prd_Sale").ToString).ToString("#,##0.00")
        If Not IsNumeric(Txt_Prd_Qty.Text) Then Txt_Prd_Qty.Text = "1"
        If Not IsNumeric(Txt_Prd_Discout.Text) Then Txt_Prd_Discout.Text = "0.00"
    End Sub

    Private Sub Txt_Prd_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_ID.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        Dim Tb As DataTable = Iv_Table("select * from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Shop_ID", Txt_Shop_ID.Text, "@Prd_ID", Txt_Prd_ID.Text)
        ' In the single-line If...Else, both Show_Product and the move to Qty belong to the Else.
        ' An unknown code sends focus to the name combo so the user can pick by name.
        If Tb.Rows.Count = 0 Then Combo_Prd_Detail.Select() Else Show_Product(Tb) : Txt_Prd_Qty.Select()
    End Sub

    Private Sub Combo_Prd_Detail_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Prd_Detail.SelectedIndexChanged
        ' The name list comes from every shop, but this lookup is limited to the current shop. A
        ' name with no match there leaves the fields as they were.
        Show_Product(Iv_Table("select * from tb_Product where Shop_ID=@Shop_ID AND Prd_Name=@Prd_Name", "@Shop_ID", Txt_Shop_ID.Text, "@Prd_Name", Combo_Prd_Detail.Text))
    End Sub

    ''' <summary>Down and Enter move to the next box of the entry row, Up to the one before.</summary>
    Private Sub Entry_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_ID.KeyDown, Combo_Prd_Detail.KeyDown, Combo_Prd_Unit.KeyDown, Txt_Prd_Qty.KeyDown, Txt_Prd_Price.KeyDown, Txt_Prd_Discout.KeyDown, Btn_Ad_Prd.KeyDown
        ' The array order is the navigation order. Enter moves focus here only from combo boxes,
        ' because the text boxes handle Enter in their KeyPress handlers.
        Dim Row As Control() = {Txt_Prd_ID, Combo_Prd_Detail, Combo_Prd_Unit, Txt_Prd_Qty, Txt_Prd_Price, Txt_Prd_Discout, Btn_Ad_Prd}
        Dim i As Integer = Array.IndexOf(Row, sender)
        If e.KeyCode = Keys.Up AndAlso i > 0 Then
            Row(i - 1).Select() : e.Handled = True
        ElseIf (e.KeyCode = Keys.Down OrElse (e.KeyCode = Keys.Enter AndAlso TypeOf sender Is ComboBox)) AndAlso i < Row.Length - 1 Then
            Row(i + 1).Select() : e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Digits, '.' and Backspace pass through the filter. Repeated dots or pasted text can still
    ''' reach the box, and Num reads such text as 0. Enter on the discount box adds the line, and on
    ''' the other boxes it moves to the next control in tab order.
    ''' </summary>
    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Qty.KeyPress, Txt_Prd_Price.KeyPress, Txt_Prd_Discout.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            If sender Is Txt_Prd_Discout Then Btn_Ad_Prd.PerformClick() Else SelectNextControl(CType(sender, Control), True, True, True, True)
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Line_Changed(sender As Object, e As EventArgs) Handles Txt_Prd_Qty.TextChanged, Txt_Prd_Price.TextChanged, Txt_Prd_Discout.TextChanged
        ' This discount is an amount, not a percent. For example, 3 × 250.00 − 50 = 700.00.
        Txt_Prd_T_Price.Text = (Num(Txt_Prd_Qty.Text) * Num(Txt_Prd_Price.Text) - Num(Txt_Prd_Discout.Text)).ToString("#,##0.00")
    End Sub

    Private Sub Btn_Ad_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Prd.Click
        ' The name must not be blank and the qty must be positive. A price of 0 is accepted.
        If Combo_Prd_Detail.Text.Trim = "" Then msg_confirm("กรุณาระบุรายการ !", "แจ้งเตือน") : Combo_Prd_Detail.Select() : Return
        If Num(Txt_Prd_Qty.Text) <= 0 Then msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน") : Txt_Prd_Qty.Select() : Return
        ' The net column takes Txt_Prd_T_Price as Line_Changed already formatted it.
        DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, Txt_Prd_ID.Text, Combo_Prd_Detail.Text, Num(Txt_Prd_Qty.Text).ToString("#,##0.00"), Combo_Prd_Unit.Text,
                               Num(Txt_Prd_Price.Text).ToString("#,##0.00"), Num(Txt_Prd_Discout.Text).ToString("#,##0.00"), Txt_Prd_T_Price.Text)
        Calcultor_Total()
        ' These assignments fire Line_Changed, which sets the total box back to 1 × 0 − 0 = 0.00.
        Txt_Prd_ID.Text = "" : Combo_Prd_Detail.Text = "" : Txt_Prd_Qty.Text = "1" : Txt_Prd_Price.Text = "0.00" : Txt_Prd_Discout.Text = "0.00"
        Txt_Prd_ID.Select()
    End Sub
#End Region

End Class
