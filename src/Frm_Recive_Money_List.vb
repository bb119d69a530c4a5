''' <summary>
''' Lists the installment rows of sale contracts for the current shop and lets the user issue, edit,
''' print or send an SMS notice for the selected row. Search_Data builds one joined query from the
''' date range, text, product and status filters, then fills ListView1 with colour-coded rows and a
''' closing total row. A mouse click caches the chosen row's contract ID, cycle, day countdown,
''' status and bill ID in form fields. The context menu handlers read those fields: Opening enables
''' buttons from them, and the button handlers query the database again before filling and showing a
''' modal form. Each query is assigned to Sql just before a helper is called without arguments, so
''' that assignment must come first.
''' </summary>
Public Class Frm_Recive_Money_List
    ''' <summary>
    ''' Holds the contract ID from column 2 of the clicked row, and is used as the key by the bill,
    ''' edit and SMS handlers.
    ''' </summary>
    Dim GF_ID As String
    Dim Status As String
    Dim GFS_BilPay_ID As String
    ''' <summary>
    ''' Holds the text of column 7. It is empty for paid, debt-acknowledged and total rows, so the
    ''' CDbl conversions that read it can fail.
    ''' </summary>
    Dim Date_CountDown As String
    Dim GFS_Cycle As String
    ''' <summary>
    ''' Set before the search that Activated starts and cleared when Search_Data reaches its end.
    ''' Each completed search lets the next activation reload the list, and a search that is still
    ''' running or has thrown blocks a repeat.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted T-SQL literal, and turns
    ''' Nothing into an empty string. For example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlLiteral(value As String) As String
        Return If(value, "").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Sets the default range to the whole current month. It does not search; the first search
    ''' comes from the Activated event.
    ''' </summary>
    Private Sub Frm_Recive_Money_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Icon = My.Resources.Home_icon
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Marks every key as handled, so the status can only be changed by picking from the list.
    ''' </summary>
    Private Sub ComboBox2_Cycle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress
        e.Handled = True
    End Sub

    Private Sub Frm_Recive_Money_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stops a nested reload if the form is activated again while a search is running or after
        ' one failed part way.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub

    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Runs the search on Enter. Setting Handled stops the key from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' Restricts rows to the current shop and the chosen cycle-date range. Both pickers go
        ' through GetdateStart before being placed in quoted literals.
        Dim txt_date As String = "TGURS.Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND " & "TGURS.GFS_CycleDate Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
        Dim txt_Search As String = SqlLiteral(CleanTextinput(Me.txt_Search.Text))
        ' Matches the cleaned search text anywhere inside the contract ID or the customer name.
        Dim Sql_3 As String = "AND (TGUR.GF_ID like '%" & txt_Search & "%' OR TCS.CS_Name like '%" & txt_Search & "%' OR TGUR.GF_ID like '%" & txt_Search & "%')"
        ' An empty status or "ทั้งหมด" adds no status filter. Any other combo text must equal
        ' GFS_Status exactly.
        Dim Sql_Status As String = If(String.IsNullOrEmpty(Combo_Status.Text) OrElse Combo_Status.Text = "ทั้งหมด", "", "AND TGURS.GFS_Status='" & Combo_Status.Text.Replace("'", "''") & "'")
        Dim txt_SearchPrd As String = ""
        If txt_Search_prd.Text.Trim <> "" Then
            txt_SearchPrd = "AND TGUR.GF_Product LIKE '%" & SqlLiteral(CleanTextinput(txt_Search_prd.Text)) & "%'"
        End If
        ' The four optional clauses are joined by the spaces in the format string. Each clause
        ' after the first starts with AND, so an empty one simply drops out. Date_countdown is
        ' DATEDIFF(day, today, cycle date): a cycle due in two days gives 2, one due today gives
        ' 0, and one that is past due is negative.
        Sql = String.Format("select Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH,DATEDIFF(day,Getdate(), GFS_CycleDate) as Date_countdown, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TCS.CS_Phone,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Status,TGURS.GFS_BilPay_ID,ISNULL(TPY.UserName, '-')as UserName, TGURS.GFS_SMS_post from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Left join TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID=TPY.Pay_Bil_ID 
           WHERE {0} {1} {2} {3} ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC", txt_date, Sql_3, Sql_Status, txt_SearchPrd)
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1 Step 1
            Dim str23 = New String(14) {}
            ' Numbers rows from 1, because Count is read before this row is added.
            str23(0) = (ListView1.Items.Count + 1)
            str23(1) = dt.Rows(i)("GF_DateTH").ToString
            str23(2) = dt.Rows(i)("GF_ID").ToString
            str23(3) = dt.Rows(i)("GF_Product").ToString
            str23(4) = dt.Rows(i)("CS_Name").ToString + "   " + dt.Rows(i)("CS_Phone").ToString
            str23(5) = dt.Rows(i)("GFS_Cycle").ToString
            str23(6) = dt.Rows(i)("GFS_CycleDateTH").ToString
            str23(7) = dt.Rows(i)("Date_countdown").ToString
            ' The three price columns must hold numeric values, because CDbl throws on NULL or
            ' text. Formatting 1234.5 with #,##0.00 gives 1,234.50.
            str23(8) = CDbl(dt.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
            str23(9) = CDbl(dt.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
            str23(10) = CDbl(dt.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
            str23(11) = dt.Rows(i)("GFS_Status").ToString
            str23(12) = dt.Rows(i)("GFS_BilPay_ID").ToString
            str23(13) = dt.Rows(i)("GFS_SMS_post").ToString
            str23(14) = dt.Rows(i)("UserName").ToString
            Dim lvItem = New ListViewItem(str23)
            ' Alternates white and light yellow on each sub item. The loop depends on there being
            ' no more columns than the 15 strings in the array.
            If i Mod 2 = 0 Then
                For col As Integer = 0 To ListView1.Columns.Count - 1 Step 1
                    lvItem.SubItems(col).BackColor = Color.White
                Next
            Else
                For col As Integer = 0 To ListView1.Columns.Count - 1 Step 1
                    lvItem.SubItems(col).BackColor = Color.LightYellow
                Next
            End If
            ' Must be False, or the per-cell back and fore colours set above and below would be
            ' ignored in favour of the item style.
            lvItem.UseItemStyleForSubItems = False
            Select Case lvItem.SubItems(11).Text
                Case "ชำระแล้ว"
                    ' Step 2 colours only columns 5, 7, 9 and 11, which are the cycle, countdown,
                    ' cycle price and status.
                    For col As Integer = 5 To 11 Step 2
                        lvItem.SubItems(col).ForeColor = Color.Green
                    Next
                    ' Settled rows show no countdown. This blank also makes CDbl fail later, which
                    ' keeps the SMS button disabled for them.
                    lvItem.SubItems(7).Text = ""
                Case "รับสภาพหนี้"
                    For col As Integer = 5 To 11 Step 2
                        lvItem.SubItems(col).ForeColor = Color.Red
                    Next
                    lvItem.SubItems(7).Text = ""
                Case Else
                    Dim valueLead As Double
                    ' For open cycles, the countdown sets the colour of columns 5 to 7. A value of
                    ' 1 to 3 gives yellow, 0 gives orange-red, a negative value gives light gray,
                    ' and above 3 keeps the stripe colour. For example, a countdown of 2 gives
                    ' yellow.
                    If Double.TryParse(lvItem.SubItems(7).Text, valueLead) Then
                        If valueLead <= 3 And valueLead > 0 Then
                            For col As Integer = 5 To 7 Step 1
                                lvItem.SubItems(col).BackColor = Color.Yellow
                            Next
                        ElseIf valueLead = 0 Then
                            For col As Integer = 5 To 7 Step 1
                                lvItem.SubItems(col).BackColor = Color.OrangeRed
                            Next
                        ElseIf valueLead < 0 Then
                            For col As Integer = 5 To 7 Step 1
                                lvItem.SubItems(col).BackColor = Color.LightGray
                            Next
                        End If
                    End If
            End Select

            Dim valueLead2 As Double
            ' Highlights the SMS column only when it parses as a number above zero. Empty or
            ' non-numeric values keep the stripe colour.
            If Double.TryParse(lvItem.SubItems(13).Text, valueLead2) Then
                If valueLead2 > 0 Then
                    lvItem.SubItems(13).BackColor = Color.LightBlue
                    lvItem.SubItems(13).ForeColor = Color.Blue
                End If
            End If

            ListView1.Items.Add(lvItem)
        Next
        ' Runs before the total row is added, so the total covers only data rows in column 9, the
        ' cycle price.
        Dim Su As Double = Sum_Column_Currency(ListView1, 9)
        ' The total row leaves every column empty except the label in column 8 and the sum in
        ' column 9. Clicking it therefore caches empty strings.
        Dim strTotal = New String(14) {}
        strTotal(8) = "ยอดรวม "
        strTotal(9) = Su.ToString("#,##0.00")
        Dim lvItem_Sum = New ListViewItem(strTotal)
        ListView1.Items.Add(lvItem_Sum)
        For col As Integer = 0 To ListView1.Columns.Count - 1 Step 1
            lvItem_Sum.SubItems(col).BackColor = Color.LightGray
        Next
        ' Clearing the flag here allows the next activation to reload the list.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ListView1_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseClick
        If ListView1.SelectedItems.Count > 0 Then
            Try
                ' Reads the focused item rather than the selection. Any failure is swallowed, so
                ' the fields keep the values from the previous click.
                Dim row As Integer = ListView1.FocusedItem.Index
                GF_ID = ListView1.Items(row).SubItems(2).Text.ToString
                GFS_Cycle = ListView1.Items(row).SubItems(5).Text.ToString
                Date_CountDown = ListView1.Items(row).SubItems(7).Text.ToString
                Status = ListView1.Items(row).SubItems(11).Text.ToString
                GFS_BilPay_ID = ListView1.Items(row).SubItems(12).Text.ToString
            Catch ex As Exception
                'Nothing Code
            End Try
        End If
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' Shows the menu, then moves it to the mouse position, so the Opening handler runs with
        ' the fields cached by the preceding click.
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            ' A bill ID of "-" means no receipt exists yet. An outstanding cycle with no bill can
            ' only have a receipt opened for it.
            If Status = "ค้างชำระ" And GFS_BilPay_ID = "-" Then
                Btn_Open_Bill.Enabled = True
                Btn_Edit.Enabled = False
                Btn_Print_Preview.Enabled = False
            ElseIf Status = "ชำระแล้ว" And GFS_BilPay_ID <> "-" Then
                Btn_Open_Bill.Enabled = False
                Sql = "select * from tb_User_Account Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                Dim dtt As DataTable = cmd_excuteTeDataTable()
                ' Editing a paid receipt requires the logged-in user's Chk_12 column to equal "1".
                ' The code reads the first returned account row.
                If dtt.Rows(0)("Chk_12") = "1" Then
                    Btn_Edit.Enabled = True
                Else
                    Btn_Edit.Enabled = False
                End If
                Btn_Print_Preview.Enabled = True
            ElseIf Status = "ค้างชำระ" And GFS_BilPay_ID <> "-" Then
                Btn_Open_Bill.Enabled = False
                Btn_Print_Preview.Enabled = False
                Sql = "select * from tb_User_Account Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                Dim dtt As DataTable = cmd_excuteTeDataTable()
                If dtt.Rows(0)("Chk_12") = "1" Then
                    Btn_Edit.Enabled = True
                Else
                    Btn_Edit.Enabled = False
                End If
            Else
                Btn_Open_Bill.Enabled = False
                Btn_Edit.Enabled = False
                Btn_Print_Preview.Enabled = False
            End If
            Try
                ' Allows SMS from 0 to 3 days before the due date. A blank or non-numeric
                ' countdown makes CDbl throw, and the Catch then disables the button.
                If CDbl(Date_CountDown) <= 3 And CDbl(Date_CountDown) >= 0 Then
                    Btn_SMS_Post.Enabled = True
                Else
                    Btn_SMS_Post.Enabled = False
                End If
            Catch ex As Exception
                Btn_SMS_Post.Enabled = False
            End Try
        Else
            Btn_Open_Bill.Enabled = False
            Btn_Edit.Enabled = False
            Btn_Print_Preview.Enabled = False
            Btn_SMS_Post.Enabled = False
        End If
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' Uses the default My.Forms instance, so controls filled here are the ones the dialog
            ' shows. Setting frm to Nothing afterwards only drops this local reference.
            Dim frm As Frm_Recive_Money = My.Forms.Frm_Recive_Money
            ' Loads the contract header for the cached GF_ID, using inner joins to the customer,
            ' three employee records and TB_AddPurchase. A contract missing any joined record
            ' returns no rows.
            Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND TGUR.GF_ID='" & SqlLiteral(GF_ID) & "'"
            Dim dtMain As DataTable = cmd_excuteTeDataTable()
            frm.Txt_GF_Ful_ID.Text = dtMain.Rows(0)("GF_ID").ToString
            frm.DateTimePicker1.Value = Today
            frm.Txt_Cus_ID.Text = dtMain.Rows(0)("GF_CusID").ToString
            frm.Txt_EM_ID.Text = dtMain.Rows(0)("GF_SaleID").ToString
            frm.Txt_EM_Name.Text = dtMain.Rows(0)("EM_Name").ToString
            frm.Txt_Cus_Name.Text = dtMain.Rows(0)("CS_Name").ToString
            frm.Txt_Product_Name.Text = dtMain.Rows(0)("GF_Product").ToString
            ' Lists only the cycles of this contract whose status is "ค้างชำระ", oldest first, for
            ' the new receipt.
            Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Guarantee_Ful_Sub Where Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ค้างชำระ' AND GFS_ID='" & SqlLiteral(frm.Txt_GF_Ful_ID.Text) & "' Order By GFS_CycleDate ASC")
            Dim dt3 As DataTable = cmd_excuteTeDataTable()
            frm.ListView1.Items.Clear()
            For i As Integer = 0 To dt3.Rows.Count - 1 Step 1
                Dim str23 = New String(6) {}
                str23(1) = dt3.Rows(i)("GFS_Cycle").ToString
                str23(2) = dt3.Rows(i)("GFS_CycleDateTH").ToString
                str23(3) = CDbl(dt3.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
                str23(4) = CDbl(dt3.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                str23(5) = CDbl(dt3.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
                str23(6) = dt3.Rows(i)("GFS_Status").ToString
                Dim lvItem = New ListViewItem(str23)
                frm.ListView1.Items.Add(lvItem)
            Next
            ' Step 2 stripes the rows in pairs. With an odd count, the last row keeps its default
            ' colour: for example, with 3 rows only index 0 and index 1 are set.
            For index As Integer = 0 To frm.ListView1.Items.Count - 2 Step 2
                frm.ListView1.Items(index).BackColor = Color.White
                frm.ListView1.Items(index + 1).BackColor = Color.LightYellow
            Next
            frm.Combo1_EM_Money.Items.Clear()
            ' Refills the collector list with the full names of the shop's users whose status is
            ' "ทำงาน". It then defaults the choice to the logged-in user.
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(frm.Combo1_EM_Money)
            frm.Combo1_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
            frm.Lbl_Title.Text = "ออกใบรับชำระค่างวด-สัญญาซื้อขาย"
            ' With no existing bill, the form generates a new receipt ID and the save button is
            ' shown in blue. Otherwise, the existing bill ID is reused and the button turns red
            ' for editing.
            If GFS_BilPay_ID = "-" Then
                frm.genarate_ID_Auto()
                frm.btn_Save.Text = "บันทึกข้อมูล"
                frm.btn_Save.ForeColor = Color.Blue
            Else
                frm.Txt_Pay_Bil_ID.Text = GFS_BilPay_ID
                frm.btn_Save.Text = "แก้ใขข้อมูล"
                frm.btn_Save.ForeColor = Color.Red
            End If
            ' Looks up the bank book linked to this contract number and takes the first name
            ' returned.
            Sql = "select TB.Book_Name from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TBS.Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND TBS.Bil_Number='" & SqlLiteral(dtMain.Rows(0)("GF_ID").ToString) & "'"
            Dim dt9 As DataTable = cmd_excuteTeDataTable()
            frm.Combo_BookNameControl.Text = dt9.Rows(0)("Book_Name").ToString
            frm.ShowDialog()
            frm = Nothing
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim frm As Frm_Recive_Money = My.Forms.Frm_Recive_Money
            Try
                ' This query is the same header query as in the bill handler, plus an inner join
                ' to TB_Type. If it fails, a message is shown and the handler still goes on to
                ' load the receipt lines.
                Dim str1 As String = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID inner join TB_Type TY ON TGUR.GF_TypeID=TY.TY_ID Where TGUR.Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND TGUR.GF_ID='" & SqlLiteral(GF_ID) & "'"
                Sql = str1
                Dim dtMain As DataTable = cmd_excuteTeDataTable()
                frm.Txt_GF_Ful_ID.Text = dtMain.Rows(0)("GF_ID").ToString
                frm.Txt_Cus_ID.Text = dtMain.Rows(0)("GF_CusID").ToString
                frm.Txt_EM_ID.Text = dtMain.Rows(0)("GF_SaleID").ToString
                frm.Txt_EM_Name.Text = dtMain.Rows(0)("EM_Name").ToString
                frm.Txt_Cus_Name.Text = dtMain.Rows(0)("CS_Name").ToString
                frm.Txt_Product_Name.Text = dtMain.Rows(0)("GF_Product").ToString
            Catch ex2 As Exception
                msg_confirm("ข้อมูลหัวบิลผิดพลาด !" & ex2.Message, "แจ้งเตือน")
            End Try
            Try
                ' Loads every cycle of this contract paid under the cached bill ID. The left join
                ' to TB_Bil_Pay supplies the payment date and the collector taken from the first
                ' row.
                Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Guarantee_Ful_Sub TGURS Left join TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID=TPY.Pay_Bil_ID Where TGURS.Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_ID='" & SqlLiteral(GF_ID) & "' AND TGURS.GFS_BilPay_ID='" & SqlLiteral(GFS_BilPay_ID) & "' Order By TGURS.GFS_CycleDate ASC")
                Dim dt3 As DataTable = cmd_excuteTeDataTable()
                frm.Txt_Pay_Bil_ID.Text = dt3.Rows(0)("GFS_BilPay_ID").ToString
                frm.DateTimePicker1.Value = CDate(dt3.Rows(0)("Pay_Date").ToString)
                frm.Combo1_EM_Money.Text = dt3.Rows(0)("Pay_EM_Money").ToString
                With frm.ListView1

                    .Items.Clear()
                    For i As Integer = 0 To dt3.Rows.Count - 1 Step 1
                        Dim Lvi(1 + 6) As String
                        Lvi(0) = " " & .Items.Count + 1
                        Lvi(1) = dt3.Rows(i)("GFS_Cycle").ToString
                        Lvi(2) = dt3.Rows(i)("GFS_CycleDateTH").ToString
                        Lvi(3) = CDbl(dt3.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
                        Lvi(4) = CDbl(dt3.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                        Lvi(5) = CDbl(dt3.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
                        Lvi(6) = dt3.Rows(i)("GFS_Status").ToString
                        Dim lvItem = New ListViewItem(Lvi)
                        .Items.Add(lvItem)
                    Next
                    ' Stripes rows in pairs only when there are at least two. A single row keeps
                    ' its default colour.
                    If .Items.Count > 1 Then
                        For index As Integer = 0 To .Items.Count - 2 Step 2
                            For col As Integer = 0 To .Columns.Count - 1 Step 1
                                .Items(index).SubItems(col).BackColor = Color.White
                            Next
                            For col2 As Integer = 0 To .Columns.Count - 1 Step 1
                                .Items(index + 1).SubItems(col2).BackColor = Color.LightYellow
                            Next
                        Next
                    End If
                    ' Paid lines get green text in columns 1, 2, 4 and 6. UseItemStyleForSubItems
                    ' is turned off first so those colours show.
                    For index As Integer = 0 To .Items.Count - 1 Step 1
                        If .Items(index).SubItems(6).Text = "ชำระแล้ว" Then
                            .Items(index).UseItemStyleForSubItems = False
                            .Items(index).SubItems(1).ForeColor = Color.Green
                            .Items(index).SubItems(2).ForeColor = Color.Green
                            .Items(index).SubItems(4).ForeColor = Color.Green
                            .Items(index).SubItems(6).ForeColor = Color.Green

                        End If
                    Next
                End With
                frm.Combo1_EM_Money.Items.Clear()
                Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Firt_Last ASC"
                cmd_excuteComboBoxAndListBox(frm.Combo1_EM_Money)
                frm.Lbl_Title.Text = "ออกใบรับชำระค่างวด-สัญญาเงินกู้"
                frm.btn_Save.Text = "แก้ใขข้อมูล"
                frm.btn_Save.ForeColor = Color.Red
                ' Finds the bank book by the bill ID instead of the contract ID. Bil_ID is also
                ' copied into the dialog's label.
                Sql = "select TB.Book_Name, TBS.Bil_ID from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TBS.Shop_ID='" & SqlLiteral(Frm_main.Lbl_ShopID.Text) & "' AND TBS.Bil_Number='" & SqlLiteral(dt3.Rows(0)("GFS_BilPay_ID").ToString) & "'"
                Dim dt9 As DataTable = cmd_excuteTeDataTable()
                frm.Combo_BookNameControl.Text = dt9.Rows(0)("Book_Name").ToString
                frm.Lbl_Bil_ID.Text = dt9.Rows(0)("Bil_ID").ToString
                frm.ShowDialog()
            Catch ex As Exception
                msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            End Try
            frm = Nothing
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        ' Prints the receipt whose bill ID was cached by the last row click.
        Print_Preview_ReciveMoney_Cycle(GFS_BilPay_ID)
    End Sub

    Private Sub Btn_SMS_Post_Click(sender As Object, e As EventArgs) Handles Btn_SMS_Post.Click
        ' Reloads the single installment row identified by the cached contract ID and cycle
        ' number. The form fields are filled from the first returned row.
        Sql = "select Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH,DATEDIFF(day,Getdate(), GFS_CycleDate) as Date_countdown, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TCS.CS_Phone,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Status,TGURS.GFS_BilPay_ID,ISNULL(TPY.UserName, '-')as UserName, TGURS.GFS_SMS_post from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Left join TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID=TPY.Pay_Bil_ID Where TGUR.GF_ID='" & SqlLiteral(GF_ID) & "' AND TGURS.GFS_Cycle='" & SqlLiteral(GFS_Cycle) & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim Frm As frm_SMS_Post = My.Forms.frm_SMS_Post
        ' Countdowns from 1 to 3 give the "ใกล้ครบกำหนดชำระ" title in yellow, and 0 gives
        ' "ครบกำหนดชำระ" in orange-red. Any other value leaves the title as it was.
        If CDbl(Date_CountDown) <= 3 And CDbl(Date_CountDown) >= 1 Then
            Frm.Txt_Title_Messeg.Text = "ใกล้ครบกำหนดชำระ"
            Frm.Txt_Title_Messeg.BackColor = Color.Yellow
            Frm.Txt_Title_Messeg.ForeColor = Color.Blue

        ElseIf CDbl(Date_CountDown) = 0 Then
            Frm.Txt_Title_Messeg.Text = "ครบกำหนดชำระ"
            Frm.Txt_Title_Messeg.BackColor = Color.OrangeRed
            Frm.Txt_Title_Messeg.ForeColor = Color.White
        End If
        Frm.Txt_GF_ID.Text = dt.Rows(0)("GF_ID").ToString
        Frm.txt_GFS_Cycle.Text = dt.Rows(0)("GFS_Cycle").ToString
        Frm.DateTimePicker1.Value = CDate(dt.Rows(0)("GFS_CycleDate").ToString)
        Frm.Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString
        Frm.Txt_Phone_number.Text = dt.Rows(0)("CS_Phone").ToString
        ' Passes the stored GFS_SMS_post value to the dialog, which is the same column that is
        ' highlighted in blue in the list.
        Frm.Txt_GFS_SMS_post.Text = dt.Rows(0)("GFS_SMS_post").ToString
        Frm.ShowDialog()
        Frm = Nothing
    End Sub


End Class
