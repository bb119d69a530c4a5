' Records a customer's payment of instalments on a sale contract. The user ticks instalment rows
' in ListView1, and saving writes a TB_Bil_Pay bill row, stamps those TB_Guarantee_Ful_Sub rows
' with the bill number and a status, and books the received amount in TB_Book_Bank_Sub. Every
' query runs from the shared Sql variable, so each query text must be assigned to Sql just before
' the helper that executes it (cmd_excute*, Query_Count, Query_Table or a direct SqlCommand). The
' caption of btn_Save chooses the mode: the caption set by Clear_TextBox means a new bill and
' leads to Insert_into, and the other caption leads to Update_Table.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Public Class Frm_Recive_Money
    ''' <summary>
    ''' Fills the account-name combo with the distinct book names of the current shop whose
    ''' Book_Control is the sale-contract value, sorted A to Z. A save cannot proceed without one of
    ''' these names.
    ''' </summary>
    Private Sub Frm_Recive_Money_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Resources.Home_icon
        Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Control='สัญญาซื้อขาย' ORDER BY Book_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookNameControl)
    End Sub
    ''' <summary>
    ''' Numeric part of the bill number. genarate_ID_Auto sets it to the shop's Max(RowsID)+1 (or
    ''' 1), and btn_Save_Click may refresh it before Insert_into stores it.
    ''' Sen_insert_to_TB_BOOK_Sub later overwrites it with a TB_Book_Bank_Sub counter, so it is only
    ''' valid for bill numbering until the next genarate_ID_Auto call.
    ''' </summary>
    Private RowsID As Integer = 0
    ''' <summary>
    ''' Set by Update_Status_TB_Guarantee_Ful_Sub. False when an instalment row updated nothing.
    ''' </summary>
    Private GFS_Update_OK As Boolean = True
    ''' <summary>
    ''' Clear_TextBox calls genarate_ID_Auto, so closing the form still runs the numbering queries.
    ''' Any list forms that are open are then re-queried so they show the saved changes.
    ''' </summary>
    Private Sub Frm_Type_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_Pay_Bil_ID.Text = ""
        Clear_TextBox()
        If Frm_Recive_Money_List.Visible Then
            Frm_Recive_Money_List.Search_Data()
        End If
        If Frm_Guarantee_Ful_list.Visible Then
            Frm_Guarantee_Ful_list.Search_Data_ListView2()
        End If
    End Sub
    ''' <summary>
    ''' Only acts in edit mode. After confirmation it issues a fresh bill number and switches the
    ''' button to the new-bill caption, so the next save inserts a new bill rather than updating the
    ''' loaded one.
    ''' </summary>
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Pay_Bil_ID.ButtonClick
        If btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการ สร้างเลขที่บิลรับชำระใหม่  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            Else
                genarate_ID_Auto()
                btn_Save.Text = "บันทึกข้อมูล"
                btn_Save.ForeColor = Color.Blue
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the bill number as shop ID, "/", the Bil4 setting, the server date as yyMMdd, "-",
    ''' and RowsID padded to 7 digits. For example, shop S01 with Max(RowsID)=41 gives RowsID 42 and
    ''' "S01/" &amp; Bil4 &amp; yyMMdd &amp; "-0000042". The tb_Setting read sits outside the Try,
    ''' so a failure there is not caught here.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Sql = "select * from tb_Setting"
        Dim ObjectDT As DataTable = cmd_excuteTeDataTable()
        Try

            Sql = "select count(RowsID) from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "'"
            ' The count check separates the empty case: Max(RowsID) over no rows would be NULL, so
            ' a shop with no bills starts at 1 instead.
            If cmd_excuteScalar() > 0 Then

                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "'"

                Dim By_Dt As DataTable = cmd_excuteTeDataTable()
                Dim s As String = By_Dt.Rows(0).Item("YYMMdd")
                RowsID = By_Dt.Rows(0).Item("Maxid") + 1
                Txt_Pay_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & ObjectDT.Rows(0).Item("Bil4").ToString() & s & "-" & RowsID.ToString.PadLeft(7, "0")
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim By_Dt As DataTable = cmd_excuteTeDataTable()
                Dim s As String = By_Dt.Rows(0).Item("YYMMdd")
                Txt_Pay_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & ObjectDT.Rows(0).Item("Bil4").ToString() & s & "-0000001"
            End If
        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the form to new-bill mode. It empties the inputs and the instalment grid, issues a
    ''' new bill number, and restores the save caption. Lbl_Bil_ID is set to a placeholder that
    ''' later serves as the TB_Book_Bank_Sub lookup key.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Cus_ID.Text = ""
        Txt_EM_ID.Text = ""
        Txt_EM_Name.Text = ""
        Txt_GF_Ful_ID.Text = ""
        Txt_Product_Name.Text = ""
        Txt_Cus_Name.Text = ""
        ListView1.Items.Clear()
        genarate_ID_Auto()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True
        Lbl_Bil_ID.Text = "xxx"
    End Sub
    ''' <summary>
    ''' Marking the key press as handled drops every typed character, so these boxes only change
    ''' through code and the ID button.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Pay_Bil_ID.KeyPress, Txt_Cus_ID.KeyPress, Txt_EM_ID.KeyPress, Txt_GF_Ful_ID.KeyPress, Txt_Product_Name.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Exceptions from Calcurator, such as a non-numeric amount cell, are swallowed, so the total
    ''' keeps its previous value.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Try
            Calcurator()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ListView1_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles ListView1.ItemChecked
        Try
            Calcurator()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds the column-4 amount (the per-instalment price) of each checked row, converting the
    ''' formatted text to Double. For example, checked rows showing 1,250.00 and 750.00 give
    ''' "2,000.00". Sen_insert_to_TB_BOOK_Sub later reads this total as the received amount.
    ''' </summary>
    Private Sub Calcurator()
        Dim SumRCV As Double = 0
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Checked = True Then
                SumRCV += ListView1.Items(i).SubItems(4).Text
            End If
        Next
        Txt_T_Price_Cycle.Text = SumRCV.ToString("#,##0.00")
    End Sub
    ''' <summary>
    ''' The checks run in this order: at least one ticked row, an account name, then (new mode only)
    ''' a unique bill number and no ticked instalment already marked paid. Only after these checks
    ''' is the user asked to confirm.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        Dim ck As Double = 0
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Checked = True Then
                ck = ck + 1
            End If
        Next
        If ck <= 0 Then
            msg_confirm("กรุณาเช็กบ๊อกเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_BookNameControl.Text = "" Then
            msg_confirm("กรุณา ชื่อบัญชีควบคุม !", "แจ้งเตือน")
            Combo_BookNameControl.Focus()
            Exit Sub
        End If
        ' Recomputes the total so the amount booked later matches the current ticks, even if a
        ' swallowed error left it stale.
        Call Calcurator()
        If btn_Save.Text = "บันทึกข้อมูล" Then
            Sql = "select count (*) from TB_Bil_Pay Where Pay_ShopID=@p0 AND Pay_Bil_ID=@p1"
            If Query_Count(Frm_main.Lbl_ShopID.Text, Txt_Pay_Bil_ID.Text) > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Pay_Bil_ID.Select()
                Exit Sub
            Else
                For i As Integer = 0 To ListView1.Items.Count - 1
                    If ListView1.Items(i).Checked = True Then
                        ' Column 1 holds the instalment number. The loop stops at the first ticked
                        ' instalment already stored as paid for this contract, before anything is
                        ' written.
                        Dim Cycle As Integer = ListView1.Items(i).SubItems(1).Text
                        Sql = "SELECT COUNT (*) FROM TB_Guarantee_Ful_Sub Where Shop_ID=@p0 AND GFS_Status='ชำระแล้ว' AND GFS_ID=@p1 AND GFS_Cycle=@p2"

                        If Query_Count(Frm_main.Lbl_ShopID.Text, Txt_GF_Ful_ID.Text, Cycle.ToString()) > 0 Then
                            msg_confirm("งวดที่ " & Cycle & " ได้มีการชำระไปแล้วก่อนหน้านี้ !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    End If

                Next

                If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If

                ' Another save may have taken this RowsID since the number was generated. If the
                ' value now exists for the shop, RowsID is moved to Max(RowsID)+1 before
                ' inserting.
                Sql = "select count (*) from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "' AND RowsID='" & RowsID & "'"
                If cmd_excuteScalar() > 0 Then
                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "'"

                    Dim By_Dt As DataTable = cmd_excuteTeDataTable()
                    RowsID = By_Dt.Rows(0).Item("Maxid") + 1
                End If
                Insert_into()
            End If
        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            Else
                Update_Table()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inserts the bill header, then updates the ticked instalments. If any instalment update
    ''' matches no row, it stops before the success message, print preview and notification, and the
    ''' form stays open with the header already inserted.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Bil_Pay (RowsID,Pay_Bil_ID,Pay_Date,Pay_EM_Money,Pay_ShopID,UserName) values(@RowsID,@Pay_Bil_ID,@Pay_Date,@Pay_EM_Money,@Pay_ShopID,@UserName)"

        ' An empty Swicht_ConnectionString_Control setting selects connection Cn, and any other
        ' value selects Cn2. The same switch appears before every command in this class.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("Pay_Bil_ID", Txt_Pay_Bil_ID.Text)
        ' GetdateStart adjusts the picked payment date before storage. The same call feeds Date1
        ' in the ledger entry, so both records carry the same date.
        cmd.Parameters.AddWithValue("Pay_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Pay_EM_Money", Combo1_EM_Money.Text)
        cmd.Parameters.AddWithValue("Pay_ShopID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Update_Status_TB_Guarantee_Ful_Sub()
            If Not GFS_Update_OK Then
                Exit Sub
            End If
            msg_ok("ดำเนินการ สำเร็จ", "สำเร็จ")
            ' Printing and the notification both look the bill up by Txt_Pay_Bil_ID, so they must
            ' run before Clear_TextBox replaces that number.
            Print_Preview_ReciveMoney_Cycle(Txt_Pay_Bil_ID.Text)
            Line_Message_Post()
            Clear_TextBox()
            If Frm_Recive_Money_List.Visible Then
                Frm_Recive_Money_List.Search_Data()
            End If
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Edit mode rewrites the date, payer and user of an existing bill, matched by bill number and
    ''' shop, then rewrites the ticked instalments using their grid status. GFS_Update_OK is not
    ''' checked here, so the success message shows even if an instalment update stopped early.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_Bil_Pay Set Pay_Date=@Pay_Date,Pay_EM_Money=@Pay_EM_Money,UserName=@UserName Where Pay_Bil_ID=@Pay_Bil_ID AND Pay_ShopID=@Pay_ShopID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Pay_Bil_ID", Txt_Pay_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Pay_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Pay_EM_Money", Combo1_EM_Money.Text)
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Pay_ShopID", Frm_main.Lbl_ShopID.Text)

        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Update_Status_TB_Guarantee_Ful_Sub()
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            If Frm_Recive_Money_List.Visible Then
                Frm_Recive_Money_List.Search_Data()
            End If
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' For each ticked row it sets the status and links the instalment to the bill through
    ''' GFS_BilPay_ID. In new mode the status is always the paid value. In edit mode it is whatever
    ''' column 6 holds, which Btn_Status1 and Btn_Status2 can change. It stops at the first row that
    ''' updates nothing and leaves GFS_Update_OK False.
    ''' </summary>
    Private Sub Update_Status_TB_Guarantee_Ful_Sub()
        GFS_Update_OK = True
        connect()
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Checked = True Then
                Dim Select_Status As String = ListView1.Items(i).SubItems(6).Text
                Dim Sel_Cycle As String = ListView1.Items(i).SubItems(1).Text
                Sql = "Update TB_Guarantee_Ful_Sub SET GFS_Status=@GFS_Status,GFS_BilPay_ID=@GFS_BilPay_ID Where Shop_ID=@Shop_ID AND GFS_ID=@GFS_ID AND GFS_Cycle=@GFS_Cycle"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                If btn_Save.Text = "บันทึกข้อมูล" Then
                    cmd.Parameters.AddWithValue("GFS_Status", "ชำระแล้ว")
                Else
                    cmd.Parameters.AddWithValue("GFS_Status", Select_Status)
                End If
                cmd.Parameters.AddWithValue("GFS_BilPay_ID", Txt_Pay_Bil_ID.Text)
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                cmd.Parameters.AddWithValue("GFS_ID", Txt_GF_Ful_ID.Text)
                cmd.Parameters.AddWithValue("GFS_Cycle", Sel_Cycle)

                Dim re As Integer = cmd.ExecuteNonQuery
                If re = 0 Then
                    msg_error("ดำเนินการ ไม่สำเร็จ !", "ผิดพลาด")
                    GFS_Update_OK = False
                    Exit Sub
                End If
            End If
        Next
        ' The ledger entry is written before the grid is reloaded, so its RCV is the ticked total
        ' from Calcurator, not the total of the reloaded rows.
        Sen_insert_to_TB_BOOK_Sub()
        ' After saving, the grid is rebuilt from only the instalments linked to this bill, ordered
        ' by due date. Column 4 of these rows is then summed into the total.
        Sql = "select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Guarantee_Ful_Sub Where Shop_ID=@p0 AND GFS_ID=@p1 AND GFS_BilPay_ID=@p2 Order By GFS_CycleDate ASC"
        Dim By_Dt As DataTable = Query_Table(Frm_main.Lbl_ShopID.Text, Txt_GF_Ful_ID.Text, Txt_Pay_Bil_ID.Text)
        ListView1.Items.Clear()
        For r As Integer = 0 To By_Dt.Rows.Count - 1
            ' Seven columns are filled: row number, instalment, due date, price, per-instalment
            ' price, net price and status. Column indexes 1, 4 and 6 are read elsewhere in this
            ' class.
            Dim MyListview(6) As String
            MyListview(0) = ListView1.Items.Count + 1
            MyListview(1) = By_Dt.Rows(r).Item("GFS_Cycle").ToString()
            MyListview(2) = By_Dt.Rows(r).Item("GFS_CycleDateTH").ToString()
            MyListview(3) = CDbl(By_Dt.Rows(r).Item("GFS_PriceS")).ToString("#,##0.00")
            MyListview(4) = CDbl(By_Dt.Rows(r).Item("GFS_PriceCycle")).ToString("#,##0.00")
            MyListview(5) = CDbl(By_Dt.Rows(r).Item("GFS_PriceS_Net")).ToString("#,##0.00")
            MyListview(6) = By_Dt.Rows(r).Item("GFS_Status").ToString()
            Dim lv_1 As New ListViewItem(MyListview)
            ListView1.Items.Add(lv_1)
        Next
        Dim AsumMaxPrice As Double = M_listview.Sum_Column_Currency(ListView1, 4)

        Txt_T_Price_Cycle.Text = AsumMaxPrice.ToString("#,##0.00")
        Call Color_Listview()
    End Sub
    ''' <summary>
    ''' Paints pairs of rows white and light yellow. The loop ends at Count-2, so with 5 rows i
    ''' takes 0 and 2, rows 0 to 3 are banded, and row 4 keeps its default colour. Then each row
    ''' shows green text in columns 1, 2, 4 and 6 when its status is the paid value, and black
    ''' otherwise.
    ''' </summary>
    Private Sub Color_Listview()
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            'change backcolor
            ListView1.Items(i).SubItems(0).BackColor = Color.White
            ListView1.Items(i).SubItems(1).BackColor = Color.White
            ListView1.Items(i).SubItems(2).BackColor = Color.White
            ListView1.Items(i).SubItems(3).BackColor = Color.White
            ListView1.Items(i).SubItems(4).BackColor = Color.White
            ListView1.Items(i).SubItems(5).BackColor = Color.White
            ListView1.Items(i).SubItems(6).BackColor = Color.White

            ListView1.Items(i + 1).SubItems(0).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(4).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(5).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(6).BackColor = Color.LightYellow

        Next
        For i As Integer = 0 To ListView1.Items.Count - 1
            ' Turning off item style lets each sub-item show its own colours.
            ListView1.Items(i).UseItemStyleForSubItems = False
            If ListView1.Items(i).SubItems(6).Text = "ชำระแล้ว" Then
                ListView1.Items(i).SubItems(1).ForeColor = Color.Green
                ListView1.Items(i).SubItems(2).ForeColor = Color.Green
                ListView1.Items(i).SubItems(4).ForeColor = Color.Green
                ListView1.Items(i).SubItems(6).ForeColor = Color.Green
            Else
                ListView1.Items(i).SubItems(1).ForeColor = Color.Black
                ListView1.Items(i).SubItems(2).ForeColor = Color.Black
                ListView1.Items(i).SubItems(4).ForeColor = Color.Black
                ListView1.Items(i).SubItems(6).ForeColor = Color.Black
            End If

        Next
    End Sub
    ''' <summary>
    ''' Works on the focused row. For a ticked row, only the action that flips the status is
    ''' enabled: Btn_Status1 when the status is outstanding and Btn_Status2 otherwise. For an
    ''' unticked row, both are disabled. With no selection, the buttons keep their previous state.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Dim IndexRow As Integer = ListView1.FocusedItem.Index
            Dim StatusGFS As String = ListView1.Items(IndexRow).SubItems(6).Text
            If ListView1.Items(IndexRow).Checked = True Then
                If StatusGFS = "ค้างชำระ" Then
                    Btn_Status1.Enabled = True
                    Btn_Status2.Enabled = False
                Else
                    Btn_Status1.Enabled = False
                    Btn_Status2.Enabled = True
                End If
            Else
                Btn_Status1.Enabled = False
                Btn_Status2.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Changes only the grid text. The status reaches the database only through
    ''' Update_Status_TB_Guarantee_Ful_Sub in edit mode, because new mode always writes the paid
    ''' value.
    ''' </summary>
    Private Sub Btn_Status1_Click(sender As Object, e As EventArgs) Handles Btn_Status1.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim IndexRow As Integer = ListView1.FocusedItem.Index
            If ListView1.Items(IndexRow).Checked = True Then
                ListView1.Items(IndexRow).SubItems(6).Text = "ชำระแล้ว"
            End If
        End If
        Call Color_Listview()
    End Sub
    Private Sub Btn_Status2_Click(sender As Object, e As EventArgs) Handles Btn_Status2.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim IndexRow As Integer = ListView1.FocusedItem.Index
            If ListView1.Items(IndexRow).Checked = True Then
                ListView1.Items(IndexRow).SubItems(6).Text = "ค้างชำระ"
            End If
        End If
        Call Color_Listview()
    End Sub
    ''' <summary>
    ''' Builds a text summary of the saved bill and hands it to Line_Message_Post_ShopToken. It
    ''' needs at least one instalment linked to the bill, since it reads Rows(0). The remaining debt
    ''' is the sum of this contract's instalments still marked outstanding, read after this bill's
    ''' rows were set to paid.
    ''' </summary>
    Private Sub Line_Message_Post()
        Sql = String.Format("select Format(TPY.Pay_Date,'dd MMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Guarantee_Ful_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Guarantee_Ful TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_ShopID=@p0 AND TPY.Pay_Bil_ID=@p1 ORDER BY TGURS.GFS_CycleDate ASC")
        Dim By_Dt As DataTable = Query_Table(Frm_main.Lbl_ShopID.Text, Txt_Pay_Bil_ID.Text)
        Sql = "select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Guarantee_Ful_Sub Where Shop_ID=@p0 AND GFS_Status='ค้างชำระ' And GFS_ID=@p1"
        Dim By_Dt_Sum As DataTable = Query_Table(Frm_main.Lbl_ShopID.Text, By_Dt.Rows(0).Item("GFS_ID").ToString())
        Dim T_GFS_PriceCycle As Double = CDbl(By_Dt_Sum.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
        Dim MyCycle As String
        Dim T_PayCycle As Double
        ' Instalment numbers are joined with two spaces and their amounts summed. Instalments 3
        ' and 4 at 1,000 each give "3  4  " and 2,000.00.
        For r As Integer = 0 To By_Dt.Rows.Count - 1
            MyCycle += By_Dt.Rows(r).Item("GFS_Cycle").ToString() & "  "
            T_PayCycle += By_Dt.Rows(r).Item("GFS_PriceCycle").ToString()
        Next
        Dim MyMessage As String = String.Format("{0}", Environment.NewLine & "**ชำระค่างวดสัญาซื้อขาย**" & Environment.NewLine & "เลขที่สัญญา : " & By_Dt.Rows(0).Item("GF_ID").ToString() & Environment.NewLine & "วันชำระ : " & By_Dt.Rows(0).Item("Pay_DateTH").ToString() & Environment.NewLine & "ลูกค้า : " & By_Dt.Rows(0).Item("CS_Name").ToString() & Environment.NewLine & "สินค้า : " & By_Dt.Rows(0).Item("GF_Product").ToString() & Environment.NewLine & "เงินต้น : " & CDbl(By_Dt.Rows(0).Item("GF_PriceS_Net")).ToString("#,##0.00") & Environment.NewLine & "การชำระ : " & By_Dt.Rows(0).Item("GF_Type_Cycle").ToString() & Environment.NewLine & "งวดที่ : " & MyCycle.ToString() & Environment.NewLine & "ยอดชำระ : " & T_PayCycle.ToString("#,##0.00") & Environment.NewLine & "ยอดหนี้คงเหลือ : " & T_GFS_PriceCycle.ToString("#,##0.00"))

        Call Line_Message_Post_ShopToken(MyMessage)
    End Sub

    ''' <summary>
    ''' Records the received amount in the chosen account. The book ID comes from the selected
    ''' account name, and Rows(0) requires a match. If a TB_Book_Bank_Sub row already has the
    ''' Lbl_Bil_ID key, it is updated. Otherwise a new income entry is inserted under a generated
    ''' key.
    ''' </summary>
    Private Sub Sen_insert_to_TB_BOOK_Sub()
        Dim RcId As String = Lbl_Bil_ID.Text
        Dim Book_ID As String

        Sql = "select Distinct Book_ID from TB_Book_Bank Where Shop_ID=@p0 AND Book_Control='สัญญาซื้อขาย' AND Book_Name=@p1"
        Dim By_Dt As DataTable = Query_Table(Frm_main.Lbl_ShopID.Text, Combo_BookNameControl.Text)

        Book_ID = By_Dt.Rows(0).Item("Book_ID").ToString()


        Sql = "select count(Bil_ID) from TB_Book_Bank_Sub Where Shop_ID=@p0 AND Bil_ID=@p1"
        If Query_Count(Frm_main.Lbl_ShopID.Text, RcId) > 0 Then
            connect()
            Sql = "Update TB_Book_Bank_Sub Set Date1=@Date1,Book_ID=@Book_ID,Cus_ID=@Cus_ID,RCV=@RCV Where Shop_ID=@Shop_ID AND Bil_ID=@Bil_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Book_ID", Book_ID)
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_ID", RcId)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Pay_Bil_ID.Text)
            cmd.Parameters.AddWithValue("RCV", CDbl(Txt_T_Price_Cycle.Text))

            Dim re As Integer = cmd.ExecuteNonQuery
            If re = 0 Then
                msg_confirm("อัพเดทยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            End If

        Else
            Try
                Sql = "select count(RowsID) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                If cmd_excuteScalar() > 0 Then

                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                    Dim By_Dt_RcSub As DataTable = cmd_excuteTeDataTable()
                    Dim s As String = By_Dt_RcSub.Rows(0).Item("YYMMdd")
                    RowsID = By_Dt_RcSub.Rows(0).Item("Maxid") + 1
                    ' The new key is shop ID, "/MP", yyMMdd and a 6-digit counter. With
                    ' Max(RowsID)=6 this gives RowsID 7 and "S01/MP" & yyMMdd & "/000007". The
                    ' counter reuses the RowsID field.
                    RcId = Frm_main.Lbl_ShopID.Text & "/MP" & s & "/" & RowsID.ToString.PadLeft(6, "0")
                Else
                    RowsID = 1
                    Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim By_Dt_RcSub As DataTable = cmd_excuteTeDataTable()
                    Dim s As String = By_Dt_RcSub.Rows(0).Item("YYMMdd")
                    RcId = Frm_main.Lbl_ShopID.Text & "/MP" & s & "/000001"
                End If
            Catch ex As Exception
                msg_error(" รันหมายเลข TB_Book_Bank_Sub ผิดพลาด !" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

            connect()
            Sql = "insert into TB_Book_Bank_Sub(Shop_ID,Date1,Type1,Book_ID,Cus_ID,Bil_ID,Bil_Number,Bil_Detail,RCV) values(@Shop_ID,@Date1,@Type1,@Book_ID,@Cus_ID,@Bil_ID,@Bil_Number,@Bil_Detail,@RCV)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Type1", "รายรับ")
            cmd.Parameters.AddWithValue("Book_ID", Book_ID)
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_ID", RcId)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Pay_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Detail", "สัญญาซื้อขาย")
            cmd.Parameters.AddWithValue("RCV", CDbl(Txt_T_Price_Cycle.Text))

            Dim re As Integer = cmd.ExecuteNonQuery
            If re = 0 Then
                msg_confirm("บันทึกยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If

        End If

    End Sub

    Private Function Query_Command(ByVal Values() As Object) As SqlClient.SqlCommand
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        For i As Integer = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i.ToString(), Values(i))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Returns the first column of the first row as an Integer. It is meant for the COUNT(*)
    ''' queries above.
    ''' </summary>
    Private Function Query_Count(ByVal ParamArray Values() As Object) As Integer
        Return CInt(Query_Command(Values).ExecuteScalar())
    End Function

    ''' <summary>
    ''' Fills a new DataTable with the query result and disposes of the adapter afterwards. A query
    ''' that matches nothing returns an empty table.
    ''' </summary>
    Private Function Query_Table(ByVal ParamArray Values() As Object) As DataTable
        Dim Dt As New DataTable
        Using Da As New SqlClient.SqlDataAdapter(Query_Command(Values))
            Da.Fill(Dt)
        End Using
        Return Dt
    End Function

    ''' <summary>
    ''' Blocks typing so the account name can only be chosen from the loaded list.
    ''' </summary>
    Private Sub Combo_BookNameControl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_BookNameControl.KeyPress
        e.Handled = True
    End Sub
End Class
