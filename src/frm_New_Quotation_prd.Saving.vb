' Saves a stock issue from the form: a tb_Quotation header marked "เบิกสินค้า", its lines in
' tb_Quotation_Detail and the serial numbers issued with it. Btn_Save_Click validates the form,
' checks that the database can be reached, begins tran, has Cus_Stock_Produck deduct stock and
' record serials, writes the header and lines, then commits, refreshes the issue list, shows a
' print preview and resets the form. All steps share the Sql and cmd variables and tran, and
' CreateCommand and the directly built commands pick Cn or Cn2 by the same setting. Order matters:
' Insert_into_tb_Quotation_Detail runs on whatever command ran before it, and Insert_Prd_Qty_After
' reads stock that the deduction has already lowered.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Partial Public Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The transaction a save runs in, from the first stock deduction to the last line.
    ''' CreateCommand and the commands the save builds directly join it, so a failure that closes
    ''' the connection rolls back the whole issue.
    ''' </summary>
    Private tran As SqlTransaction

    '=== บันทึกข้อมูล Finish The Job ====
    Private Sub Btn_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Save.Click
        M_gn.PlaySoundEffect_Click()
        ' The checks run in order, and only the first one that fails is reported and focused. The
        ' save then ends before any connection is opened or any row is touched.
        If txt_Qt_ID.Text = "" Then
            Module_database.msg_error("กรุณา ใส่ข้อมูล Quotation_ID !", "ผิดพลาด")
            txt_Qt_ID.Focus()
        ElseIf txt_Cus_ID.Text = "" Then
            Module_database.msg_error("กรุณา ใส่ข้อมูล ลูกค้า !", "ผิดพลาด")
            txt_Cus_ID.Focus()
        ElseIf Combo_Detail.Text = "" Then
            Module_database.msg_error("กรุณา ใส่เหตุผลในการเบิกสินค้า !", "ผิดพลาด")
            Combo_Detail.Focus()
        ElseIf Combo_Detail.Text = "-" Then
            Module_database.msg_error("กรุณา ใส่เหตุผลในการเบิกสินค้า !", "ผิดพลาด")
            Combo_Detail.Focus()
        ElseIf ListView1.Items.Count <= 0 Then
            ' An empty item list gets a message but nothing is focused, because there is no field
            ' to go back to.
            Module_database.msg_error("กรุณา ใส่รายการสินค้าที่จะเบิก !", "ผิดพลาด")
        Else
            ' Answering No leaves before the connection check, so nothing is opened or written.
            If Module_database.confirm("ระบบจะทำการตัดสต็อกสินค้า คุณต้องการดำเนินการ เบิกสินค้า ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            '
            'ตรวจสอบเปิด Connect ฐานข้อมูล
            Try
                ' This connection exists only to prove the database can be reached. It is disposed
                ' at once, and the save itself runs on Cn or Cn2 through connect().
                Cursor.Current = Cursors.WaitCursor
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    ' An empty switch setting means a LocalDB instance with the file at CN_Parth
                    ' attached. Any other value uses the server, catalog and login stored in the
                    ' settings.
                    Dim db0 As New SqlConnection("Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & My.Settings.CN_Parth & ";Integrated Security=True;Connect Timeout=30")
                    If db0.State = ConnectionState.Closed Then db0.Open()
                    db0.Dispose()
                Else
                    Dim db As New SqlConnection("Data Source=" & My.Settings.ServerName_Cn_Control & ";Initial Catalog=" & My.Settings.Databass_Cn_Control & ";user id=" & My.Settings.UserName_Cn_Control & ";password=" & My.Settings.Password_Cn_Control)
                    If db.State = ConnectionState.Closed Then db.Open()
                    db.Dispose()
                End If

            Catch ex As Exception
                ' If the connection cannot be opened, the cursor is restored and the exception
                ' text is shown, and the save stops before any transaction exists.
                Cursor.Current = Cursors.Default
                msg_error("ไม่สามารถเชื่อมต่อข้อมูลได้ กรุณาตรวจสอบที่อยู่ฐานข้อมูล ! =>" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
            '

            Sql = "select count (*) from tb_Quotation where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID"
            ' connect() runs before BeginTransaction so that tran is begun on the same connection
            ' that CreateCommand and the direct commands pick by the switch setting.
            connect()
            tran = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2).BeginTransaction()
            ' The existence check joins tran through CreateCommand, because a command on a
            ' connection with an open transaction must be enlisted in it.
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
            ' An existing issue ID means this is an update. Stock is deducted in both branches
            ' before the header and lines are written, because the line insert reads the remaining
            ' stock afterwards. A deduction that fails stops the save with nothing written.
            If CInt(cmd.ExecuteScalar()) > 0 Then
                If Not Cus_Stock_Produck() Then Exit Sub
                ' In the update branch the header is rewritten in place, and every old line is
                ' deleted before the current ListView lines are inserted. The stored lines
                ' therefore always match the list as it stands.
                Update_tb_Quotation()
                '===ลบรายการ ใน tb_Quotation_Detail======
                Call Delete_tb_Quotation_Detail()
                ' At this point cmd is the command that Delete_tb_Quotation_Detail built, so the
                ' line inserts run on its connection and transaction.
                Call Insert_into_tb_Quotation_Detail()
            Else
                If Not Cus_Stock_Produck() Then Exit Sub
                '=== บันทึก Main 
                Call Insert_into_tb_Quotation()
                '=== บันทึกรายการสนค้า-บริการ 
                Call Insert_into_tb_Quotation_Detail()
            End If
            ' Commit is reached whenever no Exit Sub was taken. The header insert or update shows
            ' a message on zero rows but returns normally, so the commit still follows.
            tran.Commit()

            ' The issue list on Frm_Quotation is refreshed only after the commit, so it shows the
            ' saved rows.
            Frm_Quotation.Search_Data()
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

            '=== Print  
            Print_Preview()


            ' After the preview closes, the form is emptied, the totals are recalculated on the
            ' empty list and a new ID is generated for the next issue.
            Clear_texbox()
            ListView1.Items.Clear()
            Call Call_Total()
            genarate_ID()
        End If
    End Sub
    '=============== Stock Prduck ลดสต็อกสินค้า==============
    Friend Function Cus_Stock_Produck() As Boolean
        '1***===ตัดสินค้าปกติก่อน
        For r = 0 To ListView1.Items.Count - 1
            ' First pass: every listed line is deducted from its own product, and connect() is
            ' called on each iteration.
            connect()
            ' Column 1 of a line holds the product ID and column 4 holds the quantity issued.
            Dim prd_id As String = ListView1.Items(r).SubItems(1).Text
            '2=== select ค่าบริการ
            Sql = "select Prd_Srv from tb_Product where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", prd_id)
            ' A non-zero Prd_Srv marks a service item. If no product row matches, ExecuteScalar
            ' returns Nothing and CDbl turns it into 0, so the deduction update runs, hits zero
            ' rows and takes the failure path below.
            Dim Prd_Srv As Double = CDbl(cmd.ExecuteScalar())
            ' For a stock item with Prd_Qty 10 and a line quantity of 3, Prd_Qty becomes 7. A
            ' service item is set to 1 instead of being reduced.
            If Prd_Srv = 0 Then
                '=== ตัดสต็อก กรณีที่ไม่ใช่ สินค้าบริการ ตัดสต็อก
                Sql = "update tb_product set Prd_Qty-=@Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            Else
                '=== กรณีเป็นสินค้าบริการ 
                Sql = "update tb_product set Prd_Qty=1 where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            End If
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Transaction = tran
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", prd_id)
            ' Only the deduction statement has @Qty, so the service statement gets no Qty
            ' parameter.
            If Prd_Srv = 0 Then cmd.Parameters.AddWithValue("Qty", CDbl(ListView1.Items(r).SubItems(4).Text))
            ' Zero rows means no product matched. Closing the connection rolls back the lines
            ' already deducted, and False skips the remaining lines, the bundle components, the
            ' serial numbers and the caller's save.
            If cmd.ExecuteNonQuery = 0 Then
                CloseConnect()
                msg_error("Update_Cus_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                Return False
            End If
        Next
        '===ตัดสินค้าปกติก่อน
        '2***ตรวจสอบรายการสินค้าที่เป็น Pk
        For r = 0 To ListView1.Items.Count - 1
            ' Second pass: a product with prd_Link = 1 is a bundle, and its components in
            ' tb_Product_Link are deducted as well.
            connect()
            Dim prd_id As String = ListView1.Items(r).SubItems(1).Text
            Dim PK_Qty = CDbl(ListView1.Items(r).SubItems(4).Text)
            '2=== เช็ค Prd_Srv  สินค้าบริการ ถ้ามีค่า ไม่เท่ากับ 0 คือไม่ตัดสต็อก
            Sql = "select prd_srv,prd_Link from tb_Product where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", prd_id)
            Dim dt As DataTable = FillTable(cmd)
            ' Both values are read from the first returned row and converted through their text.
            Dim Prd_Srv As Double = CDbl(dt.Rows(0)("prd_srv").ToString())
            Dim Prd_Link As Double = CDbl(dt.Rows(0)("prd_Link").ToString())
            ' For a Double, Nothing equals 0, so this is the same non-service test as in the first
            ' pass.
            If Prd_Srv = Nothing Then
                '=== ตัดสต็อก กรณีที่ไม่ใช่ สินค้าบริการ ตัดสต็อก
                If Prd_Link = 1 Then
                    Sql = "select * from tb_Product_Link where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
                    cmd = CreateCommand(Sql)
                    cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    cmd.Parameters.AddWithValue("Prd_ID", prd_id)
                    ' The component rows are loaded into the grid and read by position: cell 1 is
                    ' the component product ID and cell 4 is the quantity per bundle.
                    Me.DataGridView1_StockPak.DataSource = FillTable(cmd)
                    For t = 0 To DataGridView1_StockPak.Rows.Count - 1
                        Dim Link_ID As String = CStr(DataGridView1_StockPak.Rows(t).Cells(1).Value)
                        Dim Prd_Qty = CDbl(DataGridView1_StockPak.Rows(t).Cells(4).Value)
                        ' A component quantity of 2 on a bundle line of 3 deducts 6 from that
                        ' component.
                        Dim sumall As Double = Prd_Qty * PK_Qty
                        Sql = "update tb_product set Prd_Qty-=@Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlCommand(Sql, Cn2)
                        End If
                        cmd.Transaction = tran
                        cmd.Parameters.AddWithValue("Qty", sumall)
                        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                        cmd.Parameters.AddWithValue("Prd_ID", Link_ID)
                        ' The row count is not acted on, so a component that matches no product
                        ' leaves the save running.
                        If cmd.ExecuteNonQuery = 0 Then
                        End If
                    Next
                End If
            End If


        Next
        '=== 3*******ตัดสต็อกสินค้า SN ด้วย==========
        '===========================loop insert ข้อมูล==========================
        For g = 0 To ListView5_SN.Items.Count - 1
            ' Third pass: for each serial, column 1 holds the product ID, column 2 the name and
            ' column 3 the serial. The date is the picker value passed through GetdateStart and
            ' stored as text.
            Dim Prd_ID = ListView5_SN.Items(g).SubItems(1).Text
            Dim Prd_Name = ListView5_SN.Items(g).SubItems(2).Text
            Dim Prd_SN = ListView5_SN.Items(g).SubItems(3).Text
            Dim Date_Start As String = CStr(GetdateStart(DateTimePicker1.Value))
            Dim Shop_ID = Frm_main.StatusLbl_Shop_ID.Text

            ' The lookup is by shop and serial only, so it finds a row under any issue ID,
            ' including this one on a re-save.
            Sql = "select count (*) from tb_Quotation_Prd_Serieal where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN"
            connect()
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Shop_ID)
            cmd.Parameters.AddWithValue("Prd_SN", Prd_SN)
            ' If the serial is already recorded for this shop under any issue, that row is deleted
            ' first. Every listed serial is then inserted.
            If CInt(cmd.ExecuteScalar()) > 0 Then
                'ลบก่อน
                Sql = "delete from tb_Quotation_Prd_Serieal where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN"
                cmd = CreateCommand(Sql)
                cmd.Parameters.AddWithValue("Shop_ID", Shop_ID)
                cmd.Parameters.AddWithValue("Prd_SN", Prd_SN)
                If cmd.ExecuteNonQuery() = 0 Then
                End If
            End If
                ' The insert joins tran, and a failed insert stops the save the same way a failed
                ' stock deduction does.
                Sql = "insert into tb_Quotation_Prd_Serieal (QT_ID,Prd_ID,prd_Name,Prd_SN,FT_Date,Shop_ID) values (@QT_ID,@Prd_ID,@prd_Name,@Prd_SN,@FT_Date,@Shop_ID)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("QT_ID", txt_Qt_ID.Text)
                cmd.Parameters.AddWithValue("Prd_ID", Prd_ID)
                cmd.Parameters.AddWithValue("prd_Name", Prd_Name)
                cmd.Parameters.AddWithValue("Prd_SN", Prd_SN)
                cmd.Parameters.AddWithValue("FT_Date", Date_Start)
                cmd.Parameters.AddWithValue("Shop_ID", Shop_ID)
                If cmd.ExecuteNonQuery = 0 Then
                    CloseConnect()
                    msg_error("ไม่สามารถบันทึกรายการได้ tb_Quotation_Prd_Serieal !", "ผิดพลาด")
                    Return False
                End If
        Next
        '==========================================================================
        '=== update ข้อมูล เบิกสินค้า
        For u = 0 To ListView5_SN.Items.Count - 1
            ' Fourth pass: the status is set in tb_Product_Serieal for the same serials. The row
            ' count is not acted on, so an unknown serial is passed over.
            Sql = "Update tb_Product_Serieal Set Prd_SN_Status=@Prd_SN_Status where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Transaction = tran
            cmd.Parameters.Clear()
            ' Every listed serial gets this status.
            ' The value is stored exactly as spelled.
            cmd.Parameters.AddWithValue("Prd_SN_Status", "ORTHER")
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_SN", ListView5_SN.Items(u).SubItems(3).Text)
            If cmd.ExecuteNonQuery = 0 Then
            End If
        Next
        '= ลบรายการ tb_Quotation_Prd_SN  ของเดิม
        Try
            ' Rows in tb_Quotation_Prd_SN for this issue ID are removed. Zero rows and any
            ' exception are ignored, so this step never turns the result to False.
            Sql = "delete from tb_Quotation_Prd_SN where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID"
            connect()
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
            If cmd.ExecuteNonQuery() = 0 Then
            Else
            End If
        Catch ex As Exception
        End Try
        ' True means no product deduction and no serial insert reported zero rows.
        Return True
    End Function

    '===== บันทึกรายการ ใหม่========
    Private Sub Insert_into_tb_Quotation()
        ' The insert has no column list, so the values must follow the table's column order. The
        ' totals go in as the text of their boxes, and Cus_Credit goes in as a Boolean.
        Sql = "insert into tb_Quotation values(@Qt_Date,@Qt_ID,@Cus_ID,@Cus_Name,@Qt_Qty,@Qt_Total_Sale,@Qt_Discount,@Qt_Status,@Cus_Credit,@Qt_Detail,@Shop_ID)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Qt_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name", txt_Cus_Name.Text)
        cmd.Parameters.AddWithValue("Qt_Qty", txt_Total_Qty.Text)
        cmd.Parameters.AddWithValue("Qt_Total_Sale", Txt_Total_Price.Text)
        cmd.Parameters.AddWithValue("Qt_Discount", Txt_Total_DiscountNex.Text)
        cmd.Parameters.AddWithValue("Qt_Status", "เบิกสินค้า")
        cmd.Parameters.AddWithValue("Cus_Credit", Chk_Credit.Checked)
        cmd.Parameters.AddWithValue("Qt_Detail", Combo_Detail.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' Zero rows shows a message but does not stop the caller, which goes on to insert the
        ' lines.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("เพิ่มข้อมูล Insert_into_tb_Quotation ไม่สำเร็จ !", "ผิดพลาด")
        Else
        End If
    End Sub
    '=====INSERT ใหม่ รายการสินค้า 

    Private Sub Insert_into_tb_Quotation_Detail()
        Try
            ' The loop reuses cmd and changes only its text and parameters, so it keeps the
            ' connection and transaction of the command that ran before it.
            For Each itemls As ListViewItem In ListView1.Items
                ' A local Sql shadows the shared one inside this loop.
                Dim Sql As String = "Insert into tb_Quotation_Detail(FT_Date,Qt_ID,Prd_ID,Prd_Name,Prd_Unit,Prd_Qty,Prd_Sale," + "Prd_Discount,PK_ID,Prd_Point,Shop_ID) " + "Values (@FT_Date,@Qt_ID,@Prd_ID,@Prd_Name,@Prd_Unit,@Prd_Qty,@Prd_Sale,@Prd_Discount,@PK_ID,@Prd_Point,@Shop_ID)"
                With cmd
                    .CommandText = Sql
                    .Parameters.Clear()
                    .Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1.Value))
                    .Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
                    .Parameters.AddWithValue("Prd_ID", itemls.SubItems(1).Text)
                    .Parameters.AddWithValue("Prd_Name", itemls.SubItems(2).Text)
                    .Parameters.AddWithValue("Prd_Unit", itemls.SubItems(3).Text)
                    ' The line columns map by position: 4 quantity, 5 sale price, 7 discount, 10
                    ' PK_ID and 11 points. Columns 6, 8 and 9 are not stored.
                    .Parameters.AddWithValue("Prd_Qty", CDbl(itemls.SubItems(4).Text))
                    .Parameters.AddWithValue("Prd_Sale", CDbl(itemls.SubItems(5).Text))
                    .Parameters.AddWithValue("Prd_Discount", CDbl(itemls.SubItems(7).Text))
                    .Parameters.AddWithValue("PK_ID", itemls.SubItems(10).Text)
                    .Parameters.AddWithValue("Prd_Point", CDbl(itemls.SubItems(11).Text))
                    .Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    .ExecuteNonQuery()
                End With
            Next
        Catch ex As Exception
            ' Any error, including CDbl on non-numeric text, ends the loop. Lines already inserted
            ' stay in the transaction, and Exit Sub skips Insert_Prd_Qty_After.
            MessageBox.Show("เกิดความผิดพลาด Insert into tb_Quotation_Detail() =>" + ex.Message)
            Exit Sub
        End Try
        ' This runs after every line exists, because it updates the rows just inserted.
        Call Insert_Prd_Qty_After()
    End Sub
    '======insert ใหม่
    Private Sub Insert_Prd_Qty_After()
        ' Each line's product stock is read after the deduction inside the same transaction and
        ' stored on the line. With stock at 10 and a line of 3, Prd_Qty_After is 7.
        For k = 0 To ListView1.Items.Count - 1
            Dim prd_id As String = ListView1.Items(k).SubItems(1).Text
            Sql = "select Prd_Qty from tb_Product where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            connect()
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", prd_id)
            ' A product with no row gives Nothing, which CDbl turns into 0.
            Dim Prd_Qty_After As Double = CDbl(cmd.ExecuteScalar())
            ' The match is on issue and product. If a product is listed twice, for example as 2
            ' and 3 from a stock of 10, both rows get 5.
            Sql = "update tb_Quotation_Detail set Prd_Qty_After=@Prd_Qty_After where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Transaction = tran
            cmd.Parameters.AddWithValue("Prd_Qty_After", Prd_Qty_After)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", prd_id)
            If cmd.ExecuteNonQuery = 0 Then
            Else

            End If
        Next
    End Sub

    '===========update  ข้อมูล tb_Quotation
    Private Sub Update_tb_Quotation()
        ' The row is found by Shop_ID and Qt_ID. The status is written back as "เบิกสินค้า" on
        ' every save, and the parameters @Qty and @Total_Sale fill Qt_Qty and Qt_Total_Sale.
        Sql = "Update tb_Quotation Set Qt_Date=@Qt_Date, Cus_ID=@Cus_ID, Cus_Name=@Cus_Name, Qt_Qty=@Qty, Qt_Total_Sale=@Total_Sale, Qt_Discount=@Qt_Discount, Cus_Credit=@Cus_Credit,Qt_Detail=@Qt_Detail,Qt_Status=@Qt_Status where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        '= Main 
        cmd.Parameters.AddWithValue("Qt_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name", txt_Cus_Name.Text)
        cmd.Parameters.AddWithValue("Qty", txt_Total_Qty.Text)
        cmd.Parameters.AddWithValue("Total_Sale", Txt_Total_Price.Text)
        cmd.Parameters.AddWithValue("Qt_Discount", Txt_Total_DiscountNex.Text)
        cmd.Parameters.AddWithValue("Cus_Credit", Chk_Credit.Checked)
        cmd.Parameters.AddWithValue("Qt_Detail", Combo_Detail.Text)
        cmd.Parameters.AddWithValue("Qt_Status", "เบิกสินค้า")
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
        ' As with the insert, zero rows only shows a message, and the caller continues.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("แก้ไขข้อมูล tb_Quotation() ไม่สำเร็จ !", "ผิดพลาด")
        Else
        End If
    End Sub



    '==============================
    Private Sub Delete_tb_Quotation_Detail()
        Try
            ' All lines of the issue are removed so that the insert that follows writes the full
            ' current list. Having no old lines returns zero and is not an error, and exceptions
            ' are ignored.
            Sql = "delete from tb_Quotation_Detail where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID"
            connect()
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
            If cmd.ExecuteNonQuery() = 0 Then
                Exit Sub
            End If
        Catch ex As Exception
        End Try

    End Sub
    '=================== ลบรายการ tb_Quotation_Detail_PK ไม่ใช้แล้ว ================
    Private Sub Delete_tb_Quotation_Detail_PK()
        Try
            ' The filter is on Qt_ID alone, so matching rows from every shop are removed.
            Sql = "delete from tb_Quotation_Detail_PK where Qt_ID=@Qt_ID"
            connect()
            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
            If cmd.ExecuteNonQuery() = 0 Then
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txt_Qt_ID_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles txt_Qt_ID.ButtonClick
        M_gn.PlaySoundEffect_Click()
        ' The button on the ID editor replaces the entered ID with a newly generated one.
        genarate_ID()
    End Sub
    '=== เคลียร์ข้อมูลใน textbox และคืนค่า
    Private Sub frm_New_Quotation_prd_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form empties its fields and the item list, then hides columns by setting
        ' their width to 0. Each pass of the loops sets the same fixed columns, so the result is
        ' that of one pass.
        Call Clear_texbox()
        ListView1.Items.Clear()
        For i = 0 To ListView1.Columns.Count - 1
            ListView1.Columns(6).Width = 0
            ListView1.Columns(8).Width = 0
            ListView1.Columns(10).Width = 0
            ListView1.Columns(11).Width = 0
            ListView1.Columns(12).Width = 0
        Next
        For w = 0 To ListView_Prd.Columns.Count - 1
            ListView_Prd.Columns(5).Width = 0
            ListView_Prd.Columns(7).Width = 0
        Next

        ' The item lists and the reason box are enabled again when the form closes.
        ListView1.Enabled = True
        ListView5_SN.Enabled = True
        ListView_Prd.Enabled = True
        ListView_prd_Pic.Enabled = True
        Combo_Detail.Enabled = True
        ' The issue list is refreshed on close as well as after a save.
        Call Frm_Quotation.Search_Data()

    End Sub
    '= ปุ่ม Preview 
    Private Sub CheckButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Preview.Click
        Call Print_Preview()
    End Sub
    '=== Print Preview 
    Private Sub Print_Preview()
        ' Only the two label paper settings use PrintDocument1. Any other value, including an
        ' empty one, uses PrintDocument2.
        If My.Settings.Print_Type_Receipe = "กระดาษ Lable 80mm" Or My.Settings.Print_Type_Receipe = "กระดาษ Lable 58mm" Then
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ClientSize = New System.Drawing.Size(900, 600)
            ' Both documents are previewed in a 900 by 600 window at zoom 1, which is 100 percent.
            PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
            PrintPreviewDialog1.ShowDialog()
        Else
            PrintPreviewDialog1.Document = PrintDocument2
            PrintPreviewDialog1.ClientSize = New System.Drawing.Size(900, 600)
            PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
            PrintPreviewDialog1.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' An empty switch setting means the LocalDB file connection Cn. Anything else means the server
    ''' connection Cn2. Commands built directly with New SqlCommand repeat this rule. The command
    ''' joins the save's transaction tran.
    ''' </summary>
    Private Function CreateCommand(ByVal commandText As String) As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlCommand(commandText, Cn, tran)
        Else
            Return New SqlCommand(commandText, Cn2, tran)
        End If
    End Function

    ''' <summary>
    ''' The adapter runs the command with its connection and transaction. Only the adapter is
    ''' disposed here, and the command stays with the caller.
    ''' </summary>
    Private Function FillTable(ByVal command As SqlCommand) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(command)
            adapter.Fill(table)
        End Using
        Return table
    End Function
End Class
