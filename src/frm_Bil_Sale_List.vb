' Lists sale bills for a date range, a shop and a search text, and lets the user cancel a bill
' back into stock, print an 80mm receipt or an A4 invoice, or export the list to Excel.
' Search_Data fills ListView1 and adds a totals row. The cancel, print and export paths all read
' the selected row by sub-item index: 2 is the bill ID, 10 the net total and 12 the status. Bill
' cancellation runs in one serializable transaction on its own connection. After a successful
' cancel, the list is refreshed and a new sale bill opens for the cancelled bill's shop. The field
' Bil_ID carries the chosen bill from the context menu or buttons into PrintDocument1_PrintPage.
Imports System.Data.SqlClient
Public Class frm_Bil_Sale_List
    ''' <summary>
    ''' True while Btn_Edit_Bill_Click is running. The click handler and ContextMenuStrip1_Opening
    ''' both check it, so a second cancel cannot start before the first finishes.
    ''' </summary>
    Private cancellingBill As Boolean
    ''' <summary>
    ''' Guards the Activated handler. It is set before Search_Data runs and cleared only at the end
    ''' of a successful search. If a search throws, the flag stays True and later activations stop
    ''' searching until a search succeeds.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Bil_Sale_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        ' Defaults the search range to the whole current month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)


        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' The "ทั้งหมด" entry is added after the real shop names. Search_Data treats it as "no
        ' shop filter".
        Txt_Shop_Name.Items.Add("ทั้งหมด")
        Sql = "select * from tb_Shop Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
        Dim Shop As DataTable = cmd_excuteTeDataTable()
        ' Rows(0) assumes the logged-in shop exists; an empty result throws here. The combo then
        ' starts on the user's own shop, which also triggers SelectedIndexChanged only if the text
        ' matches a list item.
        Txt_Shop_Name.Text = Shop.Rows(0)("shop_Name").ToString
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim Tb_user_list As DataTable = cmd_excuteTeDataTable()
        ' Only users whose Chk_12 column is "1" may switch the shop filter; everyone else is fixed
        ' to their own shop.
        If Tb_user_list.Rows(0)("Chk_12") = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If
        '*************************
    End Sub

    Private Sub frm_Bil_Sale_List_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so this flag stops a search from
        ' re-entering while one is already in progress.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        OpenNewSale(Frm_main.Lbl_ShopID.Text)
    End Sub
    ''' <summary>
    ''' Prepares frm_Bil_Sale_Ad as an empty bill for the given shop ID and shows it modally. The
    ''' shop passed in decides both the header shop and which working employees fill the two
    ''' employee combos.
    ''' </summary>
    Private Sub OpenNewSale(shop As String)
        Cursor.Current = Cursors.WaitCursor
        With frm_Bil_Sale_Ad
            Sql = "select * from tb_Shop Where Shop_ID='" & shop.Replace("'", "''") & "'"

            Dim Shop_Data As DataTable = cmd_excuteTeDataTable()
            .Txt_Shop_ID.Text = Shop_Data.Rows(0)("Shop_ID").ToString
            .Txt_Shop_Name.Text = Shop_Data.Rows(0)("shop_Name").ToString

            .Txt_EM_1.Items.Clear()
            ' Both employee combos are cleared and refilled with the same list. They default to
            ' the logged-in user's full name.
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & shop.Replace("'", "''") & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(.Txt_EM_1)
            .Txt_EM_1.Text = Frm_main.Lbl_User_Ful_Name.Text

            .Txt_EM_2.Items.Clear()
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & shop.Replace("'", "''") & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(.Txt_EM_2)
            .Txt_EM_2.Text = Frm_main.Lbl_User_Ful_Name.Text

            ' The grid, the item list and the discount are reset before Calcultor_Total, so the
            ' totals start from an empty bill.
            .DataGridView1.Rows.Clear()
            .ListView2.Items.Clear()
            .Txt_Discount_Bil.Text = "0.00"
            .Calcultor_Total()

            .DateTimePicker1.Value = Today
            ' Dealer ID "0" with the name "เงินสด" is the default customer for a new bill.
            .Txt_DL_ID.Text = "0"
            .Txt_DL_Name.Text = "เงินสด"
            ' genarate_ID_Auto is called before the dialog opens, so the new bill already shows
            ' its generated ID.
            .genarate_ID_Auto()
            .saleConsumer.Checked = True
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .Txt_Bil_ID.Enabled = True
            .ShowDialog()
        End With

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter. Marking the key handled stops the text box from acting on it, then the
        ' search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    ''' <summary>
    ''' Builds one SELECT from a template, fills ListView1 with 16 sub-items per bill, colours the
    ''' rows, then appends a grey totals row. Other forms may call it, since it is Friend.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        Dim date1 As String = GetdateStart(DateTimePicker1.Value)
        Dim date2 As String = GetdateStart(DateTimePicker2.Value)
        Dim shopName As String = Txt_Shop_Name.Text
        ' Single quotes are doubled because the text is placed inside quoted literals in the SQL;
        ' the same value fills both {2} slots.
        Dim searchText As String = txt_Search.Text.Replace("'", "''")

        ' ปรับ SQL ให้ใช้ FORMAT เพื่อแสดงวันที่เป็นภาษาไทย
        Dim sqlTemplate As String = "
            SELECT 
                TBS.Bil_Date,
                FORMAT(TBS.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH,
                TBS.Bil_ID,
                TBS.Bil_EM1,
                TDL.DL_Name,
                TDL.DL_Phone,
                TBS.Bil_T_Qty,
                TBS.Bil_T_PriceS,
                TBS.Bil_Discount,
                TBS.Bil_T_PriceSNext,
                TBS.Bil_T_PriceSExvat,
                TBS.Bil_Vat,
                TBS.Bil_T_PriceSNext_Vat,
                TSH.Shop_Name,
                TBS.Bil_Status,
                CASE WHEN TBS.Bil_Pay_Type = 'เงินสด' THEN TBS.Bil_T_PriceSNext_Vat ELSE 0 END AS Cash_money,
                CASE WHEN TBS.Bil_Pay_Type = 'เงินโอน' THEN TBS.Bil_T_PriceSNext_Vat ELSE 0 END AS Tranfer_money
            FROM 
                TB_Bil_Sale TBS
                INNER JOIN TB_Dealer TDL ON TBS.Bil_DL_ID = TDL.DL_ID
                INNER JOIN tb_Shop TSH ON TBS.Bil_Shop_ID = TSH.Shop_ID
            WHERE 
                TBS.Bil_Date BETWEEN '{0}' AND '{1}'
                AND (
                    TDL.DL_Name LIKE '%{2}%' 
                    OR TBS.Bil_ID LIKE '%{2}%'
                )
        "

        ' เพิ่มเงื่อนไขสำหรับชื่อร้าน/สาขา
        If shopName <> "ทั้งหมด" Then
            ' The shop filter is appended to the template before String.Format runs, so it becomes
            ' part of the format string.
            sqlTemplate &= " AND TSH.Shop_Name = '" & shopName.Replace("'", "''") & "'"
        End If

        ' เพิ่มการเรียงตาม Bil_Date แล้วตามด้วย Bil_ID
        sqlTemplate &= " ORDER BY TBS.Bil_Date, TBS.Bil_ID, TSH.Shop_Name ASC"

        ' {0} and {1} bound the BETWEEN on Bil_Date, and {2} is used for both LIKE patterns. For
        ' example, searching "15" matches any dealer name or bill ID containing "15".
        Sql = String.Format(sqlTemplate, date1, date2, searchText)

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1 ' ************
            Dim itm As String() = New String(15) {} 'Set size of your array or items 
            ' The first column is a 1-based running number taken from the current item count: the
            ' first bill gets 1, the second gets 2, and so on.
            itm(0) = ListView1.Items.Count + 1
            itm(1) = dt.Rows(i)("Bil_DateTH").ToString
            itm(2) = dt.Rows(i)("Bil_ID").ToString
            ' The dealer's name and phone share one column, joined by "  โทร ".
            itm(3) = dt.Rows(i)("DL_Name").ToString & "  โทร " & dt.Rows(i)("DL_Phone").ToString
            ' Quantity is formatted without decimals; the money columns use two decimals with
            ' thousands separators, for example 1234.5 becomes "1,234.50".
            itm(4) = CDbl(dt.Rows(i)("Bil_T_Qty")).ToString("#,##0")
            itm(5) = CDbl(dt.Rows(i)("Bil_T_PriceS")).ToString("#,##0.00")
            itm(6) = CDbl(dt.Rows(i)("Bil_Discount")).ToString("#,##0.00")
            itm(7) = CDbl(dt.Rows(i)("Bil_T_PriceSNext")).ToString("#,##0.00")
            itm(8) = CDbl(dt.Rows(i)("Bil_T_PriceSExvat")).ToString("#,##0.00")
            itm(9) = CDbl(dt.Rows(i)("Bil_Vat")).ToString("#,##0.00")
            itm(10) = CDbl(dt.Rows(i)("Bil_T_PriceSNext_Vat")).ToString("#,##0.00")
            itm(11) = dt.Rows(i)("Shop_Name").ToString
            itm(12) = dt.Rows(i)("Bil_Status").ToString
            itm(13) = CDbl(dt.Rows(i)("Cash_money")).ToString("#,##0.00")
            itm(14) = CDbl(dt.Rows(i)("Tranfer_money")).ToString("#,##0.00")
            itm(15) = dt.Rows(i)("Bil_EM1").ToString
            Dim lvm As New ListViewItem(itm)
            ListView1.Items.Add(lvm)
        Next

        'Change Color of listview' row
        For index As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For intI As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(index).SubItems(intI).BackColor = Color.White
            Next
            For intI As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(index + 1).SubItems(intI).BackColor = Color.LightYellow
            Next
        Next

        For i As Integer = 0 To ListView1.Items.Count - 1
            ' Sub-item colours only render when UseItemStyleForSubItems is False; otherwise the
            ' item's own style overrides them.
            ListView1.Items(i).UseItemStyleForSubItems = False
            ListView1.Items(i).SubItems(7).ForeColor = Color.Blue

            ' The cash and transfer cells hold formatted text, which is parsed back with CDbl.
            ' Only a non-zero amount is highlighted, so each bill highlights just the payment type
            ' the SQL CASE put money into.
            If CDbl(ListView1.Items(i).SubItems(13).Text) > 0 Then
                ListView1.Items(i).SubItems(13).ForeColor = Color.Green
                ListView1.Items(i).SubItems(13).BackColor = Color.LightGray
            End If

            If CDbl(ListView1.Items(i).SubItems(14).Text) > 0 Then
                ListView1.Items(i).SubItems(14).ForeColor = Color.Green
                ListView1.Items(i).SubItems(14).BackColor = Color.LightGray
            End If

            ' Bills whose status is either of the two non-sale values shown here are marked in
            ' red.
            If ListView1.Items(i).SubItems(12).Text = "แก้ไขเอกสาร" OrElse ListView1.Items(i).SubItems(12).Text = "ยกเลิก" Then
                ListView1.Items(i).SubItems(12).ForeColor = Color.Red
            End If
            If CDbl(ListView1.Items(i).SubItems(6).Text) > 0 Then '************
                ListView1.Items(i).SubItems(6).ForeColor = Color.Red
            End If
        Next

        'Insert sum at last <*Non-edit
        Dim Total_Pri_4 As Double = Sum_Column_Currency(ListView1, 4) '***** เก็บยอดรวม
        Dim Total_Pri_5 As Double = Sum_Column_Currency(ListView1, 5) '***** เก็บยอดรวม
        Dim Total_Pri_6 As Double = Sum_Column_Currency(ListView1, 6) '***** เก็บยอดรวม
        Dim Total_Pri_7 As Double = Sum_Column_Currency(ListView1, 7) '***** เก็บยอดรวม
        Dim Total_Pri_8 As Double = Sum_Column_Currency(ListView1, 8) '***** เก็บยอดรวม
        Dim Total_Pri_9 As Double = Sum_Column_Currency(ListView1, 9) '***** เก็บยอดรวม
        Dim Total_Pri_10 As Double = Sum_Column_Currency(ListView1, 10) '***** เก็บยอดรวม
        Dim Total_Pri_13 As Double = Sum_Column_Currency(ListView1, 13) '***** เก็บยอดรวม
        Dim Total_Pri_14 As Double = Sum_Column_Currency(ListView1, 14) '***** เก็บยอดรวม

        ' The totals row leaves the number, date and bill ID slots empty. The empty bill ID is
        ' what lets the cancel and context-menu checks reject this row.
        Dim itm2 As String() = New String(15) {} 'Set size of your array or items 
        itm2(3) = "ยอดรวม "
        itm2(4) = Total_Pri_4.ToString("#,##0") '**** ยอดรวม
        itm2(5) = Total_Pri_5.ToString("#,##0.00") '**** ยอดรวม
        itm2(6) = Total_Pri_6.ToString("#,##0.00") '**** ยอดรวม
        itm2(7) = Total_Pri_7.ToString("#,##0.00") '**** ยอดรวม
        itm2(8) = Total_Pri_8.ToString("#,##0.00") '**** ยอดรวม
        itm2(9) = Total_Pri_9.ToString("#,##0.00") '**** ยอดรวม
        itm2(10) = Total_Pri_10.ToString("#,##0.00") '**** ยอดรวม
        itm2(13) = Total_Pri_13.ToString("#,##0.00") '**** ยอดรวม
        itm2(14) = Total_Pri_14.ToString("#,##0.00") '**** ยอดรวม
        Dim lvm2 As New ListViewItem(itm2)
        ListView1.Items.Add(lvm2)

        ' Per-sub-item colours on the totals row need the same flag as the data rows.
        lvm2.UseItemStyleForSubItems = False

        lvm2.SubItems(7).ForeColor = Color.Blue
        lvm2.SubItems(13).ForeColor = Color.Green '*****
        lvm2.SubItems(14).ForeColor = Color.Green '*****

        For index As Integer = 0 To ListView1.Columns.Count - 1
            lvm2.SubItems(index).BackColor = Color.LightGray
        Next
        ' Re-arms the Activated handler, so the next activation searches again.
        LoadErrorShown = False

        Cursor.Current = Cursors.Default
    End Sub
    '**************************************************************************แก้ไขเป็นฟังก์ชัน ยกเลิกบิลเอกสาร***********************************************************
    Private Sub Btn_Edit_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        ' The re-entry guard also blocks a click that arrives while a previous cancel is still
        ' inside its transaction.
        If cancellingBill Then Exit Sub

        ' The selected row must carry a bill ID; the totals row has none and is rejected here.
        If ListView1.SelectedItems.Count = 0 OrElse String.IsNullOrWhiteSpace(ListView1.SelectedItems(0).SubItems(2).Text) Then
            msg_confirm("กรุณาเลือกบิลที่ต้องการยกเลิก !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim bill As String = ListView1.SelectedItems(0).SubItems(2).Text.Trim

        ' This check uses the status shown in the list, which may be stale. The stored procedure
        ' run below works against the database row instead.
        If ListView1.SelectedItems(0).SubItems(12).Text <> "ขาย" Then
            msg_confirm("บิลนี้ยกเลิกแล้ว หรือไม่ได้อยู่ในสถานะขาย", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("ยกเลิกบิล ( " & bill & " ) และคืนสินค้าทั้งหมดเข้าสต็อก ใช่หรือไม่ ?" & vbCrLf & "หลังยกเลิกจะเปิดหน้าบิลขายใหม่ โดยใช้เลขบิลใหม่", "ยืนยัน") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' The button is disabled and the flag set before any database work. The Finally block
        ' resets the flag on every exit path.
        cancellingBill = True
        Btn_Edit.Enabled = False
        Dim canceled As Boolean = False
        Dim shopLogin As String = Nothing
        Cursor.Current = Cursors.WaitCursor
        Try
            ' A dedicated connection is used because the transaction, the session context and the
            ' possible ClearPool all apply to this one connection.
            Using cn As New SqlConnection(StockConnectionText())
                cn.Open()
                Dim actor As String = ResolveCycleActor(cn)
                ApplyShopCycleScope(cn, actor, False)

                ' Serializable isolation holds range locks on everything read until the
                ' transaction ends.
                Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
                    Try
                        ' Takes two exclusive application locks owned by the transaction, each
                        ' waiting up to 10000 ms. sp_getapplock returns a negative code when a
                        ' lock is not granted, and THROW 51012 then aborts with a message. Both
                        ' locks are released automatically at commit or rollback.
                        Using serialCmd As New SqlCommand("DECLARE @r INT; EXEC @r=sys.sp_getapplock @Resource=N'ralsania.serial.units',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51012,N'มีผู้ใช้งานกำลังบันทึก Serial กรุณาลองใหม่',1; EXEC @r=sys.sp_getapplock @Resource=N'ralsania.serial.posting',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51012,N'มีผู้ใช้งานกำลังบันทึกสต็อก กรุณาลองใหม่',1;", cn, tx)
                            serialCmd.ExecuteNonQuery()
                        End Using
                        ' UPDLOCK with HOLDLOCK keeps the bill header locked until the transaction
                        ' ends, so its shop cannot change while the cancel runs.
                        Using shopCmd As New SqlCommand("SELECT Bil_Shop_ID FROM TB_Bil_Sale WITH(UPDLOCK,HOLDLOCK) WHERE Bil_ID=@bill", cn, tx)
                            shopCmd.Parameters.AddWithValue("@bill", bill)
                            Dim head As New DataTable()
                            Using da As New SqlDataAdapter(shopCmd)
                                da.Fill(head)
                            End Using
                            ' Exactly one header row is required. A missing bill or a duplicated
                            ' bill ID both abort before anything is changed.
                            If head.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบบิล หรือเลขบิลซ้ำ กรุณาค้นหาใหม่")
                            ' The shop is taken from the bill itself, not from the login. It
                            ' scopes the product lookup, the cancel and the cache refresh, and
                            ' later decides which shop the new bill opens for.
                            shopLogin = Convert.ToString(head.Rows(0)("Bil_Shop_ID"))
                        End Using

                        ' The product IDs are read before the cancel runs, so the stock cache
                        ' refresh knows which products the bill touched.
                        Dim affectedProducts As New List(Of String)()
                        Using prodCmd As New SqlCommand("SELECT DISTINCT BilS_Prd_ID FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill", cn, tx)
                            prodCmd.Parameters.AddWithValue("@shop", shopLogin)
                            prodCmd.Parameters.AddWithValue("@bill", bill)
                            Using rd As SqlDataReader = prodCmd.ExecuteReader()
                                While rd.Read()
                                    affectedProducts.Add(Convert.ToString(rd(0)))
                                End While
                            End Using
                        End Using

                        Using cancelCmd As New SqlCommand("dbo.sp_Sale_Cancel", cn, tx)
                            cancelCmd.CommandType = CommandType.StoredProcedure
                            ' The cancel procedure may run longer than the default 30 s command
                            ' timeout, so it gets 120 s.
                            cancelCmd.CommandTimeout = 120
                            cancelCmd.Parameters.AddWithValue("@shop", shopLogin)
                            cancelCmd.Parameters.AddWithValue("@bill", bill)
                            cancelCmd.Parameters.AddWithValue("@actor", actor)
                            cancelCmd.ExecuteNonQuery()
                        End Using

                        ' The cache refresh runs inside the same transaction before Commit, so the
                        ' cancel and the refreshed cache are committed or rolled back together.
                        RefreshSaleStockCache(cn, tx, shopLogin, affectedProducts)
                        tx.Commit()
                        canceled = True
                    Catch
                        ' A failing rollback is swallowed, so Throw re-raises the original error
                        ' rather than the rollback error.
                        Try
                            tx.Rollback()
                        Catch
                        End Try
                        Throw
                    Finally
                        Try
                            ' Clears the Sale_Cancel_ID session context key on this connection
                            ' after the transaction ends, whether it committed or not.
                            Using ctxCmd As New SqlCommand("EXEC sys.sp_set_session_context @key=N'Sale_Cancel_ID',@value=NULL;", cn)
                                ctxCmd.ExecuteNonQuery()
                            End Using
                        Catch
                            ' If clearing the key fails, ClearPool discards the pooled connections
                            ' for this connection string, so this session is not handed out again.
                            SqlConnection.ClearPool(cn)
                        End Try
                    End Try
                End Using
            End Using
        Catch ex As Exception
            ' Any failure, including lock timeouts and the row-count check, ends here. The message
            ' says nothing was changed, because the transaction was not committed.
            msg_confirm("ยกเลิกบิลไม่สำเร็จ ข้อมูลบิลและสต็อกยังไม่ถูกเปลี่ยน: " & ex.Message, "แจ้งเตือน")
        Finally
            cancellingBill = False
            Cursor.Current = Cursors.Default
        End Try
        ' canceled is set only after Commit, so the follow-up steps run only when the cancel is
        ' really stored.
        If Not canceled Then Exit Sub

        msg_ok("ยกเลิกบิล " & bill & " และคืนสินค้าเข้าสต็อกแล้ว", "สำเร็จ")
        Try
            ' This runs after the database work is done. A failure here gets its own message,
            ' because the cancel itself has already succeeded.
            Search_Data()
            OpenNewSale(shopLogin)
        Catch ex As Exception
            msg_confirm("ยกเลิกบิลและคืนสต็อกสำเร็จแล้ว แต่เปิดหน้าบิลใหม่ไม่สำเร็จ กรุณากดเปิดบิลใหม่: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    '**************************************************************************แก้ไขเป็นฟังก์ชัน ยกเลิกบิลเอกสาร***********************************************************

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' For the "ทั้งหมด" entry no shop row matches, and the label shows whatever
        ' cmd_excuteScalar returns in that case.
        Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Replace(CStr(Txt_Shop_Name.SelectedItem), "'", "''") & "'"
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & cmd_excuteScalar()
        Search_Data()
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        If ListView1.SelectedItems.Count > 0 Then
            ' Uses the focused item's index, not SelectedItems(0). The two are normally the same
            ' row after a click.
            Dim x As Integer = ListView1.FocusedItem.Index
            Bil_ID = ListView1.Items(x).SubItems(2).Text
        End If
    End Sub
    ''' <summary>
    ''' The bill that PrintDocument1_PrintPage prints. It is set by the context menu opening, the
    ''' preview button and the A4 button.
    ''' </summary>
    Dim Bil_ID As String
    Private Sub Btn_Print_A4_Click(sender As Object, e As EventArgs) Handles Btn_Print_A4.Click

        If ListView1.SelectedItems.Count > 0 Then
            Dim x As Integer = ListView1.FocusedItem.Index
            Bil_ID = ListView1.Items(x).SubItems(2).Text
            ' The formatted net-total text is converted to Double implicitly, for example
            ' "1,234.50" becomes 1234.5.
            Dim Sum_Price As Double = ListView1.Items(x).SubItems(10).Text

            Print_Preview_IV_A4(Bil_ID, Sum_Price)

        End If
    End Sub

    Private Sub Btn_Print_80mm_Click(sender As Object, e As EventArgs) Handles Btn_Print_80mm.Click

        ' The preview renders PrintDocument1, which prints whichever bill Bil_ID held when the
        ' context menu last opened or a button set it.
        Me.PrintPreviewDialog1.Document = PrintDocument1
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(900, 600)

        Me.PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
        Me.PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Every time the menu opens, the cancel item starts disabled with its base text. It is enabled
    ''' only after each check below passes; a failing check appends its reason to the text instead.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Text = "1. ยกเลิกบิลและคืนสต็อก"
        Btn_Edit.Enabled = False
        Btn_Print_Preview.Enabled = False
        Btn_Export_Excel.Enabled = ListView1.SelectedItems.Count > 0
        ' Preview stays disabled when nothing is selected, and so does cancel, also while a cancel
        ' is running.
        If cancellingBill OrElse ListView1.SelectedItems.Count = 0 Then Exit Sub

        Dim row As ListViewItem = ListView1.SelectedItems(0)
        Dim bill As String = row.SubItems(2).Text.Trim
        If bill = "" Then Exit Sub
        Bil_ID = bill
        Btn_Print_Preview.Enabled = True

        If row.SubItems(12).Text <> "ขาย" Then
            Btn_Edit.Text &= " (บิลยกเลิกแล้ว/ไม่ใช่สถานะขาย)"
            Exit Sub
        End If

        Try
            ' The permission flags come from the database by username, and only for accounts whose
            ' status is working. ClaimQuery binds the name and value pairs as parameters.
            Dim actor As DataTable = ClaimQuery("SELECT Chk_11,Chk_12,Chk_23,Shop_ID FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", Frm_main.Lbl_Username.Text.Trim)
            Dim head As DataTable = ClaimQuery("SELECT Bil_Shop_ID,Bil_Date,Bil_Status FROM TB_Bil_Sale WHERE Bil_ID=@bill", "@bill", bill)
            ' Anything other than exactly one user and one bill leaves cancel disabled without
            ' giving a reason.
            If actor.Rows.Count <> 1 OrElse head.Rows.Count <> 1 Then Exit Sub

            Dim user As DataRow = actor.Rows(0)
            Dim billRow As DataRow = head.Rows(0)
            Dim sameShop As Boolean = Convert.ToString(user("Shop_ID")) = Convert.ToString(billRow("Bil_Shop_ID"))
            Dim admin As Boolean = (Convert.ToString(user("Chk_11")) = "1")
            ' Cancel is refused unless the bill is in the user's own shop, or the user is an admin
            ' (Chk_11) with Chk_12 set. A non-admin also needs Chk_23. For example, a non-admin in
            ' the same shop with Chk_23 = "1" passes, a non-admin from another shop fails, and an
            ' admin from another shop passes only with Chk_12 = "1".
            If Not ((sameShop) OrElse (admin AndAlso Convert.ToString(user("Chk_12")) = "1")) OrElse
                (Not admin AndAlso Convert.ToString(user("Chk_23")) <> "1") Then
                Btn_Edit.Text &= " (จำกัดสิทธิ์)"
                Exit Sub
            End If

            ' The stored status is checked again, because the list row may be older than the
            ' database.
            If Convert.ToString(billRow("Bil_Status")) <> "ขาย" Then Exit Sub
            Dim billDate As Date = Convert.ToDateTime(billRow("Bil_Date")).Date
            ' Non-admins may cancel only bills dated today; admins may cancel any date.
            If Not admin AndAlso billDate <> Date.Today Then
                Btn_Edit.Text &= " (เฉพาะบิลในวันที่ปัจจุบันเท่านั้น)"
                Exit Sub
            End If

            ' Looks for any transfer record for the bill's shop on the bill's day, using the
            ' half-open range from the date to the next day. Records whose status is the
            ' cancelled-transfer value, or NULL treated as empty, are counted too unless they
            ' equal that value. Any such record blocks the cancel.
            Dim claims As DataTable = ClaimQuery("SELECT TOP 1 Trf_Rowsid FROM TB_Transfer_Money WHERE Trf_Shop_ID=@shop AND Trf_Date_Sale>=@date AND Trf_Date_Sale<DATEADD(DAY,1,@date) AND ISNULL(Trf_Status,N'')<>N'ยกเลิกส่งยอด'", "@shop", billRow("Bil_Shop_ID"), "@date", billDate)
            If claims.Rows.Count > 0 Then
                Btn_Edit.Text &= " (ส่งยอดเงินแล้ว กรุณายกเลิกส่งยอดก่อน)"
                Exit Sub
            End If
            Btn_Edit.Enabled = True
        Catch ex As Exception
            Btn_Edit.Text &= " (ตรวจสอบบิลไม่สำเร็จ กรุณาเปิดใหม่)"
        End Try
    End Sub

    ''' <summary>
    ''' Draws one string with its own Font and StringFormat, disposing both after the call. The four
    ''' helpers here differ only in the Tahoma size and style; xPos is the anchor that the alignment
    ''' is measured from (Center centres on it, Far ends at it).
    ''' </summary>
    Public Sub FormatString_12_Bold(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font As Font = New Font("Tahoma", 12, FontStyle.Bold)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align
        g.DrawString(printString, font, System.Drawing.Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font.Dispose()
    End Sub
    ''' <summary>
    ''' Regular Tahoma 11, used for most receipt lines.
    ''' </summary>
    Public Sub FormatString_fnt_Normal(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font As Font = New Font("Tahoma", 11)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align
        g.DrawString(printString, font, System.Drawing.Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font.Dispose()
    End Sub
    ''' <summary>
    ''' Tahoma 10, used for the small caption under the receipt title.
    ''' </summary>
    Public Sub FormatString_fnt_mini(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font As Font = New Font("Tahoma", 10)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align
        g.DrawString(printString, font, System.Drawing.Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font.Dispose()
    End Sub
    '-----------------<<<<<<<<<<
    Public Sub FormatString_total(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font As Font = New Font("Tahoma", 11, FontStyle.Bold)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align
        g.DrawString(printString, font, System.Drawing.Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font.Dispose()
    End Sub

    ''' <summary>
    ''' Lays out a single-page receipt for Bil_ID. NX(1) to NX(10) are x anchors (NX(0) is unused)
    ''' and NY is the running y position. HasMorePages is never set, so everything is drawn on one
    ''' page whatever the item count.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim NX(10) As Integer   '' 'สำหรับการกำหนดค่า ตำแหน่งพิกัด X   เพื่อให้สามารถใส่ตัวแปร เขียนคำสั่งง่ายกว่า
        NX(1) = 5
        NX(2) = 20
        NX(3) = 90
        NX(4) = 150
        NX(5) = 180
        NX(6) = 205
        NX(7) = 250
        NX(8) = 285
        NX(9) = 330
        NX(10) = 370

        Dim NY As Integer = 10    '************** ให้กำหนว่าแนวตั้งให้เริ่ม BODY  เว้นระยะจากด้านบนมา 1inch

        ' dt1 holds the bill header joined with its dealer and shop. Every dt1.Rows(0) below
        ' assumes Bil_ID matches a bill.
        Dim dt1 As DataTable = executeSql("Select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T3.Shop_Name,T3.Shop_Address,T3.Shop_Address2,T3.Shop_Phone,T3.Shop_Taxid ,T1.Bil_ID,T2.DL_Name,T2.DL_Phone,T1.Bil_T_Qty,T1.Bil_T_PriceS,T1.Bil_Discount,T1.Bil_T_PriceSNext_Vat, T1.Bil_EM1 from TB_Bil_Sale T1 inner join TB_Dealer T2 ON T1.Bil_DL_ID=T2.DL_ID inner join tb_Shop T3 ON T1.Bil_Shop_ID=T3.Shop_ID where T1.Bil_ID='" & Replace(Bil_ID, "'", "''") & "'")
        Sql = "Select * FROM tb_Setting TST LEFT join tb_Shop TSH ON TST.Print_IV_ShopID=TSH.Shop_ID"
        Dim setting As DataTable = cmd_excuteTeDataTable()

        ' When the setting Print_IV_Shop is "1", the header uses the shop linked in tb_Setting;
        ' otherwise it uses the bill's own shop. Only the first settings row is read.
        If setting.Rows(0)("Print_IV_Shop").ToString = "1" Then
            FormatString_12_Bold(e.Graphics, setting.Rows(0)("Shop_Name").ToString & "", NX(4), NY, StringAlignment.Center)
            NY = NY + 18
            FormatString_fnt_Normal(e.Graphics, setting.Rows(0)("Shop_Address").ToString & "", NX(4), NY, StringAlignment.Center)
            NY = NY + 18
            FormatString_fnt_Normal(e.Graphics, setting.Rows(0)("Shop_Address2").ToString & "", NX(4), NY, StringAlignment.Center)
            NY = NY + 18
            FormatString_fnt_Normal(e.Graphics, "Tel. " & setting.Rows(0)("Shop_Phone").ToString & "", NX(4), NY, StringAlignment.Center)
            ' The tax ID line, and its 18-unit step, are added only when a tax ID is present.
            If setting.Rows(0)("Shop_Taxid").ToString <> "" Then
                NY = NY + 18
                FormatString_fnt_Normal(e.Graphics, "เลขผู้เสียภาษี " & setting.Rows(0)("Shop_Taxid").ToString & "", NX(4), NY, StringAlignment.Center)
            End If
        Else
            FormatString_12_Bold(e.Graphics, dt1.Rows(0)("Shop_Name").ToString & "", NX(4), NY, StringAlignment.Center)
            NY = NY + 18
            FormatString_fnt_Normal(e.Graphics, dt1.Rows(0)("Shop_Address").ToString & "", NX(4), NY, StringAlignment.Center)
            NY = NY + 18
            FormatString_fnt_Normal(e.Graphics, dt1.Rows(0)("Shop_Address2").ToString & "", NX(4), NY, StringAlignment.Center)
            NY = NY + 18
            FormatString_fnt_Normal(e.Graphics, "Tel. " & dt1.Rows(0)("Shop_Phone").ToString & "", NX(4), NY, StringAlignment.Center)
            If dt1.Rows(0)("Shop_Taxid").ToString <> "" Then
                NY = NY + 18
                FormatString_fnt_Normal(e.Graphics, "เลขผู้เสียภาษี " & dt1.Rows(0)("Shop_Taxid").ToString & "", NX(4), NY, StringAlignment.Center)
            End If
        End If
        '========================================================================================================================================================================
        NY = NY + 25
        FormatString_12_Bold(e.Graphics, "ใบเสร็จรับเงิน", NX(4), NY, StringAlignment.Center)
        NY = NY + 16
        FormatString_fnt_mini(e.Graphics, "   RECEIPT", NX(4), NY, StringAlignment.Center)

        NY = NY + 30
        FormatString_fnt_Normal(e.Graphics, "เลขที่ : " & dt1.Rows(0)("Bil_ID").ToString & "", NX(1), NY, StringAlignment.Near)
        NY = NY + 20
        FormatString_fnt_Normal(e.Graphics, "วันที่ : " & dt1.Rows(0)("Bil_DateTH").ToString & "", NX(1), NY, StringAlignment.Near)
        NY = NY + 20
        FormatString_fnt_Normal(e.Graphics, "ผู้ทำรายการ : " & dt1.Rows(0)("Bil_EM1").ToString & "", NX(1), NY, StringAlignment.Near)
        NY = NY + 20
        FormatString_fnt_Normal(e.Graphics, "ชื่อลูกค้า : " & dt1.Rows(0)("DL_Name").ToString & "", NX(1), NY, StringAlignment.Near)
        ' The rule under the header is drawn at a fixed y of 235, and NY is then reset to 235.
        ' Whatever height the shop header took, the item table always starts there.
        e.Graphics.DrawLine(System.Drawing.Pens.Black, NX(1), 235, 285, 235)
        '--- Head_list ------------------------------------------------------------------------------------------------------------------------------------------------
        NY = 235
        FormatString_fnt_Normal(e.Graphics, "จ/น", NX(1), NY, StringAlignment.Near)
        FormatString_fnt_Normal(e.Graphics, "      รายการ", NX(2), NY, StringAlignment.Near)
        FormatString_fnt_Normal(e.Graphics, "รวมราคา", NX(8), NY, StringAlignment.Far)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, NX(1), NY + 23, 285, NY + 23)

        NY = NY + 10

        ' Each item's line total is computed in SQL as quantity out times unit price.
        Dim dt As DataTable = executeSql("
            Select T1.BilS_ID, T1.BilS_Qty_Out, T2.P_Name,
            (T1.BilS_Qty_Out*T1.BilS_PriceS) as Total_BilS_PriceS
            from TB_BilS_in_Out T1 
            inner join TB_Product T2 ON T1.BilS_Prd_ID = T2.P_ID 
            where T1.BilS_ID = '" & Replace(Bil_ID, "'", "''") & "'")

        For i As Integer = 0 To dt.Rows.Count - 1 ' ************
            Dim qty As String = CDbl(dt.Rows(i)("BilS_Qty_Out")).ToString("#,##0")
            Dim product As String = dt.Rows(i)("P_Name").ToString
            Dim price As String = CDbl(dt.Rows(i)("Total_BilS_PriceS")).ToString("#,##0.00")

            ' แบ่งสินค้าเป็นบรรทัดตามจำนวนตัวอักษรที่กำหนด
            Dim productLines As New List(Of String)
            ' Product names are cut into 25-character pieces. For example, a 60-character name
            ' prints as lines of 25, 25 and 10 characters.
            Dim this_len As Integer = 25
            While product.Length > this_len
                productLines.Add(product.Substring(0, this_len))
                product = product.Substring(this_len)
            End While
            productLines.Add(product)

            ' Each item first advances 15 units; the quantity is drawn on the item's first line.
            NY = NY + 15 ' บรรทัดใหม่สำหรับจำนวน

            ' พิมพ์จำนวน
            FormatString_fnt_Normal(e.Graphics, qty, NX(1), NY, StringAlignment.Near)

            ' พิมพ์รายการสินค้า โดยแยกหลายบรรทัดหากยาวเกิน
            For Each line As String In productLines
                FormatString_fnt_Normal(e.Graphics, line, NX(2), NY, StringAlignment.Near)
                NY = NY + 15
            Next

            ' พิมพ์ราคาสินค้า (ตรงด้านขวา)
            FormatString_fnt_Normal(e.Graphics, price, NX(8), NY - 18, StringAlignment.Far)
        Next
        '========================================================================================================================================================================
        NY = NY + 10
        e.Graphics.DrawLine(System.Drawing.Pens.Black, NX(1), NY, 285, NY)
        NY = NY + 10
        FormatString_fnt_Normal(e.Graphics, "รวม", NX(6), NY, StringAlignment.Far)
        ' The subtotal, discount and net total come from the bill header (dt1), not from summing
        ' the printed items.
        FormatString_fnt_Normal(e.Graphics, "" & CDbl(dt1.Rows(0)("Bil_T_PriceS")).ToString("#,##0.00") & "", NX(8), NY, StringAlignment.Far)
        NY = NY + 20
        FormatString_fnt_Normal(e.Graphics, "ส่วนลด   ", NX(6), NY, StringAlignment.Far)
        FormatString_fnt_Normal(e.Graphics, "" & CDbl(dt1.Rows(0)("Bil_Discount")).ToString("#,##0.00") & "", NX(8), NY, StringAlignment.Far)
        NY = NY + 20
        FormatString_fnt_Normal(e.Graphics, "รวมสุทธิ", NX(6), NY, StringAlignment.Far)
        FormatString_total(e.Graphics, "" & CDbl(dt1.Rows(0)("Bil_T_PriceSNext_Vat")).ToString("#,##0.00") & "", NX(8), NY, StringAlignment.Far)
        NY = NY + 30
        FormatString_fnt_Normal(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", NX(4), NY, StringAlignment.Center)

    End Sub
    ''' <summary>
    ''' Releases one COM reference and then forces a collection. Exceptions from the release are
    ''' caught, so cleanup continues for the remaining objects.
    ''' </summary>
    Private Sub releaseObject(obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        ' The export runs only when the user confirms the save dialog.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub
    Private Sub Export_To_Excel()
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlWb As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlWs As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
            ' With no file name chosen, nothing is created and no Excel instance is started.
            If SaveFileDialog1.FileName = "" Then : Exit Sub : End If

            Cursor.Current = Cursors.WaitCursor

            ' Starts an Excel instance, adds a workbook and writes into its active sheet.
            xlApp = New Microsoft.Office.Interop.Excel.Application()
            xlApp.Workbooks.Add()
            xlWb = xlApp.ActiveWorkbook
            xlWs = xlWb.ActiveSheet
            Dim rowExcel As Integer = 1
            Dim colExcel As Integer = 1 'column 1 
            For column = 0 To ListView1.Columns.Count - 1
                ' Excel cells are 1-based: the header row is row 1 and column 1 holds ListView
                ' column 0.
                xlWs.Cells(1, colExcel) = ListView1.Columns(column).Text.ToString
                colExcel = colExcel + 1
            Next

            ' Every ListView row becomes row intI + 2, including the totals row. Only sub-items 0
            ' to 12 are written, so the cash, transfer and employee columns get headers but no
            ' data.
            For intI = 0 To ListView1.Items.Count - 1
                ' An error writing one row is swallowed, so the remaining rows are still exported.
                Try

                    xlWs.Cells(intI + 2, 1) = ListView1.Items(intI).Text.ToString
                    xlWs.Cells(intI + 2, 2) = ListView1.Items(intI).SubItems(1).Text
                    xlWs.Cells(intI + 2, 3) = ListView1.Items(intI).SubItems(2).Text
                    xlWs.Cells(intI + 2, 4) = ListView1.Items(intI).SubItems(3).Text
                    xlWs.Cells(intI + 2, 5) = ListView1.Items(intI).SubItems(4).Text
                    xlWs.Cells(intI + 2, 6) = ListView1.Items(intI).SubItems(5).Text
                    xlWs.Cells(intI + 2, 7) = ListView1.Items(intI).SubItems(6).Text
                    xlWs.Cells(intI + 2, 8) = ListView1.Items(intI).SubItems(7).Text
                    xlWs.Cells(intI + 2, 9) = ListView1.Items(intI).SubItems(8).Text
                    xlWs.Cells(intI + 2, 10) = ListView1.Items(intI).SubItems(9).Text
                    xlWs.Cells(intI + 2, 11) = ListView1.Items(intI).SubItems(10).Text
                    xlWs.Cells(intI + 2, 12) = ListView1.Items(intI).SubItems(11).Text
                    xlWs.Cells(intI + 2, 13) = ListView1.Items(intI).SubItems(12).Text
                Catch ex As Exception

                End Try
            Next


            xlWb.SaveAs(SaveFileDialog1.FileName)
            xlApp.Workbooks.Close()
            xlApp.Quit()

            ' The worksheet, workbook and application are released in that order after Quit.
            releaseObject(xlWs)
            releaseObject(xlWb)
            releaseObject(xlApp)

            Cursor.Current = Cursors.Default

            msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' On failure, Quit_Excel gets whatever objects were already created, some of which may
            ' still be Nothing, together with releaseObject for cleanup.
            Quit_Excel(xlApp, xlWb, xlWs, AddressOf releaseObject)
            msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


End Class
