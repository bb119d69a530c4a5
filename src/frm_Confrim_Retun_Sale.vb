' Marks a sale bill as RETURN after the signed-in user re-enters their password. It then opens the
' bill in the sale detail form so stock can be returned. On the return button, the password is
' checked and the user confirms. Then the bill's receipt detail rows are deleted and its status is
' updated. The customer, sale header, sale lines and package rows are loaded into frm_Sale_Detail,
' which is shown modally. Every query goes through the shared Sql variable, which each
' argument-less helper call reads. So Sql must be assigned immediately before each helper.
Imports System.Data
Imports System.Data.SqlClient

Public Class frm_Confrim_Retun_Sale
    Private Sub Btn_Retrun_Click(sender As Object, e As EventArgs) Handles Btn_Retrun.Click
        ' Counts accounts matching the username in the main form's status label and the typed
        ' password. Single quotes are doubled so that a quote inside either value stays part of
        ' the string literal.
        Sql = $"select count (*) from tb_User_Account where username='{Frm_main.StatusLabel_Username.Text.Replace("'", "''")}'and password='{txt_password_confirm.Text.Replace("'", "''")}'"
        Dim po As Integer = cmd_excuteScalar()
        ' A count of zero means the password does not belong to the signed-in user, so nothing is
        ' changed.
        If po <= 0 Then
            Call msg_error($" password ไม่ถูกต้อง !", "ผิดพลาด") : Exit Sub
        Else
            If confirm(" ระบบจะทำการเปลี่ยนสถานะ บิลขาย เป็น RETURN 
      คุณต้องดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

            ' Receipt details are deleted before the status change, and any error there is
            ' swallowed. A failed delete therefore never blocks the status update.
            Delete_tb_Receipet_Detail()
            ' This call blocks until frm_Sale_Detail's modal dialog closes. Only then does this
            ' form close and the bill list in frm_Sale get refreshed to show the new status.
            Return_Status_tb_Sale()
            Me.Close()
            Call frm_Sale.Search_data_bill()
            Exit Sub
        End If

    End Sub
    Private Sub Return_Status_tb_Sale()
        Sql = $"Update tb_Sale Set SA_Status=@SA_Status where Shop_ID=@Shop_ID AND SA_ID=@SA_ID"
        ' An empty connection switch setting selects Cn, and any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("SA_Status", "RETURN")
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        Dim iRowAffected As Integer = cmd.ExecuteNonQuery()
        ' Zero affected rows means no tb_Sale row matched this shop and bill ID. The detail form
        ' is then never opened.
        If iRowAffected = 0 Then
            Call msg_error($"อัพเดท ข้อมูล Status RETURN ไม่สำเร็จ !", "ผิดพลาด") : Exit Sub
        Else
            Call msg_ok($"การดำเนินการ เปลี่ยนสถานะเป็น RETURN สำเร็จ 
   ขั้นตอนต่อไป ระบบจะพาคุณไปยังหน้าต่างการคืนจำนวนสินค้าเข้าสต็อก กรุณาคลิ็กปุ่ม Return BillSale อีกครั้ง ", "สำเร็จ") 'เตือน

            Cursor.Current = Cursors.WaitCursor
            Try
                ' The bill type shown on this form decides which dates and document headers the
                ' detail form gets.
                Dim RE_POSJOB_TAXINV As String = Txt_Status.Text
                'customer
                Sql = $"select * from tb_Customer where Cus_ID='{txt_CUS_ID.Text.Replace("'", "''")}'"
                ' Rows(0) throws when no customer row is found. The Catch below reports that, and
                ' the detail form is not shown.
                Dim dt_Cus As DataTable = cmd_excuteTeDataTable()
                With frm_Sale_Detail
                    .Lbl_Cus_id.Text = dt_Cus.Rows(0)("Cus_ID").ToString()
                    .Lbl_Cus_Name.Text = dt_Cus.Rows(0)("Cus_Name_Last").ToString()
                    .Lbl_Cus_Address.Text = dt_Cus.Rows(0)("Cus_Address").ToString()
                    .Lbl_Cus_Address2.Text = dt_Cus.Rows(0)("Cus_Address2").ToString()
                    .Lbl_Cus_Phone.Text = dt_Cus.Rows(0)("Cus_Phone").ToString()
                    .Lbl_Cus_Email.Text = dt_Cus.Rows(0)("Cus_Email").ToString()
                    .Lbl_Cus_Tax_ID.Text = dt_Cus.Rows(0)("Cus_Tax_ID").ToString()
                End With
                'sale
                Sql = $"select * from tb_Sale where Shop_ID='{Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''")}' AND SA_ID='{txt_SA_ID.Text.Replace("'", "''")}'"
                Dim dt_sale As DataTable = cmd_excuteTeDataTable()
                With frm_Sale_Detail
                    .txt_SA_ID.Text = dt_sale.Rows(0)("SA_ID").ToString()
                    ' The four known bill types all load the sale and receipt dates and hide
                    ' Confirm and Preview. BILLING reuses the receipt header. Any other type only
                    ' switches the buttons and keeps whatever dates and headers the form already
                    ' had.
                    If RE_POSJOB_TAXINV = "TAXINVOICE/DELIVERY NOTE" Then
                        ' Dates are read as text and parsed with CDate, so a null date column
                        ' fails the conversion and lands in the Catch.
                        .DateTimePicker1_Sale.Value = CDate(dt_sale.Rows(0)("SA_Date").ToString())
                        .DateTimePicker2_Receipet.Value = CDate(dt_sale.Rows(0)("Receipet_Date").ToString())
                        .Btn_Confirm.Visible = False
                        .Btn_Preview.Visible = False
                        .Btn_Return_Bill.Visible = True
                        .Txt_Bil_Head1.Text = "ใบกำกับภาษี/ใบส่งของ"
                        .Lbl_Bil_Head2.Text = "TAXINVOICE/DELIVERY NOTE"
                    ElseIf RE_POSJOB_TAXINV = "TAXINVOICE/RECEIPET" Then
                        .DateTimePicker1_Sale.Value = CDate(dt_sale.Rows(0)("SA_Date").ToString())
                        .DateTimePicker2_Receipet.Value = CDate(dt_sale.Rows(0)("Receipet_Date").ToString())
                        .Btn_Confirm.Visible = False
                        .Btn_Preview.Visible = False
                        .Btn_Return_Bill.Visible = True
                        .Txt_Bil_Head1.Text = "ใบกำกับภาษี/ใบเสร็จรับเงิน"
                        .Lbl_Bil_Head2.Text = "TAXINVOICE/RECEIPET"
                    ElseIf RE_POSJOB_TAXINV = "RECEIPET" Then
                        .DateTimePicker1_Sale.Value = CDate(dt_sale.Rows(0)("SA_Date").ToString())
                        .DateTimePicker2_Receipet.Value = CDate(dt_sale.Rows(0)("Receipet_Date").ToString())
                        .Btn_Confirm.Visible = False
                        .Btn_Preview.Visible = False
                        .Btn_Return_Bill.Visible = True
                        .Txt_Bil_Head1.Text = "ใบเสร็จรับเงิน"
                        .Lbl_Bil_Head2.Text = "RECEIPET"
                    ElseIf RE_POSJOB_TAXINV = "BILLING" Then
                        .DateTimePicker1_Sale.Value = CDate(dt_sale.Rows(0)("SA_Date").ToString())
                        .DateTimePicker2_Receipet.Value = CDate(dt_sale.Rows(0)("Receipet_Date").ToString())
                        .Btn_Confirm.Visible = False
                        .Btn_Preview.Visible = False
                        .Btn_Return_Bill.Visible = True
                        .Txt_Bil_Head1.Text = "ใบเสร็จรับเงิน"
                        .Lbl_Bil_Head2.Text = "RECEIPET"
                    Else
                        .Btn_Confirm.Visible = False
                        .Btn_Preview.Visible = False
                        .Btn_Return_Bill.Visible = True
                    End If
                    .txt_Total_Qty.Text = CDbl(dt_sale.Rows(0)("SA_Qty")).ToString("#,##0.00")
                    .Txt_Total_DiscountNex.Text = CDbl(dt_sale.Rows(0)("SA_Discou_Bill")).ToString("#,##0.00")
                    .Txt_Total_Price.Text = CDbl(dt_sale.Rows(0)("SA_Total_Sale")).ToString("#,##0.00")
                    ' Subtracts the formatted text values through implicit conversion to Double.
                    ' For example, total 1,200.00 minus discount 100.00 gives 1,100.00.
                    Dim SumPrice As Double = .Txt_Total_Price.Text - .Txt_Total_DiscountNex.Text
                    .txt_Total_SaleNex_Ex_Vat.Text = SumPrice.ToString("#,##0.00")
                    .Txt_Cascear.Text = dt_sale.Rows(0)("User_Name").ToString()
                    .Txt_PC_name.Text = dt_sale.Rows(0)("PC_name").ToString()
                    .Lbl_Money.Text = dt_sale.Rows(0)("SA_Recive_Money").ToString()
                    .Lbl_Money_Credid.Text = dt_sale.Rows(0)("SA_Rv_Credit_Money").ToString()
                    .Lbl_Money_Chang.Text = dt_sale.Rows(0)("SA_Ton_Money").ToString()
                    .Lbl_E_point.Text = CDbl(dt_sale.Rows(0)("E_Point")).ToString("#,##0.00")
                    .Lbl_U_point.Text = CDbl(dt_sale.Rows(0)("U_Point")).ToString("#,##0.00")
                End With
                'sale_detail
                Sql = $"select * from tb_Sale_Detail where Shop_ID='{Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''")}' AND SA_ID='{txt_SA_ID.Text.Replace("'", "''")}'"
                Dim dt_Sale_Detail As DataTable = cmd_excuteTeDataTable()
                ' Clearing first makes the Count+1 row numbers start at 1 for each load.
                frm_Sale_Detail.ListView1.Items.Clear()
                For i As Integer = 0 To dt_Sale_Detail.Rows.Count - 1
                    ' Slots 13 and 14 are never filled, so those columns stay empty.
                    Dim item(15) As String
                    item(0) = frm_Sale_Detail.ListView1.Items.Count + 1
                    item(1) = dt_Sale_Detail.Rows(i)("prd_id")
                    item(2) = dt_Sale_Detail.Rows(i)("prd_name")
                    item(3) = dt_Sale_Detail.Rows(i)("prd_unit")
                    item(4) = CDbl(dt_Sale_Detail.Rows(i)("prd_Qty")).ToString("#,##0.00")
                    item(5) = CDbl(dt_Sale_Detail.Rows(i)("Prd_Sale")).ToString("#,##0.00") 'ราคาก่อดผลลด
                    ' Line total is quantity times unit price, both reread from their formatted
                    ' strings. For example, 2.00 × 150.00 = 300.00.
                    Dim SumPrice As Double = item(4) * item(5)
                    item(6) = SumPrice.ToString("#,##0.00")
                    item(7) = dt_Sale_Detail.Rows(i)("prd_Discount") '%
                    ' prd_Discount is a percentage of the line total. For example, 10 on 300.00
                    ' gives 30.00, so item(9) becomes 270.00.
                    Dim SumDiscount As Double = SumPrice * item(7) / 100 'ส่วนลดเป็นเปอร์เซนต์
                    item(8) = SumDiscount.ToString("#,##0.00")
                    Dim SumtotalPrice As Double = SumPrice - item(8) 'PriceSaleVatnext
                    item(9) = SumtotalPrice.ToString("#,##0.00") 'PriceSaleVat
                    item(10) = dt_Sale_Detail.Rows(i)("PK_ID")
                    Dim Pk As Double = dt_Sale_Detail.Rows(i)("Prd_Point")
                    item(11) = Pk.ToString("#,##0.00")
                    ' Points per line are quantity times unit points. For example, 2.00 × 5.00 =
                    ' 10.00.
                    Dim SumtotalPoint As Double = item(4) * item(11)
                    item(12) = SumtotalPoint.ToString("#,##0.00")
                    item(15) = dt_Sale_Detail.Rows(i)("prd_Status")
                    Dim LvItem As New ListViewItem(item)
                    frm_Sale_Detail.ListView1.Items.Add(LvItem)
                Next
                'sale_detail_pk
                Sql = $"select * from tb_Sale_Detail_PK where SA_ID='{txt_SA_ID.Text.Replace("'", "''")}'"
                Dim dt_Sale_Detail_Pk As DataTable = cmd_excuteTeDataTable()
                frm_Sale_Detail.ListView2.Items.Clear()
                For i As Integer = 0 To dt_Sale_Detail_Pk.Rows.Count - 1
                    Dim item(6) As String
                    item(0) = frm_Sale_Detail.ListView2.Items.Count + 1
                    item(1) = dt_Sale_Detail_Pk.Rows(i)("PK_id")
                    item(2) = dt_Sale_Detail_Pk.Rows(i)("PK_name")
                    Dim LvItem As New ListViewItem(item)
                    frm_Sale_Detail.ListView2.Items.Add(LvItem)
                Next
                ' Row colouring runs only after both lists are fully filled.
                frm_Sale_Detail.Color_Listview1()
                frm_Sale_Detail.Color_Listview2()
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                Call msg_error($"กรุณาเลือกรายการ หรือไม่พบ ข้อมูลลูกค้าที่คุณเลือก ! {ex.Message}", "ผิดพลาด") : Exit Sub
            End Try
            Cursor.Current = Cursors.Default
            frm_Sale_Detail.ShowDialog()
            Exit Sub
        End If

    End Sub
    Friend Sub Delete_tb_Receipet_Detail()
        Try
            Sql = $"delete from tb_Receipet_Detail where Shop_ID='{Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''")}' AND SA_ID='{txt_SA_ID.Text.Replace("'", "''")}'"
            ' Deleting zero rows is not treated as an error.
            If cmd_excuteNonquery() = 0 Then Exit Sub
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clearing on close and on load keeps an earlier password from appearing when this form is
    ''' reopened.
    ''' </summary>
    Private Sub frm_Confrim_Retun_Sale_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        txt_password_confirm.Text = ""
    End Sub

    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        Me.Close()
    End Sub

    Private Sub frm_Confrim_Retun_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_password_confirm.Text = ""
    End Sub

    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress
        ' Enter moves focus to the return button instead of reaching the text box. The user then
        ' confirms with the button.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Btn_Retrun.Focus()
        End If
    End Sub
End Class
