' Each handler works on the contract named by txt_Bil_ID together with the shop ID from Frm_main.
' Label printing picks a layout from the selected level's status. The card scan fills the customer
' fields from a stored customer record. Saving rewrites an existing contract header and its
' "ขายฝาก" level row. Other handlers either move that row to "หลุดสัญญา" and start stock
' receiving, or cancel the contract inside one transaction. The update handlers share the
' module-level Sql and cmd and choose Cn or Cn2 from the same setting, so each one calls connect()
' before building its command.
Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Printing"
    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, and turns
    ''' Nothing into an empty string. For example, "A'B" becomes "A''B".
    ''' </summary>
    Private Shared Function SqlLiteral(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    'Print Lable
    Private Sub Print_Preview_Lable80()
        ' Nothing happens without a selection. The row index comes from the focused item, and
        ' column 1 holds the level number.
        If ListView1.SelectedItems.Count > 0 Then
            Dim index = ListView1.FocusedItem.Index()
            Dim Bil_ID As String = txt_Bil_ID.Text
            ' The implicit conversion to Integer throws when the level cell is not numeric.
            Dim Level_ID As Integer = ListView1.Items(index).SubItems(1).Text
            Sql = "select * from tb_Jumnum_Sub Where Bil_ID ='" & SqlLiteral(txt_Bil_ID.Text) & "' AND Level_ID ='" & Level_ID & "' AND Shop_ID ='" & SqlLiteral(Frm_main.StatusLbl_Shop_ID.Text) & "'"

            ' Rows(0) throws when no sub row matches the bill, level and shop.
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            ' The status picks the label: "ต่อดอก" prints the mini label, "ไถ่ถอน" prints the
            ' Titon label, and any other status only shows a warning.
            If Dt.Rows(0)("Status").ToString = "ต่อดอก" Then
                Print_Mini_Lable80(Bil_ID, Level_ID)
            ElseIf Dt.Rows(0)("Status").ToString = "ไถ่ถอน" Then
                Print_Titon_Lable80(Bil_ID, Level_ID)
            Else
                msg_confirm("สถานะการพิมพ์ไม่ถูกต้อง !", "แจ้งเตือน")
            End If
        Else
        End If
    End Sub
#End Region
#Region "Upload"
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click

        ' Opens the product dialog with its fields cleared, in the same way as the product check
        ' before a new contract level.
        With Ad_New_Jumnum_Product
            .LabelControl3.Visible = True
            .Cear_Textbox()
            .ShowDialog()
        End With

    End Sub

    Private Sub BtnSearch_ArrowButtonClick(sender As Object, e As EventArgs) Handles BtnSearch.ArrowButtonClick
        ' The arrow part of the search button drops the scan-card menu just below the button.
        ContextMenuStrip1_Scan_Card.Show(BtnSearch, 0, BtnSearch.Height)
    End Sub
    ''' <summary>
    ''' Returns False when no reader list comes back or the reader query throws. Only the thrown
    ''' case shows a message. An empty but non-Nothing list still returns True.
    ''' </summary>
    Public Function GetReader() As Boolean

        Try
            Dim Reader As New ThaiNationalIDCard.ThaiIDCard
            Dim Readers As String() = Reader.GetReaders
            If Readers Is Nothing Then
                Return False
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("Smart Card Reader not found !", "ไม่พบเครื่องอ่านการ์ด !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try

    End Function
    Private Sub Btn_Scan_Card_Click(sender As Object, e As EventArgs) Handles Btn_Scan_Card.Click
        ' The reader check runs before the wait form opens, so a missing reader never leaves the
        ' wait form showing.
        If GetReader() = False Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        SplashScreenManager1.ShowWaitForm()

        ' Every path below closes the wait form, either in its own branch or in the catch, before
        ' any message box appears. A new branch must do the same.
        Try
            Dim id As New ThaiNationalIDCard.ThaiIDCard
            Refresh()
            ' A Nothing result means the read failed. ErrorCode then separates a reported card
            ' error from an unexplained failure.
            Dim fullInfo = id.readAllPhoto(Nothing)
            If Not IsNothing(fullInfo) Then
                With fullInfo
                    ' The citizen ID from the card is matched against Cus_ID. The customer must
                    ' already exist, because this handler never creates one.
                    Sql = "select * from tb_Customer where Cus_ID='" & SqlLiteral(Convert.ToString(.Citizenid)) & "'"
                    Dim Dt As DataTable = cmd_excuteTeDataTable()
                    If Dt.Rows.Count = 0 Then
                        SplashScreenManager1.CloseWaitForm()
                        msg_confirm("ไม่พบข้อมูล !" & vbCrLf & " คุณสามารถคลิ๊กปุ่มค้นหา-ปุ่มเพิ่มข้อมูลลูกค้า" & vbCrLf, "แจ้งเตือน")

                        Exit Sub
                    Else

                        txt_Cus_ID.Text = Dt.Rows(0)("Cus_ID").ToString
                        txt_Cus_Name.Text = Dt.Rows(0)("Cus_Name_Last").ToString
                        Txt_Cus_Add.Text = Dt.Rows(0)("Cus_Address") & " " & Dt.Rows(0)("Cus_Address2") & " " & Dt.Rows(0)("Cus_Phone")

                        ' The picture is cleared first, so when Cus_pic is null or not a readable
                        ' image, the inner catch leaves the box empty instead of showing the
                        ' previous customer.
                        PictureBox2_Cus.Image = Nothing
                        Try
                            Dim data As Byte() = Dt.Rows(0)("Cus_pic")
                            PictureBox2_Cus.Image = Image.FromStream(New IO.MemoryStream(data))
                        Catch ex As Exception


                        End Try
                    End If
                End With

                SplashScreenManager1.CloseWaitForm()
            Else
                If id.ErrorCode > 0 Then
                    SplashScreenManager1.CloseWaitForm()
                    msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbCrLf & " กรุณาตรวจสอบบัตร " & vbCrLf & id.Error(), "แจ้งเตือน")
                Else
                    SplashScreenManager1.CloseWaitForm()
                    MessageBox.Show("Catch All", "ความผิดพลาด ! ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        Catch ex As Exception
            SplashScreenManager1.CloseWaitForm()
            msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbCrLf & " กรุณาตรวจสอบบัตร " & vbCrLf & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
#End Region

#Region "SAVUE"
    Private Sub Btn_Save_Update_Click(sender As Object, e As EventArgs) Handles Btn_Save_Update.Click

        ' Fields are checked in this order, and the first empty one stops the save before any
        ' database work.
        If Text_bill_number.Text = "" Then
            Text_bill_number.Focus()
            msg_confirm("กรุณาระบุ หมายเลขสัญญา !", "แจ้งเตือน")
            Exit Sub
        End If

        If txt_Cus_ID.Text = "" Then
            Text_bill_number.Focus()
            msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_id.Text = "" Then
            Txt_Prd_id.Focus()
            msg_confirm("กรุณาระบุ หมายเลขสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            msg_confirm("กรุณาระบุ หมายเลขประจำตัว (Serieal id) สินค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Name_Model.Text = "" Then
            Txt_Prd_Name_Model.Focus()
            msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            msg_confirm("กรุณาระบุ ประเภท !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาระบุ ผู้รับจำนำ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Only a bill that already exists for this shop is updated. When the count is zero,
        ' nothing is saved and no message appears.
        Sql = "select count(Bil_ID) from tb_Jumnum Where Bil_ID='" & SqlLiteral(txt_Bil_ID.Text) & "' AND Shop_ID ='" & SqlLiteral(Frm_main.StatusLbl_Shop_ID.Text) & "'"
        If cmd_excuteScalar() > 0 Then
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' connect() runs before the command is built on the shared connection.
            connect()
            ' The two statements differ only in Prd_image. The NULL form takes no @Prd_image
            ' parameter, which is added further down only when a picture exists, so the two checks
            ' must stay in step.
            If PictureBox1.Image Is Nothing Then
                Sql = "Update tb_Jumnum SET Date_Bil=@Date_Bil,Cus_ID=@Cus_ID,Prd_ID=@Prd_ID,Prd_IMEI=@Prd_IMEI,Prd_Name=@Prd_Name,Prd_Bran=@Prd_Bran,Prd_Type=@Prd_Type,Prd_Wieth=@Prd_Wieth,Prd_Stock=@Prd_Stock,Prd_Remark=@Prd_Remark, Prd_image=NULL ,EM_Name=@EM_Name,EM_Name2=@EM_Name2,Bil_type_Dok=@Bil_type_Dok,Bil_type_pay=@Bil_type_pay,Bil_type_pay_bath=@Bil_type_pay_bath Where Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID"
            Else
                Sql = "Update tb_Jumnum SET Date_Bil=@Date_Bil,Cus_ID=@Cus_ID,Prd_ID=@Prd_ID,Prd_IMEI=@Prd_IMEI,Prd_Name=@Prd_Name,Prd_Bran=@Prd_Bran,Prd_Type=@Prd_Type,Prd_Wieth=@Prd_Wieth,Prd_Stock=@Prd_Stock,Prd_Remark=@Prd_Remark, Prd_image=@Prd_image ,EM_Name=@EM_Name,EM_Name2=@EM_Name2,Bil_type_Dok=@Bil_type_Dok,Bil_type_pay=@Bil_type_pay,Bil_type_pay_bath=@Bil_type_pay_bath Where Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID"
            End If

            ' An empty setting selects Cn and anything else selects Cn2. The same choice appears
            ' in every update in this class.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Date_Bil", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", Txt_Prd_id.Text)
            cmd.Parameters.AddWithValue("Prd_IMEI", Txt_Prd_IMEI_Serieal.Text)
            cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_Name_Model.Text)
            cmd.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
            cmd.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
            ' Prd_Wieth is filled from Txt_Unlong.
            cmd.Parameters.AddWithValue("Prd_Wieth", Txt_Unlong.Text)
            cmd.Parameters.AddWithValue("Prd_Stock", Txt_Prd_Stock.Text)
            cmd.Parameters.AddWithValue("Prd_Remark", Txt_Prd_Remark.Text)

            If PictureBox1.Image IsNot Nothing Then

                Cursor.Current = Cursors.WaitCursor
                With PictureBox1.Image
                    Dim bm As New Bitmap(PictureBox1.Image)
                    Dim folder As String
                    ' The implicit Integer conversion throws when either size box holds
                    ' non-numeric text. A size of zero makes the Bitmap constructor throw.
                    Dim _Width As Integer = ComboBox_SizeX.Text
                    Dim _Hight As Integer = ComboBox_SizeY.Text
                    folder = ComboBox3.SelectedItem
                    Dim sizeX As Integer = Val(_Width)
                    Dim sizeY As Integer = Val(_Hight)

                    ' Resize each width and height to custom
                    Dim resized As New Bitmap(sizeX, sizeY)
                    Dim g As Graphics = Graphics.FromImage(resized)
                    g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    ' The whole source image is stretched onto the target rectangle without
                    ' keeping its aspect ratio. For example, a 1600x1200 photo with sizes 800 and
                    ' 800 is stored as 800x800.
                    g.DrawImage(bm, New Rectangle(0, 0, sizeX, sizeY), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)

                    Dim ms As New IO.MemoryStream()
                    Dim arrImage() As Byte
                    ' The resized image is stored as BMP bytes in Prd_image.
                    resized.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
                    arrImage = ms.ToArray()
                    cmd.Parameters.AddWithValue("Prd_image", arrImage)
                    ms.Dispose()
                    g.Dispose()
                    resized.Dispose()
                    bm.Dispose()
                End With

            End If
            cmd.Parameters.AddWithValue("EM_Name", Txt_EM_Name.Text)
            cmd.Parameters.AddWithValue("EM_Name2", "-")
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Bil_type_Dok", Txt_Type_Dok.Text)
            cmd.Parameters.AddWithValue("Bil_type_pay", Txt_Type_pay.Text)
            ' Under "หักดอก" the stored amount is price times percent over 100; for example, price
            ' 10000 at 3 percent gives 300. Every other pay type stores 0. Non-numeric price or
            ' percent text throws.
            If Txt_Type_pay.Text = "หักดอก" Then
                Dim Dok_Bath = Txt_Prd_Price.Text * Txt_Persen_Price.Text / 100
                cmd.Parameters.AddWithValue("Bil_type_pay_bath", Dok_Bath)
            Else
                cmd.Parameters.AddWithValue("Bil_type_pay_bath", 0)
            End If

            ' Zero affected rows means no header matched, and the rate update is skipped.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("ไม่สามารถ Update into tb_Jumnum ได้ !", "ผิดพลาด")
                Exit Sub
            Else
                ' The connection is reopened before the second command is built.
                connect()
                ' Only the level row still in "ขายฝาก" gets the new days, percent, baht per day
                ' and alert values. When no such row exists, the user is told the level rows are
                ' incomplete.
                Sql = "Update Tb_Jumnum_Sub Set Qty_Day=@Qty_Day,Persen_Price=@Persen_Price,Bath_Day=@Bath_Day,Alert_Day=@Alert_Day Where Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID AND Status='ขายฝาก'"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Qty_Day", Txt_Qty_Day.Text)
                ' CDbl throws on empty or non-numeric percent or baht-per-day text. The header
                ' update above has already run by then.
                cmd.Parameters.AddWithValue("Persen_Price", CDbl(Txt_Persen_Price.Text))
                cmd.Parameters.AddWithValue("Bath_Day", CDbl(Txt_Bath_Day.Text))
                cmd.Parameters.AddWithValue("Alert_Day", Txt_Alert_Day.Text)
                cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("ไม่สามารถอัพเดท Tb_Jumnum_Sub ค่าบริการได้ ! เนื่องจากบิลรายการงวดไม่สมบูรณ์", "ผิดพลาด")
                    Exit Sub
                End If
                ' The bill list is re-searched only while it is open, so it reflects the change.
                If Jumnum_List_Bil.Visible Then
                    Jumnum_List_Bil.Searcth_Listview(True)
                End If
                msg_ok("อัพเดทข้อมูล สำเร็จ", "สำเร็จ")
            End If
        Else

        End If

        Cursor.Current = Cursors.Default

    End Sub
#End Region
#Region "Bilയ"
    Private Sub Btn_Out_OFF_Click(sender As Object, e As EventArgs) Handles Btn_Out_OFF.Click
        If confirm("คุณต้องการแก้ไขเปลี่ยนสถานะข้อมูลเป็น หลุดสัญญา  ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        connect()
        ' Only a row still in "ขายฝาก" moves to "หลุดสัญญา", so repeating the action on the same
        ' bill changes nothing and shows the failure warning.
        Sql = "Update Tb_Jumnum_Sub Set Status=@Status Where Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID AND Status='ขายฝาก'"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Status", "หลุดสัญญา")
        cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("ไม่สามารถเปลี่นสถานะได้ !", "แจ้งเตือน")
        Else

            Reset_Listview()

            If Jumnum_List_Bil.Visible Then
                Jumnum_List_Bil.Searcth_Listview(True)
            End If
            msg_ok("ระบบเปลี่ยนสถานะเป็น (หลุดสัญญา) สำเร็จ กรุณารับสินค้าเข้าสต็อก ", "สำเร็จ")

            ' After the status change, the bill ID is handed to the receive-selection form before
            ' the receive list opens, so the product can be taken into stock.
            With Frm_Receive_Select_Product
                .GetDataToReceive(txt_Bil_ID.Text)
            End With
            With Frm_Receive_List
                .open_create_reciveproduct()
            End With

        End If
    End Sub
#End Region

#Region "Cancel Contract"
    Private Sub Btn_Cancel_Contract_Click(sender As Object, e As EventArgs) Handles Btn_Cancel_Contract.Click
        ' A blank bill ID ends the handler before any prompt.
        If txt_Bil_ID.Text.Trim = "" Then Exit Sub

        If confirm("ยืนยันยกเลิกสัญญาเลขที่ ( " & txt_Bil_ID.Text & " ) ใช่หรือไม่ ?" & vbCrLf & "ข้อมูลจะไม่ถูกลบ และไม่สามารถแก้กลับจากเมนูนี้ได้", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' ยืนยันรหัสผ่านเพื่อยกเลิกสัญญา
        Dim Password As String = PromptPassword("ยืนยันรหัสผ่านเพื่อยกเลิกสัญญา")
        ' An empty or cancelled password stops the cancel before any database work.
        If String.IsNullOrEmpty(Password) Then Exit Sub
        If connect() = False Then Exit Sub

        Dim Conn_Use As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        ' The three checks and both updates share this transaction. Any failed check throws, the
        ' catch rolls back, and the message of the thrown exception is shown.
        Dim Tran As SqlClient.SqlTransaction = Conn_Use.BeginTransaction()

        Try
            ' เช็คจำนวนรายการไม่เกิน 1
            Using Cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM tb_Jumnum_Sub WHERE Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID", Conn_Use, Tran)
                Cmd.Parameters.AddWithValue("@Bil_ID", txt_Bil_ID.Text)
                Cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

                Dim Count As Integer = Convert.ToInt32(Cmd.ExecuteScalar())

                ' The bill must have exactly one level row. A contract that already has further
                ' levels or payments cannot be cancelled here.
                If Count <> 1 Then
                    Throw New Exception("สัญญานี้มีรายการชำระหรือรายการงวดมากกว่า 1 รายการ จึงไม่สามารถยกเลิกได้")
                End If
            End Using

            ' เช็คสถานะขายฝาก
            Using Cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM tb_Jumnum_Sub WHERE Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID AND Status=N'ขายฝาก'", Conn_Use, Tran)
                Cmd.Parameters.AddWithValue("@Bil_ID", txt_Bil_ID.Text)
                Cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

                Dim Count As Integer = Convert.ToInt32(Cmd.ExecuteScalar())

                ' That single row must still be in "ขายฝาก", so a bill that is already cancelled
                ' or forfeited fails here.
                If Count <> 1 Then
                    Throw New Exception("สัญญานี้ไม่ได้อยู่ในสถานะขายฝาก จึงไม่สามารถยกเลิกได้")
                End If
            End Using

            ' ตรวจสอบรหัสผ่าน
            Using Cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM tb_User_Account WHERE Username=@Username AND Password=@Password AND Shop_ID=@Shop_ID", Conn_Use, Tran)
                Cmd.Parameters.AddWithValue("@Username", Frm_main.StatusLabel_Username.Text)
                Cmd.Parameters.AddWithValue("@Password", Password)
                Cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

                Dim Count As Integer = Convert.ToInt32(Cmd.ExecuteScalar())

                If Count = 0 Then
                    Throw New Exception("รหัสผ่านไม่ถูกต้อง")
                End If
            End Using

            ' Update tb_Jumnum
            Using Cmd As New SqlClient.SqlCommand("UPDATE tb_Jumnum SET Bil_Status=N'ยกเลิกสัญญา', Cancel_Date=GETDATE(), Cancel_By=@Cancel_By, Bil_type_pay_bath=0 WHERE Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID", Conn_Use, Tran)
                Cmd.Parameters.AddWithValue("@Cancel_By", Frm_main.StatusLabel_Username.Text)
                Cmd.Parameters.AddWithValue("@Bil_ID", txt_Bil_ID.Text)
                Cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                Cmd.ExecuteNonQuery()
            End Using

            ' Update tb_Jumnum_Sub
            Using Cmd As New SqlClient.SqlCommand("UPDATE tb_Jumnum_Sub SET Status=N'ยกเลิกสัญญา', EM_Money='0', Prd_Price=0, Persen_Price=0, Prd_Price_Next=0, Bath_Day=0, Total_Price=0, Over_day_Bath=0, Dok_Bath=0, Orther_bath=0 WHERE Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID AND Status=N'ขายฝาก'", Conn_Use, Tran)
                Cmd.Parameters.AddWithValue("@Bil_ID", txt_Bil_ID.Text)
                Cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                Cmd.ExecuteNonQuery()
            End Using

            ' Commit Transaction
            Tran.Commit()

            ' The screen is reset and the list refreshed only after the commit, so a rollback
            ' leaves the form showing the contract.
            Reset_Listview()

            If Jumnum_List_Bil.Visible Then
                Jumnum_List_Bil.Searcth_Listview(True)
            End If
            msg_ok("ยกเลิกสัญญาสำเร็จ ระบบเก็บเลขที่บิลและประวัติเดิมไว้แล้ว", "สำเร็จ")
            MyBase.Close()

        Catch ex As Exception
            ' The rollback has its own try, so a failing rollback cannot hide the original error
            ' message.
            Try
                Tran.Rollback()
            Catch
            End Try
            msg_error("ไม่สามารถยกเลิกสัญญาได้: " & ex.Message, "ผิดพลาด")

        Finally
            ' The connection is closed on both the success and the failure path.
            CloseConnect()
        End Try
    End Sub


#End Region
End Class
