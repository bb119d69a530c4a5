' Saves a sale bill for one shop and bill number as a single SQL transaction, and also sets up the
' sale form when it loads and generates bill numbers. SaveSaleAtomic takes two application locks,
' re-checks the bill and the daily transfer, and on edit releases the old serials and deletes the
' old detail lines. It then writes the header, one line per non-serial grid row and one line per
' serial in ListView2, refreshes the stock cache and commits. The form load reads the user's
' permission flags into Chk_11, Chk_12 and Chk_20, and the save depends on Chk_20.
' genarate_ID_Auto fills RowsID and Txt_Bil_ID, and the save needs both before it can insert a new
' header.
Imports System.Data.SqlClient

Partial Public Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after commit. Any failure rolls the transaction back, shows the message
    ''' and returns False, so the caller never sees a half-saved bill. When editing is True, the
    ''' bill must already exist and its detail lines are replaced. When it is False, the bill number
    ''' must still be unused.
    ''' </summary>
    Private Function SaveSaleAtomic(ByVal editing As Boolean) As Boolean
        ' saleSaving blocks a second save while one is running, and the outer Finally clears it
        ' again.
        If saleSaving OrElse Not ValidateSaleAudience() Then Return False
        saleSaving = True
        ' All form values are read once here, before the transaction starts, so every statement
        ' below uses the same shop, bill, date and audience.
        Dim sw = Stopwatch.StartNew(), audience = If(saleConsumer.Checked, "CONSUMER", "RESELLER"), shopId = Txt_Shop_ID.Text.Trim(), billId = Txt_Bil_ID.Text.Trim(), billDate = DateTimePicker1.Value.Date, user = Frm_main.Lbl_Username.Text : Cursor.Current = Cursors.WaitCursor
        Try
            ' The shop cycle scope is applied to the open connection before the Serializable
            ' transaction begins, so every statement in the transaction runs under that scope.
            Using connection As New SqlConnection(SaleConnectionText()) : connection.Open() : M_Shop_Cycle.ApplyShopCycleScope(connection, M_Shop_Cycle.ResolveCycleActor(connection), False) : Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                    Try
                        ' Two exclusive application locks are taken in a fixed order, first the
                        ' serial units lock and then the posting lock. Each waits up to 10 seconds
                        ' and is owned by the transaction, so commit or rollback releases it. A
                        ' negative return code throws error 51002, which ends in a rollback.
                        Using lock = SaleCommand(connection, transaction, "DECLARE @r INT; EXEC @r=sp_getapplock @Resource=N'ralsania.serial.units',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51002,N'มีผู้ใช้งานกำลังบันทึก Serial กรุณาลองใหม่',1; EXEC @r=sp_getapplock @Resource=N'ralsania.serial.posting',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51002,N'มีผู้ใช้งานกำลังบันทึกสต็อก กรุณาลองใหม่',1;") : lock.ExecuteNonQuery()
                        End Using
                        ' AndAlso binds tighter than OrElse, so an edit needs exactly one existing
                        ' header row and a new bill needs none. The UPDLOCK and HOLDLOCK hints
                        ' keep that answer true until commit.
                        Dim current = SaleTable(connection, transaction, "SELECT Bil_ID FROM TB_Bil_Sale WITH(UPDLOCK,HOLDLOCK) WHERE Bil_Shop_ID=@shop AND Bil_ID=@bill", "@shop", shopId, "@bill", billId) : If editing AndAlso current.Rows.Count <> 1 OrElse Not editing AndAlso current.Rows.Count <> 0 Then Throw New InvalidOperationException("ใบขายไม่พร้อมบันทึก หรือเลขบิลถูกใช้แล้ว กรุณาเปิดข้อมูลใหม่")
                        ' Any transfer row for this shop whose sale date falls in [billDate,
                        ' billDate+1 day) and is not cancelled blocks the save. This repeats the
                        ' load-time check at commit time.
                        Dim transferred = SaleTable(connection, transaction, "SELECT Trf_Status FROM TB_Transfer_Money WHERE Trf_Shop_ID=@shop AND Trf_Date_Sale>=@date AND Trf_Date_Sale<DATEADD(DAY,1,@date) AND ISNULL(Trf_Status,N'')<>N'ยกเลิกส่งยอด'", "@shop", shopId, "@date", billDate) : If transferred.Rows.Count > 0 Then Throw New InvalidOperationException("วันที่ขายนี้โอนยอดประจำวันแล้ว ไม่สามารถบันทึกได้")
                        ' Collects the product codes in the grid. The edit branch adds the codes
                        ' of the old lines too, so products taken off the bill still get their
                        ' stock cache refreshed.
                        Dim refreshProducts As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) : For Each row As DataGridViewRow In DataGridView1.Rows : If Not row.IsNewRow AndAlso row.Cells(2).Value IsNot Nothing Then refreshProducts.Add(row.Cells(2).Value.ToString())
                        Next
                        ' Builds an XML list of serial and product pairs. It is only passed to the
                        ' warranty edit check, and the serials set rejects duplicates
                        ' case-insensitively.
                        Dim lines As New XElement("lines"), serials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) : For Each item As ListViewItem In ListView2.Items : Dim serial = item.SubItems(3).Text.Trim(), product = item.SubItems(1).Text.Trim()
                            If serial = "" OrElse Not serials.Add(serial) Then Throw New InvalidOperationException("Serial ว่างหรือซ้ำในใบขาย")
                            ' Each serial's product must appear in column 2 of some grid row,
                            ' otherwise the serial would be sold with no matching sale line.
                            If Not DataGridView1.Rows.Cast(Of DataGridViewRow)().Any(Function(row) row.Cells(2).Value?.ToString() = product) Then Throw New InvalidOperationException("Serial ไม่มีรหัสสินค้าในรายการขาย: " & serial)
                            lines.Add(New XElement("line", New XAttribute("serial", serial), New XAttribute("product", product)))
                        Next
                        If editing Then
                            ' Edits are only allowed once the serial document guard accepts this
                            ' SALE bill. The stored procedure check below runs only when warranty
                            ' features are on for this database.
                            M_Serial_Document_Guard.AssertSerialDocumentEditable("SALE", shopId, billId, connection, transaction)
                            If M_Stock_Read.WarrantyFeaturesEnabled(connection.Database) Then
                                Using guard = SaleCommand(connection, transaction, "EXEC dbo.sp_AW_Assert_Legacy_Sale_Edit @shop,@bill,@audience,@date,@lines", "@shop", shopId, "@bill", billId, "@audience", audience, "@date", billDate, "@lines", lines.ToString()) : guard.ExecuteNonQuery() : End Using
                            End If
                            ' Each previous serial line has its serial moved from the sold status
                            ' back to the received status, and exactly one row must change. Lines
                            ' with "-" as the serial are non-serial quantities and are skipped.
                            ' After that, every old detail line is deleted so that the inserts
                            ' below fully replace them.
                            Dim previous = SaleTable(connection, transaction, "SELECT BilS_Prd_ID,BilS_SN FROM TB_BilS_in_Out WITH(UPDLOCK,HOLDLOCK) WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill", "@shop", shopId, "@bill", billId) : For Each row As DataRow In previous.Rows
                                refreshProducts.Add(Convert.ToString(row("BilS_Prd_ID"))) : If row("BilS_SN").ToString() = "-" Then Continue For
                                Using release = SaleCommand(connection, transaction, "UPDATE TB_Product_SN SET PSN_Status=N'รับเข้า' WHERE PSN_SN=@sn AND PSN_P_ID=@product AND PSN_Shop_ID=@shop AND PSN_Status=N'ขาย'", "@sn", row("BilS_SN"), "@product", row("BilS_Prd_ID"), "@shop", shopId) : If release.ExecuteNonQuery() <> 1 Then Throw New InvalidOperationException("Serial เดิมไม่อยู่ในสถานะขายของสาขานี้ กรุณาตรวจสอบก่อนแก้บิล")
                                End Using
                            Next : Using deleteSale = SaleCommand(connection, transaction, "DELETE FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill", "@shop", shopId, "@bill", billId) : deleteSale.ExecuteNonQuery() : End Using : End If
                        Dim headerColumns = "Bil_Date,Bil_DL_ID,Bil_EM1,Bil_EM2,Bil_Remark,Bil_Status,Bil_Vat_Type,Bil_T_Qty,Bil_T_PriceS,Bil_Discount,Bil_T_PriceSNext,Bil_T_PriceSExvat,Bil_Vat,Bil_T_PriceSNext_Vat,Bil_Discount_Bil,Bil_Pay_Type".Split(","c), values() As Object = {billDate, Txt_DL_ID.Text, Txt_EM_1.Text, Txt_EM_2.Text, Txt_Remark.Text, "ขาย", Txt_Vat_Type.Text, CDbl(Txt_Total_Qty.Text), CDbl(Txt_Total_Price.Text), CDbl(Txt_Total_Discount.Text), CDbl(Txt_Total_PriceNext.Text), CDbl(Txt_Total_Ex_Vat.Text), CDbl(Txt_Vat.Text), CDbl(Txt_Total_Next_vat.Text), CDbl(Txt_Discount_Bil.Text), If(Frm_get_money.Radio_Cash.Checked, "เงินสด", "เงินโอน")}, headerSql = If(editing, "UPDATE TB_Bil_Sale SET " & String.Join(",", headerColumns.Select(Function(f) f & "=@" & f)) & " WHERE Bil_Shop_ID=@shop AND Bil_ID=@bill", "INSERT TB_Bil_Sale(RowsID,Bil_Shop_ID,Bil_ID," & String.Join(",", headerColumns) & ") VALUES(@row,@shop,@bill," & String.Join(",", headerColumns.Select(Function(f) "@" & f)) & ")")
                        ' @row, @shop and @bill are always supplied, and the per-column parameters
                        ' are added in the loop. The header statement must affect exactly one row.
                        Using header = SaleCommand(connection, transaction, headerSql, "@row", RowsID, "@shop", shopId, "@bill", billId) : For i = 0 To headerColumns.Length - 1 : header.Parameters.AddWithValue("@" & headerColumns(i), values(i)) : Next : If header.ExecuteNonQuery() <> 1 Then Throw New InvalidOperationException("บันทึกหัวใบขายไม่สำเร็จ")
                        End Using
                        ' Rows that are new or have an empty product cell add no sale line.
                        For Each row As DataGridViewRow In DataGridView1.Rows : If row.IsNewRow OrElse row.Cells(2).Value Is Nothing Then Continue For
                            ' Only an active product can be sold. Its type decides between the
                            ' serial path and the quantity path, and its cost price is copied onto
                            ' the line.
                            Dim product = row.Cells(2).Value.ToString() : Dim detail = SaleTable(connection, transaction, "SELECT P_Type,P_PriceC FROM TB_Product WITH(UPDLOCK,HOLDLOCK) WHERE P_ID=@product AND P_ON_OFF=N'เปิดใช้งาน'", "@product", product)
                            If detail.Rows.Count <> 1 Then Throw New InvalidOperationException("รหัสสินค้าไม่พร้อมขาย: " & product)
                            Dim requestedQty = CDbl(row.Cells(4).Value)
                            If detail.Rows(0)("P_Type").ToString() = "สต็อกซีเรียลนัมเบอร์" Then
                                Dim serialQty = ListView2.Items.Cast(Of ListViewItem)().Count(Function(item) item.SubItems(1).Text.Trim() = product) : If requestedQty <> serialQty Then Throw New InvalidOperationException("จำนวน Serial ไม่ตรงกับจำนวนขาย: " & product)
                                AssertSerialSaleStock(connection, transaction, product, requestedQty, shopId, billId, editing)
                            Else
                                If requestedQty <= 0 Then Throw New InvalidOperationException("จำนวนขายต้องมากกว่าศูนย์: " & product)
                                ' Within the single-line If, all the statements after Then run
                                ' only for stocked products when Chk_20 is not "1". The available
                                ' amount is the net in minus out, less quantities on pending
                                ' transfers and, when warranty is on, less quantities sent for
                                ' claim. For example, stock 10, transfers 3 and claims 2 leave 5,
                                ' so a request for 6 throws.
                                Dim notStock = detail.Rows(0)("P_Type").ToString() = "ไม่เก็บสต็อก" : If Not notStock AndAlso Chk_20 <> "1" Then Dim stock = SaleTable(connection, transaction, "SELECT COALESCE(SUM(COALESCE(BilS_Qty_in,0)-COALESCE(BilS_Qty_Out,0)),0) AS Qty FROM TB_BilS_in_Out WITH(UPDLOCK,HOLDLOCK) WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@product", "@shop", shopId, "@product", product), claimReserve = If(M_Stock_Read.WarrantyFeaturesEnabled(connection.Database), " + (SELECT COALESCE(SUM(BilS_Qty),0) FROM TB_Bil_Claim_head_sub WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@product AND BilS_Status=N'ส่งเคลม')", ""), reserved = SaleTable(connection, transaction, "SELECT (SELECT COALESCE(SUM(d.BilS_Qty),0) FROM TB_Bil_Tranfer h JOIN TB_Bil_Tranfer_Sub d ON d.BilS_ID=h.Bil_ID AND d.BilS_Shop_ID1=h.Bil_Shop_ID1 WHERE h.Bil_Shop_ID1=@shop AND h.Bil_Status=N'โอนสินค้า' AND d.BilS_Prd_ID=@product)" & claimReserve & " AS Qty", "@shop", shopId, "@product", product) : If CDbl(stock.Rows(0)("Qty")) - CDbl(reserved.Rows(0)("Qty")) < requestedQty Then Throw New InvalidOperationException("สต็อกไม่พอสำหรับขาย หลังหักสินค้าที่พักไว้: " & product)
                                ' Stores the net unit price as unitPrice minus discount, for
                                ' example 100 - 10 = 90. A non-stock item gets both an in and an
                                ' out of requestedQty, so its stock balance stays unchanged.
                                Dim unitPrice = CDbl(row.Cells(6).Value), discount = CDbl(row.Cells(9).Value) : Using insertSale = SaleCommand(connection, transaction, "INSERT TB_BilS_in_Out(BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_PriceC,BilS_PriceS,BilS_Qty_in,BilS_Qty_Out,BilS_PriceS_Unit,BilS_Dis_Per,BilS_Dis_Bath) VALUES(@shop,@bill,@product,N'-',@cost,@price,@qin,@qty,@unitPrice,@discountPercent,@discount)", "@shop", shopId, "@bill", billId, "@product", product, "@cost", detail.Rows(0)("P_PriceC"), "@price", unitPrice - discount, "@qin", If(notStock, requestedQty, 0), "@qty", requestedQty, "@unitPrice", unitPrice, "@discountPercent", CDbl(row.Cells(8).Value), "@discount", discount) : insertSale.ExecuteNonQuery() : End Using : End If
                        Next
                        ' A serial can only be sold if it is in the received status at this shop
                        ' and belongs to an active serial-type product. The locking hints hold
                        ' that row until commit.
                        For Each item As ListViewItem In ListView2.Items : Dim product = item.SubItems(1).Text, serial = item.SubItems(3).Text, priceS = CDbl(item.SubItems(4).Text), detail = SaleTable(connection, transaction, "SELECT p.P_PriceC FROM TB_Product_SN sn WITH(UPDLOCK,HOLDLOCK) JOIN TB_Product p WITH(UPDLOCK,HOLDLOCK) ON p.P_ID=sn.PSN_P_ID WHERE sn.PSN_SN=@sn AND sn.PSN_P_ID=@product AND sn.PSN_Shop_ID=@shop AND sn.PSN_Status=N'รับเข้า' AND p.P_Type=N'สต็อกซีเรียลนัมเบอร์' AND p.P_ON_OFF=N'เปิดใช้งาน'", "@sn", serial, "@product", product, "@shop", shopId)
                            If detail.Rows.Count <> 1 Then Throw New InvalidOperationException("Serial ไม่พร้อมขายหรือไม่ได้อยู่สาขานี้: " & serial)
                            ' A serial sold at a price of zero or less is recorded with a cost of
                            ' 0. Otherwise it takes the product's cost price.
                            Using insertSerial = SaleCommand(connection, transaction, "INSERT TB_BilS_in_Out(BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_PriceC,BilS_PriceS,BilS_Qty_in,BilS_Qty_Out) VALUES(@shop,@bill,@product,@sn,@cost,@price,0,1)", "@shop", shopId, "@bill", billId, "@product", product, "@sn", serial, "@cost", If(priceS <= 0, 0, detail.Rows(0)("P_PriceC")), "@price", priceS) : insertSerial.ExecuteNonQuery() : End Using
                            ' The conditional update must hit exactly one row, so a serial sold by
                            ' someone else since the check above throws instead of being sold
                            ' twice.
                            Using markSold = SaleCommand(connection, transaction, "UPDATE TB_Product_SN SET PSN_Status=N'ขาย' WHERE PSN_SN=@sn AND PSN_P_ID=@product AND PSN_Shop_ID=@shop AND PSN_Status=N'รับเข้า'", "@sn", serial, "@product", product, "@shop", shopId) : If markSold.ExecuteNonQuery() <> 1 Then Throw New InvalidOperationException("Serial ถูกขายไปแล้ว: " & serial)
                            End Using
                        Next
                        ' Clears the AW_Edit_Shop and AW_Edit_Bill session context keys inside the
                        ' transaction, then refreshes the stock cache for every collected product
                        ' before committing.
                        Using resetContext = SaleCommand(connection, transaction, "EXEC sys.sp_set_session_context @key=N'AW_Edit_Shop',@value=NULL; EXEC sys.sp_set_session_context @key=N'AW_Edit_Bill',@value=NULL;") : resetContext.ExecuteNonQuery()
                        End Using : M_Stock_Read.RefreshSaleStockCache(connection, transaction, shopId, refreshProducts) : transaction.Commit() : Return True
                    Catch ex As Exception
                        ' Any error from the rollback itself is swallowed so that the original
                        ' exception is the one rethrown to the outer handler.
                        Try
                            transaction.Rollback()
                        Catch
                        End Try
                        Throw
                    Finally
                        Try
                            ' Runs after the commit or rollback, outside any transaction, to clear
                            ' the same session keys again on this connection. If that fails, the
                            ' pool is cleared so that pooled connections are not reused.
                            Using fallback = New SqlCommand("EXEC sys.sp_set_session_context @key=N'AW_Edit_Shop',@value=NULL; EXEC sys.sp_set_session_context @key=N'AW_Edit_Bill',@value=NULL;", connection) : fallback.ExecuteNonQuery()
                            End Using
                        Catch : SqlConnection.ClearPool(connection)
                        End Try
                    End Try
                End Using
            End Using
        Catch ex As Exception : M_cd.msg_confirm("บันทึกขายไม่สำเร็จ ข้อมูลขายและสต็อกไม่ได้ยืนยัน: " & ex.Message, "แจ้งเตือน") : Return False
        Finally : M_Stock_Read.LogPerformance("sale.save", sw.ElapsedMilliseconds, "OK") : saleSaving = False : Cursor.Current = Cursors.Default
        End Try
    End Function
    ''' <summary>
    ''' Takes the user row (Rows(0) must exist) and keeps its permission flags in the form fields
    ''' used by the rest of the form.
    ''' </summary>
    Private Sub frm_Bil_Sale_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        'ตรวจสอบ auth Shop ID'
        'Check_Auth//
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim Data_ As DataTable = M_cd.cmd_excuteTeDataTable
        Chk_11 = Data_.Rows(0)("Chk_11").ToString
        Chk_12 = Data_.Rows(0)("Chk_12").ToString
        Chk_16 = Data_.Rows(0)("Chk_16").ToString
        Chk_20 = Data_.Rows(0)("Chk_20").ToString
        If Chk_12 = "1" Then
            ' Chk_12 equal to "1" is what lets the user change the shop.
            Txt_Shop_ID.Enabled = True
        Else
            Txt_Shop_ID.Enabled = False
        End If

        'Check_Auth//เปิดช่องใส่สลิป
        If Chk_11 = "1" Then
            ' Chk_11 controls the two employee boxes here and the remark box below.
            Txt_EM_1.Enabled = True
            Txt_EM_2.Enabled = True
        Else
            Txt_EM_1.Enabled = False
            Txt_EM_2.Enabled = False
        End If

        'ตรวจสอบว่าวันนี้มีการ ส่งยอดแล้วหรือยัง ?
        'พอมีการส่งยอดแล้ว
        M_cd.Sql = "select FORMAT(Trf_Date_Sale,'dd MMM yy','TH')as Trf_Date_SaleTH,Trf_Status from TB_Transfer_Money Where ISNULL(Trf_Status,N'')<>N'ยกเลิกส่งยอด' AND Trf_Date_Sale='" & M_gn.GetdateStart(Me.DateTimePicker1.Value) & "' AND Trf_Shop_ID='" & Me.Txt_Shop_ID.Text.Replace("'", "''") & "'"
        Dim Data_TR As DataTable = M_cd.cmd_excuteTeDataTable
        If Data_TR.Rows.Count > 0 Then
            btn_Save.Enabled = False
            lbl_alert.Visible = True
            lbl_alert.Text = "** " & Data_TR.Rows(0)("Trf_Date_SaleTH").ToString & " โอนยอดประจำวันแล้ว ไม่สามารถดำเนินการได้ ! **"
        Else
            btn_Save.Enabled = True
            lbl_alert.Visible = False
        End If

        'ตั้งค่าหมายเหตุเริ่มต้น
        M_cd.Sql = "select remark_bil_sale, Notification_bil_sale from tb_Setting"
        Dim Data_Setting As DataTable = M_cd.cmd_excuteTeDataTable
        ' The default remark and the notification text come from the first row of tb_Setting. The
        ' notification label only shows when that text is not blank.
        Me.Txt_Remark.Text = Data_Setting.Rows(0)("remark_bil_sale").ToString
        If Chk_11 = "1" Then
            Txt_Remark.Enabled = True
        Else
            Txt_Remark.Enabled = False
        End If
        'ป้ายข้อความ - lbl_Notification.
        lbl_Notification_bil_sale.Visible = False
        Dim strNoti As String = Data_Setting.Rows(0)("Notification_bil_sale").ToString
        If Not String.IsNullOrWhiteSpace(strNoti) Then
            lbl_Notification_bil_sale.Visible = True
            lbl_Notification_bil_sale.Text = strNoti
        End If

        'dataGridformstyle
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 30
            .Columns(1).Width = 30
            .Columns(2).Width = 100

        End With
    End Sub


#Region "Gen_ID Auto"
    ''' <summary>
    ''' Changing the shop, or pressing the bill box button, generates a fresh bill number.
    ''' </summary>
    Private Sub Txt_Shop_ID_EditValueChanged(sender As Object, e As EventArgs) Handles Txt_Shop_ID.EditValueChanged
        genarate_ID_Auto()
    End Sub
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        'Gen ID Auto.
        Try
            If Me.Txt_Shop_ID.Text = "" Then Exit Sub
            ' When cycle numbering is ready, the next number is MaxID + 1, or 1 when MaxID is
            ' null. For example, shop "S01" with MaxID 41 gets RowsID 42 and "S01-IV0000042", and
            ' the method exits before the fallback path below.
            If M_Shop_Cycle.CycleNumberingReady() Then Dim allocation As DataTable = M_Shop_Cycle.CycleNumberMax("SALE", Me.Txt_Shop_ID.Text) : RowsID = If(allocation.Rows(0).IsNull("MaxID"), 1, Convert.ToInt32(allocation.Rows(0)("MaxID")) + 1) : Me.Txt_Bil_ID.Text = Me.Txt_Shop_ID.Text & "-IV" & Convert.ToInt32(RowsID).ToString("0000000") : Exit Sub
        Catch ex As Exception
            ' Only errors from the cycle numbering path land here, and they stop the method
            ' without trying the fallback.
            M_cd.msg_error("สร้างเลขเอกสารไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' The fallback numbers bills from the count and maximum RowsID in TB_Bil_Sale for the
        ' shop, padded to seven digits.
        If Me.Txt_Shop_ID.Text <> "" Then
            Try
                M_cd.Sql = "select count(RowsID) from TB_Bil_Sale Where Bil_Shop_ID='" & Me.Txt_Shop_ID.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_Sale Where Bil_Shop_ID='" & Me.Txt_Shop_ID.Text.Replace("'", "''") & "'"
                    Dim d_r As DataTable = M_cd.cmd_excuteTeDataTable
                    RowsID = d_r.Rows(0)("Maxid") + 1
                    Me.Txt_Bil_ID.Text = Me.Txt_Shop_ID.Text & "-IV" & RowsID.ToString.PadLeft(7, "0"c)
                Else
                    ' A shop with no bills yet starts at RowsID 1 and "-IV0000001".
                    RowsID = 1
                    M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim d_r As DataTable = M_cd.cmd_excuteTeDataTable
                    Me.Txt_Bil_ID.Text = Me.Txt_Shop_ID.Text & "-IV" & "0000001"
                End If
            Catch ex As Exception
                M_cd.msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
        End If
    End Sub
#End Region

End Class
