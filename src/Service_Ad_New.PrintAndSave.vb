' Handles the three print buttons on the service-job form: the job receipt, the quotation and the
' payment receipt. Each button checks the same required fields, asks for confirmation based on the
' Save button's caption, saves through Save_Update, and then previews or prints. Save_Update
' chooses insert or update from that same caption. After a successful insert the caption switches
' to the edit label, so later presses update the bill instead of inserting it again. Every query
' and report data source uses Cn/Cn_Report when My.Settings.Swicht_ConnectionString_Control is
' empty, and Cn2/Cn_Report2 otherwise.
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports System.IO

Partial Public Class Service_Ad_New
    ''' <summary>
    ''' Prints the job receipt. When the button carries its print-only caption it just previews;
    ''' otherwise it confirms, saves and then previews.
    ''' </summary>
    Private Sub Btn_Print_Job_Click(sender As Object, e As EventArgs) Handles Btn_Print_Job.Click
        ' The checks run in a fixed order. The first empty box gets focus and a warning, and the
        ' handler stops, so only one missing field is reported per click.
        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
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
        If Txt_Prd_Color.Text = "" Then
            Txt_Prd_Color.Focus()
            msg_confirm("กรุณาระบุ สี !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            msg_confirm("กรุณาระบุ ประเภททรัพย์สิน !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาระบุ ผู้ทำรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Reaction.Text = "" Then
            Txt_Reaction.Focus()
            msg_confirm("กรุณาระบุ อาการเสีย !", "แจ้งเตือน")
            Exit Sub
        End If


        ' This exact caption means print-only: the existing record is previewed with no
        ' confirmation and no save. Any other caption goes through the save path below.
        If Btn_Print_Job.Text = "2. Print ใบรับซ่อม" Then

            Preview_Job_Service()
        Else
            ' If Btn_Save shows neither of the two labels, no confirmation is asked and
            ' Save_Update runs straight away.
            If Btn_Save.Text = "บันทึกข้อมูล-พิมพ์" Then
                If Confirm("คุณต้องการ บันทึกข้อมูล พิมพ์ใบรับซ่อม ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ElseIf Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์" Then
                If Confirm("คุณต้องการ แก้ไขข้อมูล พิมพ์ใบรับซ่อม ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            End If

            ' Save_Update returns nothing. The preview therefore still runs after it has warned
            ' about a duplicate bill or a failed insert.
            Save_Update()
            Preview_Job_Service()
        End If


    End Sub

    ''' <summary>
    ''' Picks the A4 or 80mm report layout from the Print_Receipt setting. Both layouts bind a
    ''' Telerik SqlDataSource to the same joined query, filtered by the form's bill id and the
    ''' current shop id, and show it modally in Print_Preview1_jumnum.
    ''' </summary>
    Private Sub Preview_Job_Service()

        ' String.Format with no arguments returns the text unchanged. The two placeholders are
        ' filled by parameters added to the data source, not by formatting.
        Sql = String.Format("SELECT * FROM tb_Myservice TBM inner join tb_Shop TBS ON TBM.Shop_ID=TBS.Shop_ID inner join tb_Customer TBC ON TBM.Cus_ID=TBC.Cus_ID Where TBM.Bil_ID = @Bil_ID AND TBM.Shop_ID = @Shop_ID")
        ' Only this exact setting value selects A4; any other value, including empty, falls
        ' through to the 80mm layout.
        If My.Settings.Print_Receipt = "กระดาษA4" Then

            Dim Report_2 As New Preview_Job_Service
            Dim SqlDataSour As New SqlDataSource
            ' Uses the same connection switch as Save_Update, so the report reads the database the
            ' record was just written to.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                SqlDataSour.ConnectionString = Cn_Report
                SqlDataSour.SelectCommand = Sql
            Else
                SqlDataSour.ConnectionString = Cn_Report2
                SqlDataSour.SelectCommand = Sql
            End If
            SqlDataSour.Parameters.Add("@Bil_ID", DbType.String, txt_Bil_ID.Text)
            SqlDataSour.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            ' The shop row is fetched separately only to get its logo bytes from the Pic column.
            Dim dtShop As DataTable = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
            Try
                ' If there is no shop row or Pic does not hold a byte array, the exception is
                ' caught and the picture box is left as it was. The report is still shown.
                Dim byteArray As Byte() = DirectCast(dtShop.Rows(0)("Pic"), Byte())
                Dim m As New MemoryStream(byteArray)
                Dim imageFrom As Image = Image.FromStream(m)
                Report_2.PictureBox1.Value = imageFrom
            Catch ex As Exception
            End Try
            ' The same bytes are decoded again through a new stream, so the second picture box
            ' gets its own Image instance.
            Try
                Dim byteArray As Byte() = DirectCast(dtShop.Rows(0)("Pic"), Byte())
                Dim m As New MemoryStream(byteArray)
                Dim imageFrom As Image = Image.FromStream(m)
                Report_2.PictureBox2.Value = imageFrom
            Catch ex As Exception
            End Try
            Report_2.DataSource = SqlDataSour
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = Report_2
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
        Else
            ' The 80mm layout is bound to the same query but gets no logo.
            Dim Report_1 As New Preview_Job_Service80mm
            Dim SqlDataSour As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                SqlDataSour.ConnectionString = Cn_Report
                SqlDataSour.SelectCommand = Sql
            Else
                SqlDataSour.ConnectionString = Cn_Report2
                SqlDataSour.SelectCommand = Sql
            End If
            SqlDataSour.Parameters.Add("@Bil_ID", DbType.String, txt_Bil_ID.Text)
            SqlDataSour.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)

            Report_1.DataSource = SqlDataSour
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = Report_1
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
        End If

        ' Resets the cursor, which insert_into_tb_Myservice switches to the wait cursor while it
        ' resizes the product photo.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Prints the quotation through PrintDocument1. It uses the same validation and the same
    ''' caption-driven save-then-print flow as the job receipt.
    ''' </summary>
    Private Sub Btn_Quation_Click(sender As Object, e As EventArgs) Handles Btn_Quation.Click

        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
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
        If Txt_Prd_Color.Text = "" Then
            Txt_Prd_Color.Focus()
            msg_confirm("กรุณาระบุ สี !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            msg_confirm("กรุณาระบุ ประเภททรัพย์สิน !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาระบุ ผู้ทำรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Reaction.Text = "" Then
            Txt_Reaction.Focus()
            msg_confirm("กรุณาระบุ อาการเสีย !", "แจ้งเตือน")
            Exit Sub
        End If


        ' The print-only caption skips confirmation and saving and goes straight to the printer
        ' dialog.
        If Btn_Quation.Text = "3. Print ใบเสนอราคา" Then

            PrintDialog1.Document = PrintDocument1
            PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
            ' Lets the user enter a page range in the dialog.
            PrintDialog1.AllowSomePages = True
            ' Cancelling the dialog only skips printing. In the save branch below, the record has
            ' already been written by then.
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Copies the chosen printer and page range back to the document before printing.
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintDocument1.Print()
            End If
        Else

            If Btn_Save.Text = "บันทึกข้อมูล-พิมพ์" Then
                If Confirm("คุณต้องการ บันทึกข้อมูล พิมพ์ใบเสนอราคา ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ElseIf Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์" Then
                If Confirm("คุณต้องการ แก้ไขข้อมูล พิมพ์ใบเสนอราคา ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub


            End If

            ' Saving happens before the printer dialog opens, so the quotation prints from the
            ' stored state.
            Save_Update()
            PrintDialog1.Document = PrintDocument1
            PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
            PrintDialog1.AllowSomePages = True
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintDocument1.Print()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Issues the payment receipt. Unlike the other two buttons it has no print-only mode: it
    ''' always marks the job as returned, saves, and shows the receipt preview.
    ''' </summary>
    Private Sub Btn_Receipte_Click(sender As Object, e As EventArgs) Handles Btn_Receipte.Click
        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            msg_confirm("กรุณาระบุเลขประจำตัวสินค้า Serieal number !", "แจ้งเตือน")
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
        If Txt_Prd_Color.Text = "" Then
            Txt_Prd_Color.Focus()
            msg_confirm("กรุณาระบุ สี !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            msg_confirm("กรุณาระบุ ประเภททรัพย์สิน !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาระบุ ผู้ทำรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Reaction.Text = "" Then
            Txt_Reaction.Focus()
            msg_confirm("กรุณาระบุ อาการเสีย !", "แจ้งเตือน")
            Exit Sub
        End If
        ' An extra check the other buttons lack: the net total including VAT must be above zero.
        ' CDbl raises an exception if the box is empty or not numeric, rather than failing this
        ' check.
        If CDbl(Txt_Total_Price_Vat_Next.Text) <= 0 Then
            msg_confirm("ยังไม่พบยอดรวมสุทธิ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Btn_Save.Text = "บันทึกข้อมูล-พิมพ์" Then
            If Confirm("คุณต้องการ บันทึกข้อมูล พิมพ์ใบเสร็จรับเงิน ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ElseIf Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์" Then
            If Confirm("คุณต้องการ แก้ไขข้อมูล พิมพ์ใบเสร็จรับเงิน ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        End If

        ' The status is set before saving so it is written to Status_Bil by the insert or the
        ' update.
        Txt_Status_Bil.Text = "รับสินค้ากลับแล้ว"
        Save_Update()
        ' When ShowPreview returns False the form stays open, with the data already saved.
        ' Otherwise the form closes.
        If Not ServiceReceiptPrinter.ShowPreview(Me, txt_Bil_ID.Text, Frm_main.StatusLbl_Shop_ID.Text) Then Exit Sub
        Me.Close()
    End Sub

    ''' <summary>
    ''' Chooses insert or update from Btn_Save's caption. The new-record label runs a duplicate
    ''' check before inserting; the edit label updates. Any other caption writes nothing.
    ''' </summary>
    Private Sub Save_Update()
        ' The list and the totals are refreshed first, because the insert reads every total
        ' straight from the form's text boxes.
        SyncListViewFromGrid()
        Call_Total()

        If Btn_Save.Text = "บันทึกข้อมูล-พิมพ์" Then
            ' Duplicates are counted per shop, so the same bill number may exist under another
            ' Shop_ID.
            Sql = "select count(Bil_ID) from tb_Myservice Where Bil_ID=@Bil_ID AND Shop_ID =@Shop_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            ' Opens the shared connection if needed. insert_into_tb_Myservice is reached only from
            ' here and reuses this connection without opening it.
            If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            ' For example, a count of 1 shows the duplicate warning and writes nothing, and the
            ' caption stays on the new-record label.
            If Convert.ToInt32(cmd.ExecuteScalar()) > 0 Then
                msg_confirm("หมายเลขบิล ( " & txt_Bil_ID.Text & " ) ซ้ำ มีอยู่แล้วคุณไม่สามารถบันทึกเพิ่มได้ !", "แจ้งเตือน")
            Else
                insert_into_tb_Myservice()
            End If

        ElseIf Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์" Then
            ' The edit label, set after a successful insert, routes every later save to an update
            ' of the same bill.
            Update_tb_Myservice()
        End If


    End Sub

    ''' <summary>
    ''' Inserts the header row into tb_Myservice from the form fields. On success it writes the
    ''' detail rows and switches the Save button to edit mode.
    ''' </summary>
    Private Sub insert_into_tb_Myservice()

        ' Despite the variable name, this value is stored in the Total_Cost column. Total_Price
        ' comes from the text box.
        Dim ToTal_Price As Double = GetTotalServiceCost()
        ' The two statements differ only in the Prd_image column. The matching parameter is added
        ' only when a photo exists, which keeps each statement and its parameters in step.
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Myservice (Bil_ID,Date_Bil,Date_Rcv,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Color,Prd_Stock,Prd_Remark,EM_Name,Shop_ID,Reaction,Unlong_Phone,Status_Waranty,Qty_Waranty,Date_End_Waranty,Bil_Remark,Type_Vat,Total_Cost,Total_Price,Total_Discount,Total_Price_Next,Total_Vat,Total_Price_Vat_Next,Status_Bil) values(@Bil_ID,@Date_Bil,@Date_Rcv,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Color,@Prd_Stock,@Prd_Remark,@EM_Name,@Shop_ID,@Reaction,@Unlong_Phone,@Status_Waranty,@Qty_Waranty,@Date_End_Waranty,@Bil_Remark,@Type_Vat,@Total_Cost,@Total_Price,@Total_Discount,@Total_Price_Next,@Total_Vat,@Total_Price_Vat_Next,@Status_Bil)"
        Else
            Sql = "insert into tb_Myservice (Bil_ID,Date_Bil,Date_Rcv,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Color,Prd_Stock,Prd_Remark,Prd_image,EM_Name,Shop_ID,Reaction,Unlong_Phone,Status_Waranty,Qty_Waranty,Date_End_Waranty,Bil_Remark,Type_Vat,Total_Cost,Total_Price,Total_Discount,Total_Price_Next,Total_Vat,Total_Price_Vat_Next,Status_Bil) values(@Bil_ID,@Date_Bil,@Date_Rcv,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Color,@Prd_Stock,@Prd_Remark,@Prd_image,@EM_Name,@Shop_ID,@Reaction,@Unlong_Phone,@Status_Waranty,@Qty_Waranty,@Date_End_Waranty,@Bil_Remark,@Type_Vat,@Total_Cost,@Total_Price,@Total_Discount,@Total_Price_Next,@Total_Vat,@Total_Price_Vat_Next,@Status_Bil)"
        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Date_Bil", GetdateStart(DateTimePicker1_Bil.Value))
        cmd.Parameters.AddWithValue("Date_Rcv", GetdateStart(DateTimePicker2_Recive_Prd.Value))
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        ' Prd_ID is always stored as a dash.
        cmd.Parameters.AddWithValue("Prd_ID", "-")
        cmd.Parameters.AddWithValue("Prd_IMEI", Txt_Prd_IMEI_Serieal.Text)
        cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_Name_Model.Text)
        cmd.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
        cmd.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
        cmd.Parameters.AddWithValue("Prd_Color", Txt_Prd_Color.Text)
        cmd.Parameters.AddWithValue("Prd_Stock", Txt_Prd_Stock.Text)
        cmd.Parameters.AddWithValue("Prd_Remark", Txt_Prd_Remark.Text)
        If Not PictureBox1.Image Is Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim I As Image
            I = PictureBox1.Image
            Dim Ip As String
            Dim NewBMP As Bitmap = New Bitmap(I)
            ' The photo is always scaled to 500×500 regardless of its aspect ratio; for example, a
            ' 4000×3000 image is squeezed horizontally. The result is stored as uncompressed BMP
            ' bytes.
            Dim WidthPx As Integer = "500"
            Dim HeightPx As Integer = "500"
            Ip = ComboBox3.SelectedItem
            Dim iWidth As Integer = Val(WidthPx)
            Dim iHeight As Integer = Val(HeightPx)

            Dim bmp As Bitmap = New Bitmap(iWidth, iHeight)
            ' The graphics object and both bitmaps are disposed only after the bytes are copied
            ' out of the stream.
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(NewBMP, New Rectangle(0, 0, iWidth, iHeight), New Rectangle(0, 0, NewBMP.Width, NewBMP.Height), GraphicsUnit.Pixel)

            Dim MStream As MemoryStream = New MemoryStream()
            bmp.Save(MStream, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim arrImage() As Byte = MStream.ToArray
            g.Dispose()
            bmp.Dispose()
            NewBMP.Dispose()
            cmd.Parameters.AddWithValue("Prd_image", arrImage)

        End If

        cmd.Parameters.AddWithValue("EM_Name", Txt_EM_Name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Reaction", Txt_Reaction.Text)
        cmd.Parameters.AddWithValue("Unlong_Phone", Txt_Unlog_phone.Text)
        cmd.Parameters.AddWithValue("Status_Waranty", Txt_Status_Waranty.Text)
        ' The warranty day count is passed as the raw text from the box.
        cmd.Parameters.AddWithValue("Qty_Waranty", Txt_Qty_Day_Waranty.Text)
        cmd.Parameters.AddWithValue("Date_End_Waranty", GetdateStart(DateTimePicker3_End_Waranty.Value))
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Bil_Remark.Text)

        cmd.Parameters.AddWithValue("Type_Vat", Txt_Type_Vat.Text)
        cmd.Parameters.AddWithValue("Total_Cost", ToTal_Price)
        ' Each CDbl raises an exception on an empty or non-numeric box, which stops the save
        ' before ExecuteNonQuery runs.
        cmd.Parameters.AddWithValue("Total_Price", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Total_Discount", CDbl(Txt_Discount.Text))
        cmd.Parameters.AddWithValue("Total_Price_Next", CDbl(Txt_Total_Price_Next.Text))
        cmd.Parameters.AddWithValue("Total_Vat", CDbl(Txt_Vat.Text))


        cmd.Parameters.AddWithValue("Total_Price_Vat_Next", CDbl(Txt_Total_Price_Vat_Next.Text))

        cmd.Parameters.AddWithValue("Status_Bil", Txt_Status_Bil.Text)

        ' Zero affected rows reports an error and returns. The detail rows, the caption change and
        ' the success message are all skipped.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("ไม่สามารถ insert into tb_Myservice ได้ !", "ผิดพลาด")
            Exit Sub
        Else

            ' Detail rows are written only after the header insert has reported a row.
            Call insert_into_tb_Myservice_Sub()
            ' Switching the caption makes the next Save_Update call take the update path, so
            ' pressing another print button does not insert this bill a second time.
            Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์"
            Btn_Save.ForeColor = Color.Red
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub

End Class
