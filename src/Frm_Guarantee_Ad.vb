' Lets a user create or edit a guarantee contract for the current shop: it numbers new contracts
' automatically, saves them to TB_Guarantee, posts a matching entry to TB_Book_Bank_Sub and shows
' a printable report. Queries are built into the shared Sql variable and then run by a
' parameterless helper, so each assignment must come directly before its helper call. The save
' button's caption decides between insert and update, and Clear_TextBox resets that caption and
' draws a fresh number. The form-level RowsID carries the numeric key from numbering to the
' insert, and the ledger numbering reuses it.
Imports System.Data.SqlClient


Public Class Frm_Guarantee_Ad
    ''' <summary>
    ''' Numeric key for the next TB_Guarantee insert. genarate_ID_Auto sets it, btn_Save_Click may
    ''' raise it, and Sen_insert_to_TB_BOOK_Sub overwrites it. It is only valid for an insert until
    ''' Clear_TextBox regenerates it.
    ''' </summary>
    Dim RowsID As Integer = 0
    Private Sub Frm_Guarantee_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon


        ' Fills the ledger-book combo with each distinct book name of this shop that has the fixed
        ' Book_Control value, sorted ascending. Sen_insert_to_TB_BOOK_Sub later looks up the
        ' Book_ID by the chosen name under the same filter.
        Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Control='สัญญาซื้อขาย' ORDER BY Book_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookNameControl)
    End Sub
    Private Sub Frm_Type_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing on close also runs genarate_ID_Auto, so closing the form still queries the
        ' database.
        Call Clear_TextBox()
    End Sub


    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_TextBox()
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' Builds the next contract number as ShopID/ + Bil1 setting + server yyMMdd + / + RowsID
    ''' padded to six digits. Example: MaxID 41 gives RowsID 42 and the suffix "/000042". PadLeft
    ''' only pads, so 1234567 stays seven digits.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        ' The settings row is read before the Try, so a failure here is not caught by the handler
        ' below. Only row 0's Bil1 column is used.
        Sql = "select * from tb_Setting"
        Dim dt2 As DataTable = cmd_excuteTeDataTable()
        Try

            Sql = "select count(RowsID) from TB_Guarantee Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
            ' A count of zero means the shop has no contracts yet, and Max would return NULL, so
            ' numbering starts at 1 in the Else branch.
            If cmd_excuteScalar() > 0 Then
                Dim dt As DataTable


                ' The date part comes from the server clock through FORMAT with the 'TH' culture,
                ' not from the PC's date.
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Guarantee Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                dt = cmd_excuteTeDataTable()
                Dim YYMMdd As String = dt.Rows(0)("YYMMdd")
                RowsID = dt.Rows(0)("Maxid") + 1
                Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt2.Rows(0)("Bil1").ToString & YYMMdd & "/" & RowsID.ToString().PadLeft(6, "0")

            Else
                RowsID = 1
                Dim Todate As DataTable
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Todate = cmd_excuteTeDataTable()
                Dim YYMMdd As String = Todate.Rows(0)("YYMMdd")
                ' Same layout as the branch above, with the first sequence number written as the
                ' literal 000001.
                Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt2.Rows(0)("Bil1").ToString & YYMMdd & "/000001"
            End If

        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ''' <summary>
    ''' Blocks typing in the ID boxes. Their values come only from the generator or the selection
    ''' dialogs.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress, Txt_Add_ID.KeyPress, Txt_Cus_ID.KeyPress, Txt_EM_ID.KeyPress, Txt_GurFull_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_Add_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Add_ID.ButtonClick
        With Frm_Add_Select
            .Text = "เลือกสถานที่(สัญญาค้ำประกัน)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        With frm_Customer_Select
            .Text = "เลือกรายชื่อผู้ค้ำประกัน(สัญญาค้ำประกัน)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_EM_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้ขาย(สัญญาค้ำประกัน)"
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' The same selection dialog serves both the seller box and this second employee box. Only the
    ''' caption set here tells them apart.
    ''' </summary>
    Private Sub Txt_EM_ID2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID2.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้พยาน(สัญญาค้ำประกัน)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_GurFull_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_GurFull_ID.ButtonClick
        With Frm_Guarantee_Ful_Select
            .Text = "เลือกเลขที่สัญญา"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The checks run in field order and stop at the first failure, focusing the offending box. The
    ''' money check runs IsNumeric first, so the later comparison with 1 can convert the text
    ''' without error.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Bil_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Txt_Bil_ID.Focus()
            Exit Sub
        End If
        If Txt_Add_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล สถานที่ทำส้ญญา !", "แจ้งเตือน")
            Txt_Add_ID.Focus()
            Exit Sub
        End If
        If Txt_Cus_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ผู้ค้ำประกัน !", "แจ้งเตือน")
            Txt_Cus_ID.Focus()
            Exit Sub
        End If
        If Txt_EM_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ผู้ขาย !", "แจ้งเตือน")
            Txt_EM_ID.Focus()
            Exit Sub
        End If
        If Txt_GurFull_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล เลขที่สัญญา !", "แจ้งเตือน")
            Txt_GurFull_ID.Focus()
            Exit Sub
        End If
        If Combo_BookNameControl.Text = "" Then
            msg_confirm("กรุณา ชื่อบัญชีควบคุม !", "แจ้งเตือน")
            Combo_BookNameControl.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Txt_Money.Text) Then
            msg_confirm("กรุณา ใส่ข้อมูล เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Money.Focus()
            Exit Sub
        End If
        ' The text is converted implicitly for the numeric comparison. Because Clear_TextBox
        ' leaves "0.00", an untouched amount always fails this check.
        If Txt_Money.Text < 1 Then
            msg_confirm("กรุณา ใส่ข้อมูล ยอดเงินค้ำประกัน !", "แจ้งเตือน")
            Txt_Money.Focus()
            Txt_Money.SelectAll()
            Exit Sub
        End If
        '=======================================================บันทึก รายรับ================================================================================================================================================

        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Refuses a contract number that already exists for this shop. Quotes are doubled
            ' inside the typed text.
            Sql = "select count (*) from TB_Guarantee Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Gur_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub

            ElseIf confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Confirms that RowsID is still free just before inserting. If it is taken, only
            ' RowsID is moved to Max+1; the contract number text stays as it was.
            Sql = "select count (*) from TB_Guarantee Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND RowsID='" & RowsID & "'"
            If cmd_excuteScalar() > 0 Then
                Dim dt11 As DataTable
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Guarantee Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                dt11 = cmd_excuteTeDataTable()
                RowsID = dt11.Rows(0)("Maxid") + 1
            End If

            ' Any caption other than the add and edit captions falls through both branches and
            ' saves nothing.
            Insert_into()

        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            '=======แก้ใขข้อมูล
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            Else
                Update_Table()

            End If
        End If
    End Sub
    Private Sub Txt_Money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Money.KeyPress
        ' Enter in the amount box is swallowed and moves focus to the save button instead of
        ' submitting.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True

            btn_Save.Focus()

        Else
        End If
    End Sub
    ''' <summary>
    ''' Inserts the contract from the form fields. Gur_Money is converted with CDbl, which relies on
    ''' the numeric checks in btn_Save_Click having passed.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Guarantee (RowsID,Gur_ID,Gur_AddID,Gur_Date,Gur_CusID,Gur_SaleID,Gur_SaleID2,Gur_Full_ID,Gur_Money,Gur_ProductGeev,Gur_GF_CusName,Gur_GF_PrdName,UserName,Shop_ID) values(@RowsID,@Gur_ID,@Gur_AddID,@Gur_Date,@Gur_CusID, @Gur_SaleID,@Gur_SaleID2,@Gur_Full_ID,@Gur_Money,@Gur_ProductGeev,@Gur_GF_CusName,@Gur_GF_PrdName,@UserName,@Shop_ID)"
        ' An empty connection-switch setting selects Cn, and any other value selects Cn2. The same
        ' rule repeats for every command in this form.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("Gur_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Gur_AddID", Txt_Add_ID.Text)
        cmd.Parameters.AddWithValue("Gur_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Gur_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Gur_SaleID", Txt_EM_ID.Text)
        cmd.Parameters.AddWithValue("Gur_SaleID2", Txt_EM_ID2.Text)
        cmd.Parameters.AddWithValue("Gur_Full_ID", Txt_GurFull_ID.Text)
        cmd.Parameters.AddWithValue("Gur_Money", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("Gur_ProductGeev", Txt_Product_Geev.Text)
        cmd.Parameters.AddWithValue("Gur_GF_CusName", Txt_GF_Cus_Name.Text)
        cmd.Parameters.AddWithValue("Gur_GF_PrdName", Txt_Gur_Prd_Name.Text)
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        Dim x As Integer = cmd.ExecuteNonQuery
        ' ExecuteNonQuery returns the affected-row count, so 0 means nothing was inserted and the
        ' follow-up steps are skipped.
        If x = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' The ledger posting, the preview and the list refresh all read the current form
            ' fields, so they must run before Clear_TextBox wipes them.
            Call Sen_insert_to_TB_BOOK_Sub()

            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            ' The preview looks the contract up again by Txt_Bil_ID.Text, which is why it comes
            ' before clearing.
            Call Print_Preview_Guarantee()
            Clear_TextBox()
            If Frm_Guarantee_list.Visible = True Then
                Frm_Guarantee_list.Search_Data()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Edits an existing contract matched by Gur_ID and Shop_ID. RowsID and the contract number are
    ''' never changed here; UserName is overwritten with the current user.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()

        Sql = "Update TB_Guarantee SET Gur_AddID=@Gur_AddID,Gur_Date=@Gur_Date,Gur_CusID=@Gur_CusID,Gur_SaleID=@Gur_SaleID,Gur_SaleID2=@Gur_SaleID2,Gur_Full_ID=@Gur_Full_ID,Gur_Money=@Gur_Money,Gur_ProductGeev=@Gur_ProductGeev,Gur_GF_CusName=@Gur_GF_CusName,Gur_GF_PrdName=@Gur_GF_PrdName,UserName=@UserName Where Gur_ID=@Gur_ID And Shop_ID=@Shop_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Gur_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Gur_AddID", Txt_Add_ID.Text)
        cmd.Parameters.AddWithValue("Gur_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Gur_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Gur_SaleID", Txt_EM_ID.Text)
        cmd.Parameters.AddWithValue("Gur_SaleID2", Txt_EM_ID2.Text)
        cmd.Parameters.AddWithValue("Gur_Full_ID", Txt_GurFull_ID.Text)
        cmd.Parameters.AddWithValue("Gur_Money", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("Gur_ProductGeev", Txt_Product_Geev.Text)
        cmd.Parameters.AddWithValue("Gur_GF_CusName", Txt_GF_Cus_Name.Text)
        cmd.Parameters.AddWithValue("Gur_GF_PrdName", Txt_Gur_Prd_Name.Text)
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)


        Dim x As Integer = cmd.ExecuteNonQuery
        ' Zero affected rows means no contract with that number exists for this shop.
        If x = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Same post-save order as Insert_into: ledger entry, message, preview, clear, then
            ' refresh the list only if it is open.
            Call Sen_insert_to_TB_BOOK_Sub()

            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Call Print_Preview_Guarantee()
            Clear_TextBox()
            If Frm_Guarantee_list.Visible = True Then
                Frm_Guarantee_list.Search_Data()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to add mode: fields are emptied, the amount becomes "0.00", a new number
    ''' and RowsID are generated, and the save button gets the add caption and blue text.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Bil_ID.Text = ""
        Txt_Add_ID.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_EM_ID.Text = ""
        Txt_GurFull_ID.Text = ""
        Txt_Money.Text = "0.00"
        Txt_Add_Name.Text = ""
        Txt_Cus_Name.Text = ""
        Txt_EM_Name.Text = ""
        Txt_GF_Cus_Name.Text = ""
        Txt_Gur_Prd_Name.Text = ""

        Txt_EM_ID2.Text = ""
        Txt_EM_Name2.Text = ""

        Call genarate_ID_Auto()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True
        Combo_BookNameControl.Text = ""
    End Sub


    ''' <summary>
    ''' Reloads the saved contract with inner joins to customer, address and two employee rows. A
    ''' row is returned only when all four matches exist, including one for Gur_SaleID2.
    ''' </summary>
    Private Sub Print_Preview_Guarantee()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim rpt As New Print_Preview_Guarantee

            ' DATEDIFF(YEAR) counts year boundaries crossed. For example, a birth date in December
            ' and today in the following January gives an age of 1.
            Sql = String.Format("select Format(Gur_Date,'dd MMMM yyyy','TH')as Gur_DateTH, DATEDIFF(YEAR, TEM.EM_Birthday , GETDATE()) AS EM_Ege, DATEDIFF(YEAR, TCS.CS_Birthday , GETDATE()) AS CS_Ege, *  , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2 from TB_Guarantee TGUR inner join TB_Customer TCS ON TGUR.Gur_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.Gur_SaleID=TEM.EM_ID inner join TB_AddPurchase TAdd ON TGUR.Gur_AddID=TAdd.AD_ID inner join TB_Emproyee TEM2 ON TGUR.Gur_SaleID2=TEM2.EM_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.Gur_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            Dim dt2 As DataTable = cmd_excuteTeDataTable()
            rpt.T1.Value = " " & dt2.Rows(0)("Gur_ID").ToString
            rpt.T2.Value = " " & dt2.Rows(0)("AD_ad1").ToString & " หมู่ที่ " & dt2.Rows(0)("AD_ad2").ToString & " ซอย " & dt2.Rows(0)("AD_ad3").ToString & " ถนน " & dt2.Rows(0)("AD_ad4").ToString & " ตำบล " & dt2.Rows(0)("AD_ad5").ToString & " อำเภอ " & dt2.Rows(0)("AD_ad6").ToString & " จังหวัด " & dt2.Rows(0)("AD_ad7").ToString & " " & dt2.Rows(0)("AD_Post_ID").ToString

            rpt.T3.Value = " " & dt2.Rows(0)("Gur_DateTH").ToString
            rpt.T4.Value = " " & dt2.Rows(0)("CS_Name").ToString & "  อายุ  " & dt2.Rows(0)("CS_Ege").ToString & "  ปี"
            rpt.T5.Value = " อยู่บ้านเลขที่ " & dt2.Rows(0)("CS_ad1").ToString & " หมู่ที่ " & dt2.Rows(0)("CS_ad2").ToString & " ซอย " & dt2.Rows(0)("CS_ad3").ToString & " ถนน " & dt2.Rows(0)("CS_ad4").ToString & " ตำบล " & dt2.Rows(0)("CS_ad5").ToString & " อำเภอ " & dt2.Rows(0)("CS_ad6").ToString & " จังหวัด " & dt2.Rows(0)("CS_ad7").ToString & " รหัสไปรษณีย์ " & dt2.Rows(0)("CS_Post_ID").ToString

            rpt.T6.Value = " " & dt2.Rows(0)("EM_Name").ToString & "  อายุ  " & dt2.Rows(0)("EM_Ege").ToString & "  ปี"
            rpt.T16_Phone.Value = " " & dt2.Rows(0)("CS_Phone").ToString
            rpt.T7.Value = " อยู่บ้านเลขที่ " & dt2.Rows(0)("EM_ad1").ToString & " หมู่ที่ " & dt2.Rows(0)("EM_ad2").ToString & " ซอย " & dt2.Rows(0)("EM_ad3").ToString & " ถนน " & dt2.Rows(0)("EM_ad4").ToString & " ตำบล " & dt2.Rows(0)("EM_ad5").ToString & " อำเภอ " & dt2.Rows(0)("EM_ad6").ToString & " จังหวัด " & dt2.Rows(0)("EM_ad7").ToString & " รหัสไปรษณีย์ " & dt2.Rows(0)("EM_Post_ID").ToString
            Dim wordNum As MoneyExt = New MoneyExt()
            ' The amount's text goes to NumberToThaiWord and is wrapped in parentheses for the
            ' money field below.
            Dim ThaiWord As String = "( " & wordNum.NumberToThaiWord(dt2.Rows(0)("Gur_Money").ToString()) & " )"

            rpt.T8.Value = " " & dt2.Rows(0)("Gur_GF_CusName").ToString
            rpt.T9.Value = " " & dt2.Rows(0)("Gur_GF_PrdName").ToString
            rpt.T10.Value = " " & dt2.Rows(0)("Gur_Full_ID").ToString
            rpt.T11.Value = " " & dt2.Rows(0)("Gur_DateTH").ToString
            ' The amount is shown with grouping and two decimals, so 12500 prints as "12,500.00",
            ' followed by the word form.
            rpt.T12.Value = " " & CDbl(dt2.Rows(0)("Gur_Money")).ToString("#,##0.00") & "  " & ThaiWord
            rpt.T13.Value = " " & dt2.Rows(0)("Gur_Full_ID").ToString
            rpt.T14.Value = " " & dt2.Rows(0)("Gur_DateTH").ToString
            rpt.T15.Value = " " & dt2.Rows(0)("Gur_ProductGeev").ToString
            rpt.T16.Value = " ( " & dt2.Rows(0)("CS_Name").ToString & " )"
            rpt.T17.Value = " ( " & dt2.Rows(0)("EM_Name").ToString & " )"
            rpt.T18.Value = " ( " & dt2.Rows(0)("EM_Name2").ToString & " )"

            ' The report is bound and refreshed before ShowDialog, so the viewer opens with data
            ' already rendered.
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Keeps the combo limited to the names loaded at startup by blocking free typing.
    ''' </summary>
    Private Sub Combo_BookNameControl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_BookNameControl.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Posts the guarantee amount to the ledger book chosen in the combo. If the contract number
    ''' already has a TB_Book_Bank_Sub row, that row is updated; otherwise a new row is inserted.
    ''' Each contract therefore keeps one ledger row, whether it is saved as new or edited.
    ''' </summary>
    Private Sub Sen_insert_to_TB_BOOK_Sub()


        Sql = "select Distinct Book_ID from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Control='สัญญาซื้อขาย' AND Book_Name='" & Combo_BookNameControl.Text.Replace("'", "''") & "'"
        Dim st2 As DataTable

        st2 = cmd_excuteTeDataTable()
        ' Takes the first Book_ID found for the chosen name. The combo's list comes from the same
        ' table and filter.
        Dim Book_ID_Control_Cus As String = st2.Rows(0)("Book_ID").ToString


        Sql = "select count(Bil_Number) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            connect()
            ' The update changes only date, book, customer and amount. Bil_ID, Type1 and
            ' Bil_Detail keep the values set when the row was first inserted.
            Sql = "Update TB_Book_Bank_Sub Set Date1=@Date1, Book_ID=@Book_ID,Cus_ID=@Cus_ID,RCV=@RCV Where Shop_ID=@Shop_ID AND Bil_Number=@Bil_Number"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Book_ID", Book_ID_Control_Cus)
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("RCV", CDbl(Txt_Money.Text))

            Dim xx1 As Integer = cmd.ExecuteNonQuery
            If xx1 = 0 Then
                msg_confirm("อัพเดทยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            End If


        Else
            ' Ledger numbers follow the same scheme as contract numbers, but with the fixed prefix
            ' MP and this table's own RowsID sequence. For example, MaxID 7 gives the suffix
            ' "/000008".
            Dim Bil_ID_Book_Bank_Sub As String

            Try
                Sql = "select count(RowsID) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                If cmd_excuteScalar() > 0 Then
                    Dim dt As DataTable
                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                    dt = cmd_excuteTeDataTable()
                    Dim YYMMdd As String = dt.Rows(0)("YYMMdd")
                    ' This overwrites the form-level RowsID. That is harmless here only because
                    ' Clear_TextBox regenerates it right after a successful save.
                    RowsID = dt.Rows(0)("Maxid") + 1
                    Bil_ID_Book_Bank_Sub = Frm_main.Lbl_ShopID.Text & "/" & "MP" & YYMMdd & "/" & RowsID.ToString().PadLeft(6, "0")

                Else
                    RowsID = 1
                    Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim Todate As DataTable
                    Todate = cmd_excuteTeDataTable()
                    Dim YYMMdd As String = Todate.Rows(0)("YYMMdd")
                    Bil_ID_Book_Bank_Sub = Frm_main.Lbl_ShopID.Text & "/" & "MP" & YYMMdd & "/000001"
                End If

            Catch ex As Exception
                msg_error(" รันหมายเลข TB_Book_Bank_Sub ผิดพลาด !" & ex.Message, "ผิดพลาด")
                ' If numbering fails, no ledger row is inserted, although the contract itself has
                ' already been saved.
                Exit Sub
            End Try

            connect()
            Sql = "insert into TB_Book_Bank_Sub(Shop_ID,Date1,Type1,Book_ID,Bil_ID,Cus_ID,Bil_Number,Bil_Detail,RCV) values(@Shop_ID,@Date1,@Type1,@Book_ID,@Bil_ID,@Cus_ID,@Bil_Number,@Bil_Detail,@RCV)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            ' Type1 and Bil_Detail are fixed texts that mark this entry as a guarantee-contract
            ' receipt. Bil_Number links the entry back to Gur_ID.
            cmd.Parameters.AddWithValue("Type1", "รายรับ")
            cmd.Parameters.AddWithValue("Book_ID", Book_ID_Control_Cus)
            cmd.Parameters.AddWithValue("Bil_ID", Bil_ID_Book_Bank_Sub)
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Detail", "สัญญาค้ำประกัน")
            cmd.Parameters.AddWithValue("RCV", CDbl(Txt_Money.Text))

            Dim xx As Integer = cmd.ExecuteNonQuery
            If xx = 0 Then
                msg_confirm("บันทึกยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            End If
        End If
    End Sub

End Class
