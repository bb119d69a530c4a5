''' <summary>
''' The payment receipt of a debt-acknowledgement contract (TB_Guarantee_EX / _EX_Sub), the
''' EX sibling of Frm_Recive_Money: Frm_Recive_Money_List_EX fills the contract and its unpaid
''' cycles; the ticked cycles are paid by one TB_Bil_Pay bill. btn_Save's caption picks the mode:
''' "บันทึกข้อมูล" makes a new bill, "แก้ใขข้อมูล" edits the bill of Txt_Pay_Bil_ID.
''' </summary>
Public Class Frm_Recive_Money_EX
    Private RowsID As Integer = 0

    ''' <summary>
    ''' Refills the bank-book list with the shop's distinct sale-contract book names. The current
    ''' text is saved first and put back after Items.Clear. Calcurator then runs so the total
    ''' matches items already ticked.
    ''' </summary>
    Private Sub Frm_Recive_Money_EX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_T_Price_Cycle.ReadOnly = True
        Dim book As String = Combo_BookNameControl.Text
        Dim command = New_Command("select Distinct Book_Name from TB_Book_Bank Where Shop_ID=@Shop_ID AND Book_Control=N'สัญญาซื้อขาย' ORDER BY Book_Name ASC")
        Dim dt As New DataTable
        dt.Load(command.ExecuteReader())
        Combo_BookNameControl.Items.Clear()
        For Each r As DataRow In dt.Rows
            Combo_BookNameControl.Items.Add(r(0).ToString)
        Next
        Combo_BookNameControl.Text = book
        Calcurator()
    End Sub

    ''' <summary>
    ''' Clears the fields and the list and sets the caption back to new-bill mode, so the next
    ''' showing starts clean. The list form is searched again when visible, so it shows what was
    ''' just paid.
    ''' </summary>
    Private Sub Frm_Recive_Money_EX_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        For Each t In {Txt_Pay_Bil_ID, Txt_EX_ID, Txt_Cus_ID, Txt_Cus_Name, Txt_EM_ID, Txt_EM_Name}
            t.Text = ""
        Next
        ListView1.Items.Clear()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        If Frm_Recive_Money_List_EX.Visible Then Frm_Recive_Money_List_EX.Search_Data()
    End Sub

    Private Function New_Command(query As String) As SqlClient.SqlCommand
        connect()
        Dim c As New SqlClient.SqlCommand(query, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.Lbl_ShopID.Text)
        Return c
    End Function

    ''' <summary>The next bill number: shop "/" Bil4 setting yyMMdd "-" running number of 7 digits, as Frm_Recive_Money.</summary>
    Friend Sub genarate_ID_Auto()
        Try
            Dim dt As New DataTable
            ' The aggregate query returns one row even when the shop has no bills, and ISNULL
            ' makes MaxID 0, so the first bill gets 1. For example, MaxID 41 gives RowsID 42 and
            ' an id ending in -0000042.
            dt.Load(New_Command("select (select TOP 1 Bil4 from tb_Setting) as Bil4, ISNULL(Max(CAST(RowsID AS int)), 0) as MaxID, format(Getdate(),'yyMMdd','TH') as YYMMdd from TB_Bil_Pay Where Pay_ShopID=@Shop_ID").ExecuteReader())
            RowsID = CInt(dt.Rows(0)("MaxID")) + 1
            Txt_Pay_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt.Rows(0)("Bil4").ToString & dt.Rows(0)("YYMMdd").ToString & "-" & RowsID.ToString.PadLeft(7, "0")
        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub ListView1_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles ListView1.ItemChecked
        Calcurator()
    End Sub

    ''' <summary>
    ''' Sums column 4 of the ticked items: 1,500.00 and 2,000.00 give 3,500.00. CDbl throws if a
    ''' cell is not a number.
    ''' </summary>
    Private Sub Calcurator()
        Dim total As Double = 0
        For Each item As ListViewItem In ListView1.CheckedItems
            total += CDbl(item.SubItems(4).Text)
        Next
        Txt_T_Price_Cycle.Text = total.ToString("#,##0.00")
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If ListView1.CheckedItems.Count = 0 Then
            msg_confirm("กรุณาเช็กบ๊อกเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The caption alone decides the mode: only the exact new-bill text inserts, and any other
        ' caption updates.
        Dim is_new As Boolean = btn_Save.Text = "บันทึกข้อมูล"
        If is_new Then
            Dim check = New_Command("select count(*) from TB_Bil_Pay Where Pay_ShopID=@Shop_ID AND Pay_Bil_ID=@Pay_Bil_ID")
            check.Parameters.AddWithValue("@Pay_Bil_ID", Txt_Pay_Bil_ID.Text)
            If CInt(check.ExecuteScalar()) > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
        If confirm(If(is_new, "คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?"), "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Dim bill = New_Command(If(is_new,
            "insert into TB_Bil_Pay (RowsID, Pay_Bil_ID, Pay_Date, Pay_EM_Money, Pay_ShopID, UserName) values (@RowsID, @Pay_Bil_ID, @Pay_Date, @Pay_EM_Money, @Shop_ID, @UserName)",
            "Update TB_Bil_Pay Set Pay_Date=@Pay_Date, Pay_EM_Money=@Pay_EM_Money, UserName=@UserName Where Pay_Bil_ID=@Pay_Bil_ID AND Pay_ShopID=@Shop_ID"))
        bill.Parameters.AddWithValue("@RowsID", RowsID)
        bill.Parameters.AddWithValue("@Pay_Bil_ID", Txt_Pay_Bil_ID.Text)
        bill.Parameters.AddWithValue("@Pay_Date", DateTimePicker1.Value.Date)
        bill.Parameters.AddWithValue("@Pay_EM_Money", Combo1_EM_Money.Text)
        bill.Parameters.AddWithValue("@UserName", Frm_main.Lbl_User_Ful_Name.Text)
        ' When no bill row is written, for example in edit mode with no bill of that id for this
        ' shop, the cycles are left untouched.
        If bill.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        For Each item As ListViewItem In ListView1.CheckedItems
            Dim cycle = New_Command("Update TB_Guarantee_EX_Sub SET EXS_Status=@EXS_Status, EXS_BilPay_ID=@EXS_BilPay_ID Where Shop_ID=@Shop_ID AND EXS_ID=@EXS_ID AND EXS_Cycle=@EXS_Cycle")
            ' A new bill marks each cycle paid; an edit writes back the status shown in column 6,
            ' so only the bill link changes.
            cycle.Parameters.AddWithValue("@EXS_Status", If(is_new, "ชำระแล้ว", item.SubItems(6).Text))
            cycle.Parameters.AddWithValue("@EXS_BilPay_ID", Txt_Pay_Bil_ID.Text)
            cycle.Parameters.AddWithValue("@EXS_ID", Txt_EX_ID.Text)
            ' The cycle number comes from column 1 as a Decimal; text that is not a number throws.
            cycle.Parameters.AddWithValue("@EXS_Cycle", CDec(item.SubItems(1).Text))
            cycle.ExecuteNonQuery()
        Next
        msg_ok("ดำเนินการ สำเร็จ", "สำเร็จ")
        ' Closing runs FormClosing, which resets the form and refreshes the list.
        Me.Close()
    End Sub
End Class
