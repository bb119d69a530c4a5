' Saves a contract into tb_Jumnum and its term rows into tb_Jumnum_Sub, taking values from this
' form and from the Ad_New_Jumnum_Level form. insert_into_tb_Jumnum writes only the header row
' after a duplicate-bill check. insert_into_tb_Jumnum_With_Sub_Transaction writes the header and
' the first term row in one SQL transaction, holding a per-shop application lock while it numbers
' the contract. insert_into_tb_Jumnum_Sub adds a term row for a bill, replacing one with the same
' bill, level and shop. Every method picks Cn or Cn2 from the same setting, and an optional
' picture is resized and stored as BMP bytes.
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    '----------'insert_into_tb_Jumnum
    Friend Sub insert_into_tb_Jumnum()
        Cursor.Current = Cursors.WaitCursor
        '---ค้นหา และ เช็คสถานะ ความซ้ำกันของ บิล
        Sql = "select count(Bil_ID) from tb_Jumnum Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        ' A bill number already stored for this shop stops the save before any command is built,
        ' and storedContract is left unchanged.
        If cmd_excuteScalar() > 0 Then
            msg_error("เลขที่บิลนี้มีอยู่แล้ว ไม่สามารถเขียนทับสัญญาเดิมได้", "ผิดพลาด")
            Return
        End If

        connect()
        ' The two INSERT texts differ only in the Prd_image column. The @Prd_image parameter is
        ' added further down under the same image test, so both tests must stay in step or the
        ' command fails for a missing or extra parameter.
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Jumnum (Bil_ID,Date_Bil,Bil_ID2,Bil_ID3,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,EM_Name,EM_Name2,Shop_ID,Bil_type_Dok,Bil_type_pay,Bil_type_pay_bath) values(@Bil_ID,@Date_Bil,@Bil_ID2,@Bil_ID3,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@EM_Name,@EM_Name2,@Shop_ID,@Bil_type_Dok,@Bil_type_pay,@Bil_type_pay_bath)"

        Else
            Sql = "insert into tb_Jumnum (Bil_ID,Date_Bil,Bil_ID2,Bil_ID3,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,Prd_image,EM_Name,EM_Name2,Shop_ID,Bil_type_Dok,Bil_type_pay,Bil_type_pay_bath) values(@Bil_ID,@Date_Bil,@Bil_ID2,@Bil_ID3,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@Prd_image,@EM_Name,@EM_Name2,@Shop_ID,@Bil_type_Dok,@Bil_type_pay,@Bil_type_pay_bath)"
        End If
        ' An empty Swicht_ConnectionString_Control setting selects Cn and any other value selects
        ' Cn2. Every method in this class repeats the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Date_Bil", GetdateStart(Ad_New_Jumnum_Level.DateTimePicker1_Start.Value))

        Dim DateTimeValue As Date = Ad_New_Jumnum_Level.DateTimePicker1_Start.Value
        ' ContractYY2 is a sequence derived from the shop and bill ID, and it feeds two numbers.
        ' Bil_ID3 uses the new format, which is also shown in Text_bill_number. Bil_ID2 uses the
        ' legacy format, built from the date and the sequence only. Unlike the transactional
        ' method, no lock is held while the sequence is read here.
        Dim ContractYY2 = M_contract_number.ContractSequence(Frm_main.StatusLbl_Shop_ID.Text, txt_Bil_ID.Text)
        Text_bill_number.Text = M_contract_number.NewContractNumber(Frm_main.StatusLbl_Shop_ID.Text, DateTimeValue, ContractYY2)

        cmd.Parameters.AddWithValue("Bil_ID2", M_contract_number.LegacyContractNumber(DateTimeValue, ContractYY2))
        cmd.Parameters.AddWithValue("Bil_ID3", Text_bill_number.Text)

        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Prd_ID", Txt_Prd_id.Text)
        cmd.Parameters.AddWithValue("Prd_IMEI", Txt_Prd_IMEI_Serieal.Text)
        cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_Name_Model.Text)
        cmd.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
        cmd.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
        cmd.Parameters.AddWithValue("Prd_Wieth", Txt_Unlong.Text)
        cmd.Parameters.AddWithValue("Prd_Stock", Txt_Prd_Stock.Text)
        cmd.Parameters.AddWithValue("Prd_Remark", Txt_Prd_Remark.Text)
        If PictureBox1.Image Is Nothing Then
        Else
            '---------------------------------------------------------------
            Cursor.Current = Cursors.WaitCursor
            Dim image As System.Drawing.Image = PictureBox1.Image
            Dim selectedFormatData As String
            ' The picture is copied to a Bitmap and redrawn at the width and height typed in
            ' ComboBox_SizeX and ComboBox_SizeY. The whole source rectangle is stretched into the
            ' target with bicubic interpolation, so the aspect ratio is not kept. For example, a
            ' 1600x1200 photo with sizes 800 and 800 becomes 800x800.
            Dim bit As New Bitmap(image)
            ' Assigning the combo text to an Integer converts it here, so text that is not a
            ' number throws at this line. A size of 0 makes the new Bitmap throw.
            Dim x As Integer = ComboBox_SizeX.Text
            Dim y As Integer = ComboBox_SizeY.Text
            selectedFormatData = ComboBox3.SelectedItem
            Dim width As Integer = Val(x)
            Dim height As Integer = Val(y)
            Dim newBitmap As Bitmap = New Bitmap(width, height)
            Dim newGraphics As Graphics = Graphics.FromImage(newBitmap)
            newGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            newGraphics.DrawImage(bit, New Rectangle(0, 0, width, height), New Rectangle(0, 0, bit.Width, bit.Height), GraphicsUnit.Pixel)
            Dim MS As MemoryStream = New MemoryStream()
            ' The image is always saved as uncompressed BMP, whatever the source format, so the
            ' stored byte count grows with width times height.
            newBitmap.Save(MS, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim ByteFiles As Byte() = MS.ToArray()
            ' ToArray copies the stream's bytes, so the stream and the GDI objects can be disposed
            ' before ByteFiles is bound as a parameter.
            MS.Dispose()
            newGraphics.Dispose()
            newBitmap.Dispose()
            bit.Dispose()
            cmd.Parameters.AddWithValue("Prd_image", ByteFiles)
        End If
        cmd.Parameters.AddWithValue("EM_Name", Txt_EM_Name.Text)
        ' A new contract always stores "-" as the second employee name.
        cmd.Parameters.AddWithValue("EM_Name2", "-")
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Bil_type_Dok", Txt_Type_Dok.Text)
        cmd.Parameters.AddWithValue("Bil_type_pay", Txt_Type_pay.Text)
        ' When the pay type equals this literal, Bil_type_pay_bath is the price times the percent
        ' over 100. For example, price 5000 and percent 10 give 500. Any other type stores 0. The
        ' text boxes are converted to numbers implicitly, so empty or non-numeric text throws.
        If Txt_Type_pay.Text = "หักดอก" Then
            Dim price As Double = (Txt_Prd_Price.Text * Txt_Persen_Price.Text) / 100
            cmd.Parameters.AddWithValue("Bil_type_pay_bath", price)
        Else
            cmd.Parameters.AddWithValue("Bil_type_pay_bath", 0)
        End If

        ' A result of 0 affected rows shows an error and leaves storedContract unchanged. A
        ' SqlException is not caught here and goes to the caller.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("ไม่สามารถ insert into tb_Jumnum ได้ !", "ผิดพลาด")
            Return
        Else
            storedContract = True
        End If

    End Sub

    ''' <summary>
    ''' Returns True only after the commit. The steps are: take the lock, number the contract,
    ''' recheck for a duplicate, insert the header, then insert the first term row. All run on one
    ''' transaction, so any exception undoes every step and returns False.
    ''' </summary>
    Friend Function insert_into_tb_Jumnum_With_Sub_Transaction() As Boolean
        Cursor.Current = Cursors.WaitCursor
        connect()

        Dim sqlConnection1 As SqlConnection
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlConnection1 = Cn
        Else
            sqlConnection1 = Cn2
        End If

        ' Every command below is given this transaction. SqlClient refuses to run a command on a
        ' connection with a pending local transaction unless the command is enlisted in it.
        Dim transaction As SqlTransaction = sqlConnection1.BeginTransaction

        Try
            With Ad_New_Jumnum_Level
                ' sp_getapplock takes an exclusive lock named after the shop. The lock is owned by
                ' the transaction, so it lasts until commit or rollback, and saves for other shops
                ' do not wait on it. The call waits up to 10000 ms. A negative result (timeout,
                ' deadlock, cancel or error) throws into the rollback path.
                Using sqlCommand1 As New SqlCommand("DECLARE @result int; EXEC @result=sys.sp_getapplock @Resource=@Resource, @LockMode='Exclusive', @LockOwner='Transaction', @LockTimeout=10000; SELECT @result;", sqlConnection1, transaction)
                    sqlCommand1.Parameters.AddWithValue("Resource", "JumnumContract:" & Frm_main.StatusLbl_Shop_ID.Text)
                    If CInt(sqlCommand1.ExecuteScalar()) < 0 Then
                        Throw New Exception("ไม่สามารถจองเลขสัญญาได้ กรุณาลองบันทึกอีกครั้ง")
                    End If
                End Using

                ' The sequence and contract number are computed only after the lock is held.
                ' Another save for the same shop that takes this lock waits until this transaction
                ' ends.
                Dim DateTimeValue As Date = .DateTimePicker1_Start.Value
                Dim ContractYY2 = M_contract_number.ContractSequence(Frm_main.StatusLbl_Shop_ID.Text, txt_Bil_ID.Text)
                Text_bill_number.Text = M_contract_number.NewContractNumber(Frm_main.StatusLbl_Shop_ID.Text, DateTimeValue, ContractYY2)
                ' The duplicate-bill check is repeated inside the transaction, under the lock and
                ' with parameters, so it sees the state right before this insert.
                Dim countSql As String = "select count(Bil_ID) from tb_Jumnum Where Bil_ID=@Bil_ID AND Shop_ID=@Shop_ID"
                Using sqlCommand2 As New SqlCommand(countSql, sqlConnection1, transaction)
                    sqlCommand2.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
                    sqlCommand2.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    If CInt(sqlCommand2.ExecuteScalar()) > 0 Then
                        Throw New Exception("เลขที่บิลนี้มีอยู่แล้วหรือถูกใช้ไปแล้วก่อนหน้านี้")
                    End If
                End Using

                Dim sql2 As String
                If PictureBox1.Image Is Nothing Then
                    sql2 = "insert into tb_Jumnum (Bil_ID,Date_Bil,Bil_ID2,Bil_ID3,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,EM_Name,EM_Name2,Shop_ID,Bil_type_Dok,Bil_type_pay,Bil_type_pay_bath) values(@Bil_ID,@Date_Bil,@Bil_ID2,@Bil_ID3,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@EM_Name,@EM_Name2,@Shop_ID,@Bil_type_Dok,@Bil_type_pay,@Bil_type_pay_bath)"

                Else
                    sql2 = "insert into tb_Jumnum (Bil_ID,Date_Bil,Bil_ID2,Bil_ID3,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,Prd_image,EM_Name,EM_Name2,Shop_ID,Bil_type_Dok,Bil_type_pay,Bil_type_pay_bath) values(@Bil_ID,@Date_Bil,@Bil_ID2,@Bil_ID3,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@Prd_image,@EM_Name,@EM_Name2,@Shop_ID,@Bil_type_Dok,@Bil_type_pay,@Bil_type_pay_bath)"
                End If

                ' Same column mapping as insert_into_tb_Jumnum. Only the transaction binding and
                ' the error handling differ.
                Using sqlCommand2 As New SqlCommand(sql2, sqlConnection1, transaction)
                    sqlCommand2.Parameters.Clear()
                    sqlCommand2.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
                    sqlCommand2.Parameters.AddWithValue("Date_Bil", GetdateStart(.DateTimePicker1_Start.Value))
                    sqlCommand2.Parameters.AddWithValue("Bil_ID2", M_contract_number.LegacyContractNumber(DateTimeValue, ContractYY2))
                    sqlCommand2.Parameters.AddWithValue("Bil_ID3", Text_bill_number.Text)
                    sqlCommand2.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_ID", Txt_Prd_id.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_IMEI", Txt_Prd_IMEI_Serieal.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_Name", Txt_Prd_Name_Model.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_Wieth", Txt_Unlong.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_Stock", Txt_Prd_Stock.Text)
                    sqlCommand2.Parameters.AddWithValue("Prd_Remark", Txt_Prd_Remark.Text)
                    If PictureBox1.Image IsNot Nothing Then
                        Dim image As System.Drawing.Image = PictureBox1.Image
                        Dim bit As New Bitmap(image)
                        ' Val returns 0 for text that does not start with a number, and a 0-sized
                        ' Bitmap throws, which rolls the whole save back. Val reads leading
                        ' digits, so "800px" gives 800.
                        Dim x As Integer = Val(ComboBox_SizeX.Text)
                        Dim y As Integer = Val(ComboBox_SizeY.Text)
                        Dim newBitmap As Bitmap = New Bitmap(x, y)
                        Dim newGraphics As Graphics = Graphics.FromImage(newBitmap)
                        newGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        newGraphics.DrawImage(bit, New Rectangle(0, 0, x, y), New Rectangle(0, 0, bit.Width, bit.Height), GraphicsUnit.Pixel)
                        Dim MS As New MemoryStream
                        newBitmap.Save(MS, System.Drawing.Imaging.ImageFormat.Bmp)
                        Dim ByteFiles As Byte() = MS.ToArray()
                        MS.Dispose()
                        newGraphics.Dispose()
                        newBitmap.Dispose()
                        bit.Dispose()
                        sqlCommand2.Parameters.AddWithValue("Prd_image", ByteFiles)
                    End If
                    sqlCommand2.Parameters.AddWithValue("EM_Name", Txt_EM_Name.Text)
                    sqlCommand2.Parameters.AddWithValue("EM_Name2", "-")
                    sqlCommand2.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    sqlCommand2.Parameters.AddWithValue("Bil_type_Dok", Txt_Type_Dok.Text)
                    sqlCommand2.Parameters.AddWithValue("Bil_type_pay", Txt_Type_pay.Text)
                    If Txt_Type_pay.Text = "หักดอก" Then
                        ' Inside the With block, Txt_Prd_Price and Txt_Persen_Price without a
                        ' leading dot are this form's boxes. The term row below reads the level
                        ' form's boxes (.Txt_Prd_Price).
                        Dim price As Double = (Txt_Prd_Price.Text * Txt_Persen_Price.Text) / 100
                        sqlCommand2.Parameters.AddWithValue("Bil_type_pay_bath", price)
                    Else
                        sqlCommand2.Parameters.AddWithValue("Bil_type_pay_bath", 0)
                    End If

                    If sqlCommand2.ExecuteNonQuery = 0 Then
                        Throw New Exception("ไม่สามารถ insert into tb_Jumnum ได้")
                    End If
                End Using
                ' The first term row is written in the same transaction, so the header and this
                ' row are committed together or not at all.
                Dim sql22 = "insert into tb_Jumnum_Sub (Bil_ID, Level_ID,Date_Service,Date_Start,Date_END,Qty_Day,Alert_Day,EM_Money,Prd_Price,Persen_Price,Prd_Price_Next,Bath_Day,Status,Remark,Over_Day,Total_Price,Qty_Line_Post,Shop_ID,Over_day_Bath,Dok_Bath,Qty_Gmail_Post) values(@Bil_ID, @Level_ID,@Date_Service,@Date_Start,@Date_END,@Qty_Day,@Alert_Day,@EM_Money,@Prd_Price,@Persen_Price,@Prd_Price_Next,@Bath_Day,@Status,@Remark,@Over_Day,@Total_Price,@Qty_Line_Post,@Shop_ID,@Over_day_Bath,@Dok_Bath,@Qty_Gmail_Post)"


                Using sqlCommand3 As New SqlCommand(sql22, sqlConnection1, transaction)
                    sqlCommand3.Parameters.Clear()
                    sqlCommand3.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
                    sqlCommand3.Parameters.AddWithValue("Level_ID", .txt_Count_Level_ID.Text)
                    sqlCommand3.Parameters.AddWithValue("Date_Service", GetdateStart(.DateTimePicker3_Service.Value))
                    sqlCommand3.Parameters.AddWithValue("Date_Start", GetdateStart(.DateTimePicker1_Start.Value))
                    sqlCommand3.Parameters.AddWithValue("Date_END", GetdateStart(.DateTimePicker2_END.Value))
                    sqlCommand3.Parameters.AddWithValue("Qty_Day", .Txt_Qty_Day.Text)
                    sqlCommand3.Parameters.AddWithValue("Alert_Day", .Txt_Prd_Alert.Text)
                    ' CDbl throws on empty or non-numeric text. This ends in the Catch, which
                    ' rolls back both inserts.
                    sqlCommand3.Parameters.AddWithValue("Prd_Price", CDbl(.Txt_Prd_Price.Text))
                    sqlCommand3.Parameters.AddWithValue("Persen_Price", CDbl(.Txt_Persen_Price.Text))
                    sqlCommand3.Parameters.AddWithValue("Prd_Price_Next", CDbl(.Txt_Prd_PriceNext.Text))
                    sqlCommand3.Parameters.AddWithValue("Bath_Day", CDbl(.Txt_Bath_Day.Text))
                    sqlCommand3.Parameters.AddWithValue("EM_Money", .Txt_EM_Reciev_Money.Text)
                    sqlCommand3.Parameters.AddWithValue("Status", .Txt_Status.Text)
                    sqlCommand3.Parameters.AddWithValue("Remark", .Txt_Remark.Text)
                    sqlCommand3.Parameters.AddWithValue("Over_Day", CDbl(.Txt_Over_Day.Text))
                    sqlCommand3.Parameters.AddWithValue("Total_Price", CDbl(.Txt_Total_Price.Text))
                    ' The post counters and the overdue and interest amounts start at 0 on a new
                    ' term row.
                    sqlCommand3.Parameters.AddWithValue("Qty_Line_Post", 0)
                    sqlCommand3.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    sqlCommand3.Parameters.AddWithValue("Over_day_Bath", 0)
                    sqlCommand3.Parameters.AddWithValue("Dok_Bath", 0)
                    sqlCommand3.Parameters.AddWithValue("Qty_Gmail_Post", 0)

                    If sqlCommand3.ExecuteNonQuery = 0 Then
                        Throw New Exception("ไม่สามารถ insert into tb_Jumnum_Sub ได้")
                    End If
                End Using
            End With
            ' Commit ends the transaction and releases the application lock. Only after this are
            ' storedContract set and the UI refreshed.
            transaction.Commit()
            storedContract = True
            ' The bill number box stays read-only after a save until Btn_Reset re-enables the box.
            Text_bill_number.Properties.ReadOnly = True
            Get_Combobox_List()
            Reset_Listview()
            If Jumnum_List_Bil.Visible = True Then
                Jumnum_List_Bil.Searcth_Listview(True)
            End If
            msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            Return True
        Catch ex As Exception
            Try
                ' Rollback can itself throw, for example when the connection is already broken.
                ' That error is swallowed so the original message is the one shown.
                transaction.Rollback()
            Catch
            End Try
            msg_error("บันทึกข้อมูลไม่สำเร็จ ระบบยกเลิกการบันทึกทั้งหมดแล้ว !" & vbCrLf & ex.Message, "ผิดพลาด")
            Return False
        Finally
            ' Runs on both the success and failure paths, so the wait cursor set at the start is
            ' always cleared.
            Cursor.Current = Cursors.Default
        End Try
    End Function

    '----------'insert_into_tb_Jumnum_Sub
    Friend Sub insert_into_tb_Jumnum_Sub()

        'ตรวจสอบความซ้ำกัน ระหว่าง บิล ไอดี กับ สัญญารอบใหม่ ไอดี LeveL 
        With Ad_New_Jumnum_Level
            '---ค้นหา และ เช็คสถานะ ความซ้ำกันของ บิล
            Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID='" & .txt_Count_Level_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
            ' A term row for the same bill, level and shop is replaced: it is deleted first, then
            ' inserted below. A delete that removes no rows is ignored. The delete runs in a
            ' transaction that the insert joins, so the old row comes back (closing the connection
            ' rolls back) when the insert is not made.
            Dim tran As SqlTransaction = Nothing
            If cmd_excuteScalar() > 0 Then
                '---- ถ้าซ้ำกัน ให้ ลบ ข้อมูล และ สัญญาเก่า
                Try
                    Sql = "delete from tb_Jumnum_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID='" & .txt_Count_Level_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
                    ' If connect() returns False the method exits silently, with nothing deleted
                    ' or inserted.
                    If Not connect() Then
                        Exit Sub
                    End If
                    ' The transaction is opened on the same connection the insert uses below. tran
                    ' stays Nothing when no earlier row exists.
                    tran = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2).BeginTransaction()
                    If New SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery() = 0 Then
                    End If
                Catch ex As Exception
                    ' A failed delete closes the connection, warns, and skips the insert entirely.
                    CloseConnect()
                    msg_confirm("กระบวนการ insert_into_tb_Jumnum_Sub ผิดพลาด !", "แจ้งเตือน")
                    Exit Sub
                End Try
            End If
            '---------------------------------------------------------------
            connect()
            Sql = "insert into tb_Jumnum_Sub (Bil_ID, Level_ID,Date_Service,Date_Start,Date_END,Qty_Day,Alert_Day,EM_Money,Prd_Price,Persen_Price,Prd_Price_Next,Bath_Day,Status,Remark,Over_Day,Total_Price,Qty_Line_Post,Shop_ID,Over_day_Bath,Dok_Bath,Qty_Gmail_Post) values(@Bil_ID, @Level_ID,@Date_Service,@Date_Start,@Date_END,@Qty_Day,@Alert_Day,@EM_Money,@Prd_Price,@Persen_Price,@Prd_Price_Next,@Bath_Day,@Status,@Remark,@Over_Day,@Total_Price,@Qty_Line_Post,@Shop_ID,@Over_day_Bath,@Dok_Bath,@Qty_Gmail_Post)"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            ' With tran still Nothing, the insert runs outside any transaction and takes effect on
            ' its own.
            cmd.Transaction = tran

            Dim i As Integer
            Try
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Level_ID", .txt_Count_Level_ID.Text)
            cmd.Parameters.AddWithValue("Date_Service", GetdateStart(.DateTimePicker3_Service.Value))
            cmd.Parameters.AddWithValue("Date_Start", GetdateStart(.DateTimePicker1_Start.Value))
            cmd.Parameters.AddWithValue("Date_END", GetdateStart(.DateTimePicker2_END.Value))
            cmd.Parameters.AddWithValue("Qty_Day", .Txt_Qty_Day.Text)
            cmd.Parameters.AddWithValue("Alert_Day", .Txt_Prd_Alert.Text)
            cmd.Parameters.AddWithValue("Prd_Price", CDbl(.Txt_Prd_Price.Text))
            cmd.Parameters.AddWithValue("Persen_Price", CDbl(.Txt_Persen_Price.Text))
            cmd.Parameters.AddWithValue("Prd_Price_Next", CDbl(.Txt_Prd_PriceNext.Text))
            cmd.Parameters.AddWithValue("Bath_Day", CDbl(.Txt_Bath_Day.Text))
            cmd.Parameters.AddWithValue("EM_Money", .Txt_EM_Reciev_Money.Text)
            cmd.Parameters.AddWithValue("Status", .Txt_Status.Text)
            cmd.Parameters.AddWithValue("Remark", .Txt_Remark.Text)
            ' Over_Day and Total_Price are taken from the level form only when its confirm button
            ' shows this caption. With any other caption, both are stored as 0.
            If .Btn_Confirm.Text = "บันทึกข้อมูล" Then
                cmd.Parameters.AddWithValue("Over_Day", CDbl(.Txt_Over_Day.Text))
                cmd.Parameters.AddWithValue("Total_Price", CDbl(.Txt_Total_Price.Text))
            Else
                cmd.Parameters.AddWithValue("Over_Day", 0)
                cmd.Parameters.AddWithValue("Total_Price", 0)
            End If
            cmd.Parameters.AddWithValue("Qty_Line_Post", 0)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Over_day_Bath", 0)
            cmd.Parameters.AddWithValue("Dok_Bath", 0)
            cmd.Parameters.AddWithValue("Qty_Gmail_Post", 0)

            i = cmd.ExecuteNonQuery
            Catch ex As Exception
                ' The connection is closed before the exception is rethrown to the caller, so no
                ' open transaction is left on it.
                CloseConnect()
                Throw
            End Try
            If i = 0 Then
                CloseConnect()
                msg_error("ไม่สามารถ insert into tb_Jumnum ได้ !", "ผิดพลาด")
                Return
            Else
                ' Commit only happens when a replaced row opened a transaction. Without one, the
                ' insert has already taken effect.
                If tran IsNot Nothing Then tran.Commit()
                Reset_Listview()
                If Jumnum_List_Bil.Visible = True Then
                    Jumnum_List_Bil.Searcth_Listview(True)
                End If
                msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End With

    End Sub

    '----------'Btn_Reset

    '-----กระทำต่าง ๆ--------'
    Private Sub Ad_New_Jumnum_FormClosing(sender As Object, e As FormClosingEventArgs)
        Clear_texbox()
    End Sub

    ''' <summary>
    ''' Clears the inputs, generates a new ID, and re-enables the bill number box that a successful
    ''' transactional save made read-only.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_texbox()
        genarate_ID_Auto()
        Text_bill_number.Enabled = True
    End Sub
End Class
