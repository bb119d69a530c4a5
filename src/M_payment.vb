' Generates installment receipt numbers and prints a one-page service payment slip.
' AutoNumber_ReceiptNo reads the database server's date and the highest existing Receipt_No to
' build the next number. It restarts the four-digit run when the month changes. PrinterServiceBill
' stores a sale ID and a payment ID in fields, then Print or Preview triggers the PrintDocument's
' PrintPage handler. That handler queries the sale, car, shop and customer, then the installment
' and payment row, and draws them at fixed coordinates, partly through the FormatString helpers.
' Every query goes through the shared Sql variable and cmd_excuteTeDataTable, so each Sql
' assignment must come directly before its call.
Imports System.Drawing.Printing
Module M_payment

    ''' <summary>
    ''' Returns "PM" + server date (yyyyMMdd) + "-" + a four-digit run number. If any step throws,
    ''' it shows an error message and returns an empty string, so callers should treat "" as
    ''' failure.
    ''' </summary>
    Friend Function AutoNumber_ReceiptNo() As String
        Try
            ' Both date parts come from the database server clock, formatted with the 'TH'
            ' culture, so numbers follow the server's date rather than the client's. The run
            ' number resets when the yyyyMM part changes.
            Sql = "SELECT FORMAT(GETDATE(),'yyyyMMdd','TH') AS YYmmdd, FORMAT(GETDATE(),'yyyyMM','TH') AS YYmm"
            Dim dt_date As DataTable = cmd_excuteTeDataTable()

            Dim YYYYmmdd As String = dt_date.Rows(0)("YYmmdd").ToString()
            Dim YYYYmm As String = dt_date.Rows(0)("YYmm").ToString()
            Dim prefix As String = "PM" & YYYYmmdd & "-"

            ' ดึงเลขล่าสุดของเดือนนี้
            Sql = "SELECT TOP(1) Receipt_No 
               FROM tb_Sale_Installment_Payment
               ORDER BY Receipt_No DESC"

            ' This reads the highest Receipt_No in the whole table by text order. Text order
            ' matches issue order while numbers keep the fixed-width layout built below.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' Starting at 1 means an empty table yields run 0001.
            Dim runNo As Integer = 1

            If dt.Rows.Count > 0 Then
                Dim lastReceipt As String = dt.Rows(0)("Receipt_No").ToString()
                ' Characters 2 to 7 skip "PM" and give the year and month of the last receipt:
                ' "PM20240315-0007" gives "202403", which is compared with today's yyyyMM. A
                ' receipt shorter than eight characters makes Substring throw, which lands in the
                ' Catch.
                Dim lastYYYYMM As String = lastReceipt.Substring(2, 6)

                ' The same month continues the run even across days. Last "PM20240315-0007" and
                ' today 20 Mar 2024 give "PM20240320-0008", while on 1 Apr 2024 the result is
                ' "PM20240401-0001".
                If lastYYYYMM = YYYYmm Then
                    ' The last four characters are the run. Non-numeric text there makes CInt
                    ' throw into the Catch.
                    Dim lastRun As Integer = CInt(lastReceipt.Substring(lastReceipt.Length - 4))
                    runNo = lastRun + 1
                Else
                    runNo = 1
                End If
            End If

            ' "0000" pads the run to four digits, so 8 becomes "0008".
            Return prefix & runNo.ToString("0000")

        Catch ex As Exception
            msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล สร้างเลขที่ชำระ !", "ผิดพลาด")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Prints or previews one page for a single installment payment. The PrintPage handler reads
    ''' SA_ID and Pay_ID from the fields rather than taking parameters, so they must be set before
    ''' the document prints, which Print and Preview both do.
    ''' </summary>
    Public Class PrinterServiceBill
        Dim SA_ID As String
        Dim Pay_ID As String
        ''' <summary>
        ''' WithEvents lets _doc_PrintPage handle PrintPage. The same PrintDocument is reused for
        ''' every print and preview made by this instance.
        ''' </summary>
        Private WithEvents _doc As New PrintDocument

        Public Sub Print(ByVal saleID As String, ByVal PayID As String)
            SA_ID = saleID
            Pay_ID = PayID
            ' Prints with the PrintDocument's current printer settings and no dialog. The page
            ' count is one, since HasMorePages is never set.
            _doc.Print()
        End Sub

        Public Sub Preview(ByVal saleID As String, ByVal PayID As String)
            SA_ID = saleID
            Pay_ID = PayID
            ' The preview renders by running the same PrintPage handler, and printing from the
            ' dialog runs it again with the same fields and queries.
            Dim ppv As New PrintPreviewDialog
            ppv.Document = _doc
            ppv.ClientSize = New Size(900, 900)
            ppv.PrintPreviewControl.Zoom = 1
            ppv.ShowDialog()
            ' Only the dialog is disposed after it closes; _doc stays with the instance for later
            ' calls.
            ppv.Dispose()
        End Sub


        ''' <summary>
        ''' Builds the whole page in one pass. The header comes from the sale query, then a rule is
        ''' drawn at y 275, then payment details and a summary come from the installment query. Each
        ''' row's y is derived by adding fixed steps to the previous one.
        ''' </summary>
        Private Sub _doc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles _doc.PrintPage

            ' Holds the column x positions in the page's units. Index 0 is unused so that tabx(n)
            ' reads as column n. Key values are 50 for the left margin, 90 for labels, 130 for
            ' shop text beside the logo, 230 for values, 500 for the second signature, 600 for the
            ' title and 650 for the right-hand label/value split.
            Dim tabx(17) As Integer
            tabx(1) = 50
            tabx(2) = 90
            tabx(3) = 130
            tabx(4) = 230
            tabx(5) = 260
            tabx(6) = 310
            tabx(7) = 360
            tabx(8) = 410
            tabx(9) = 500
            tabx(10) = 530
            tabx(11) = 600
            tabx(12) = 650
            tabx(13) = 680
            tabx(14) = 720
            tabx(15) = 780
            tabx(16) = 820
            tabx(17) = 870

            ' These four fonts are disposed at the end of the handler. The FormatString helpers
            ' create their own fonts instead.
            Dim fnt_14_bold As New Font("Tahoma", 12, FontStyle.Bold)
            Dim fnt_tub_bold As New Font("Tahoma", 11, FontStyle.Bold)
            Dim fnt_Normal As New Font("Tahoma", 10.5, FontStyle.Regular)
            Dim fnt_mini As New Font("Tahoma", 9, FontStyle.Regular)


            e.Graphics.DrawString("ใบเข้ารับบริการ ", fnt_14_bold, Brushes.Black, tabx(11), 10)
            e.Graphics.DrawString("       SERVICE ", fnt_Normal, Brushes.Black, tabx(11), 30)

            ' Loads one sale with its car, shop and customer. The shop filter comes from the main
            ' form's status label, and both values have their single quotes doubled before going
            ' into the string. The SA_ID column is cut to at most 12 characters after the first
            ' '-', or to the first 12 when there is no '-', because CHARINDEX then returns 0.
            Sql = "SELECT SUBSTRING(sl.SA_ID, CHARINDEX('-', sl.SA_ID) + 1, 12) AS SA_ID, sl.SA_Date, sl.FT_Date, sl.Cus_ID, 
                         sl.SA_Qty, sl.SA_Total_Sale, sl.SA_Discount, sl.SA_Total_SaleNex, sl.SA_Total_Cos, sl.SA_Status, sl.SA_Recive_Money, sl.SA_Rv_Credit_Money, 
                         sl.SA_Ton_Money, sl.PO_Number, sl.Delivery_Date, sl.Taxinvoice_Date, sl.Receipet_Date, sl.SA_Discou_Bill, sl.PO_Date_RV, sl.User_Name, 
                         sl.SA_Remark, sl.Shop_ID, format(sl.SA_Pay_Date,'dd-MM-yyyy','TH')as SA_Pay_Date_TH, sl.Car_Vin, car.Car_Bran,car.Car_Model,car.Car_Color,car.Car_EngNo,car.Car_RegNo, sl.Car_Mile, format(sl.FT_Date,'dd-MM-yyyy','TH')as FT_DateTH, format(sl.Car_Date_RV,'dd-MM-yyyy','TH')as Car_Date_RVTH, sl.User_Tech1, sl.User_Tech2, sl.User_Tech3, 
                         sl.Oln_Monney, sl.SaleEx_Vat, sl.S_Vat, sl.PC_name, sh.Shop_Name, sh.Shop_Detail, sh.Shop_Address, sh.Shop_Address2, sh.Shop_Phone, 
                         sh.Shop_Email, sh.Shop_Tax_ID, cs.Cus_Name_Last, cs.Cus_Address, cs.Cus_Address2, cs.Cus_Email, cs.Cus_Phone, cs.Cus_Tax_ID
         FROM           dbo.tb_Sale sl 
         INNER JOIN dbo.tb_Car car ON sl.Car_Vin = car.Car_Vin
         INNER JOIN dbo.tb_Shop sh ON sl.Shop_ID = sh.Shop_ID
         INNER JOIN dbo.tb_Customer cs ON sl.Cus_ID = cs.Cus_ID
        where sl.Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND sl.SA_ID='" & Replace(Me.SA_ID, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' Rows(0) expects the sale to exist for the current shop. With no matching row, the
            ' handler throws here.
            Dim FT_DateTH As String = dt.Rows(0)("FT_DateTH").ToString()
            Dim Car_Date_RVTH As String = dt.Rows(0)("Car_Date_RVTH").ToString
            Dim SA_Pay_DateTH As String = dt.Rows(0)("SA_Pay_Date_TH").ToString
            ' The bill total is the pre-VAT amount plus VAT, so 1,000.00 + 70.00 prints as
            ' 1,070.00 in the summary.
            Dim total_bill As Double = dt.Rows(0)("SaleEx_Vat") + dt.Rows(0)("S_Vat")

            ' In VB, comparing with vbNullString also matches an empty string, so only a stored
            ' Base64 logo takes this branch. With a logo, the shop block moves to x 130 to clear
            ' the 90×90 image drawn at x 30; without one, it starts at x 50. The customer block
            ' sits at x 50 either way.
            If My.Settings.Shop_image() <> vbNullString Then

                Dim pic_img() As Byte = Convert.FromBase64String(My.Settings.Shop_image()) ' แปลงเป็น byte array
                ' Both the stream and the Image are disposed after drawing. Text that is not valid
                ' Base64 throws earlier, at FromBase64String.
                Using ms As New IO.MemoryStream(pic_img), img As Image = Image.FromStream(ms)
                    e.Graphics.DrawImage(img, 30, 15, 90, 90) ' แปลง Byte array เป็น bit Stream
                End Using

                e.Graphics.DrawString(dt.Rows(0)("Shop_Name").ToString, fnt_tub_bold, Brushes.Black, tabx(3), 20)
                e.Graphics.DrawString(dt.Rows(0)("Shop_Address").ToString, fnt_Normal, Brushes.Black, tabx(3), 40)
                e.Graphics.DrawString(dt.Rows(0)("Shop_Address2").ToString, fnt_Normal, Brushes.Black, tabx(3), 60)
                e.Graphics.DrawString("Tel : " & dt.Rows(0)("Shop_Phone").ToString, fnt_Normal, Brushes.Black, tabx(3), 80)
                e.Graphics.DrawString("Email : " & dt.Rows(0)("Shop_Email").ToString, fnt_Normal, Brushes.Black, tabx(3), 100)
                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Shop_Tax_ID").ToString, fnt_Normal, Brushes.Black, tabx(1), 120)
                e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & dt.Rows(0)("Cus_Name_Last").ToString, fnt_Normal, Brushes.Black, tabx(1), 150)
                e.Graphics.DrawString("ที่อยู่/Address : " & dt.Rows(0)("Cus_Address").ToString, fnt_Normal, Brushes.Black, tabx(1), 170)
                e.Graphics.DrawString(dt.Rows(0)("Cus_Address2").ToString & "  Tel : " & dt.Rows(0)("Cus_Phone").ToString, fnt_Normal, Brushes.Black, tabx(1), 190)
                e.Graphics.DrawString("Email : " & dt.Rows(0)("Cus_Email").ToString, fnt_Normal, Brushes.Black, tabx(1), 210)
                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Cus_Tax_ID").ToString, fnt_Normal, Brushes.Black, tabx(1), 230)

            Else

                e.Graphics.DrawString(dt.Rows(0)("Shop_Name").ToString, fnt_tub_bold, Brushes.Black, tabx(1), 20)
                e.Graphics.DrawString(dt.Rows(0)("Shop_Address").ToString, fnt_Normal, Brushes.Black, tabx(1), 40)
                e.Graphics.DrawString(dt.Rows(0)("Shop_Address2").ToString, fnt_Normal, Brushes.Black, tabx(1), 60)
                e.Graphics.DrawString("Tel : " & dt.Rows(0)("Shop_Phone").ToString, fnt_Normal, Brushes.Black, tabx(1), 80)
                e.Graphics.DrawString("Email : " & dt.Rows(0)("Shop_Email").ToString, fnt_Normal, Brushes.Black, tabx(1), 100)
                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Shop_Tax_ID").ToString, fnt_Normal, Brushes.Black, tabx(1), 120)
                e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & dt.Rows(0)("Cus_Name_Last").ToString, fnt_Normal, Brushes.Black, tabx(1), 150)
                e.Graphics.DrawString("ที่อยู่/Address : " & dt.Rows(0)("Cus_Address").ToString, fnt_Normal, Brushes.Black, tabx(1), 170)
                e.Graphics.DrawString(dt.Rows(0)("Cus_Address2").ToString & "  Tel : " & dt.Rows(0)("Cus_Phone").ToString, fnt_Normal, Brushes.Black, tabx(1), 190)
                e.Graphics.DrawString("Email : " & dt.Rows(0)("Cus_Email").ToString, fnt_Normal, Brushes.Black, tabx(1), 210)
                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Cus_Tax_ID").ToString, fnt_Normal, Brushes.Black, tabx(1), 230)

            End If

            ' Each pair shares x 650. The label is Far-aligned so that it ends at 650, and the
            ' value is Near-aligned so that it starts there, with a leading space as the gap.
            FormatString_fnt_Normal(e.Graphics, "เลขที่ขาย/Bil No :", tabx(12), 70, StringAlignment.Far)
            FormatString_fnt_Normal_bold(e.Graphics, " " & dt.Rows(0)("SA_ID").ToString, tabx(12), 70, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "วันที่บริการ/Date :", tabx(12), 90, StringAlignment.Far)
            FormatString_fnt_Normal(e.Graphics, " " & FT_DateTH, tabx(12), 90, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "วันที่รับรถ/Date :", tabx(12), 110, StringAlignment.Far)
            FormatString_fnt_Normal(e.Graphics, " " & Car_Date_RVTH, tabx(12), 110, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "เลขตัวถัง/Vin No :", tabx(12), 150, StringAlignment.Far)
            ' The VIN, engine number, model and colour values use the 9-point helper, while their
            ' labels stay at 10.5 points.
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Vin").ToString, tabx(12), 150, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "เลขเครื่อง/Eng No :", tabx(12), 170, StringAlignment.Far)
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_EngNo").ToString, tabx(12), 170, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "รุ่นรถ/Model :", tabx(12), 190, StringAlignment.Far)
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Model").ToString, tabx(12), 190, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "สีรถ/Color :", tabx(12), 210, StringAlignment.Far)
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Color").ToString, tabx(12), 210, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "เลขทะเบียน/Reg No :", tabx(12), 230, StringAlignment.Far)
            FormatString_fnt_Normal(e.Graphics, " " & dt.Rows(0)("Car_RegNo").ToString, tabx(12), 230, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "ระยะทาง :", tabx(12), 250, StringAlignment.Far)
            ' Mileage gets thousands separators and no decimals, rounding as it formats, so
            ' 12345.6 prints as "12,346 กม.".
            FormatString_fnt_Normal(e.Graphics, " " & CDbl(dt.Rows(0)("Car_Mile")).ToString("#,##0") & " กม.", tabx(12), 250, StringAlignment.Near)


            ' The divider sits at y 275, 25 below the last right-column row at 250, and runs from
            ' x 50 to 780.
            Dim ln_Y As Integer = 250
            ln_Y = ln_Y + 25
            e.Graphics.DrawLine(Pens.Black, tabx(1), ln_Y, 780, ln_Y)

            ' Reads the installment header joined with the single payment row. Next_Due_Date is
            ' one month after Last_Pay_Date on Due_Day, clamped to that month's last day: a last
            ' payment on 31 Jan 2024 with Due_Day 31 gives 29 Feb 2024, and Due_Day 15 gives 15
            ' Feb 2024. The expression is written twice because SQL Server cannot reuse a column
            ' alias within the same SELECT.
            Sql = $"
        SELECT 
            tbh.Install_ID, 
            SA_ID, 
            SA_Total, 
            Paid_Total, 
            Balance_amount, 
            Pay_ID, 
            Receipt_No, 
            FORMAT(Last_Pay_Date,'dd MMM yyyy','TH') AS Last_Pay_DateTH, 
            Pay_Amount, 
            Remark,
            Due_Day,

            -- Next Due Date
            Next_Due_Date =
                DATEFROMPARTS(
                    YEAR(DATEADD(MONTH, 1, Last_Pay_Date)),
                    MONTH(DATEADD(MONTH, 1, Last_Pay_Date)),
                    CASE 
                        WHEN Due_Day > DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                            THEN DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                        ELSE Due_Day
                    END
                ),

            FORMAT(
                DATEFROMPARTS(
                    YEAR(DATEADD(MONTH, 1, Last_Pay_Date)),
                    MONTH(DATEADD(MONTH, 1, Last_Pay_Date)),
                    CASE 
                        WHEN Due_Day > DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                            THEN DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                        ELSE Due_Day
                    END
                ),
                'dd MMM yyyy','TH'
            ) AS Next_Due_DateTH

        FROM dbo.tb_Sale_Installment tbh 
        LEFT JOIN tb_Sale_Installment_Payment tbi 
        ON tbh.Install_ID = tbi.Install_ID
        WHERE tbi.Pay_ID = '{Replace(Pay_ID, "'", "''")}'
"
            ' As with the sale query, Rows(0) expects the Pay_ID to exist. The numeric columns are
            ' converted to Double implicitly and must not be NULL.
            Dim dr As DataTable = cmd_excuteTeDataTable()
            Dim Pay_Amount As Double = dr.Rows(0)("Pay_Amount")
            Dim Paid_Total As Double = dr.Rows(0)("Paid_Total")
            Dim Balance_amount As Double = dr.Rows(0)("Balance_amount")
            Dim Receipt_No As String = dr.Rows(0)("Receipt_No").ToString
            Dim Install_ID As String = dr.Rows(0)("Install_ID").ToString
            Dim Last_Pay_DateTH As String = dr.Rows(0)("Last_Pay_DateTH").ToString
            Dim Remark As String = dr.Rows(0)("Remark").ToString
            Dim Next_Due_DateTH As String = dr.Rows(0)("Next_Due_DateTH").ToString


            ' The payment block starts at y 305. Its rows are 20 apart, with labels at x 90 and
            ' values at x 230, so they land at 330, 350, 370, 390 and 410.
            Dim ln_Y_pay As Integer = ln_Y + 30
            e.Graphics.DrawString("รายละเอียดการชำระเงิน (Payment)", fnt_tub_bold, Brushes.Black, tabx(1), ln_Y_pay)
            ln_Y_pay = ln_Y_pay + 25
            FormatString_fnt_Normal(e.Graphics, "เลขที่ใบรับชำระ :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal_bold(e.Graphics, Receipt_No, tabx(4), ln_Y_pay, StringAlignment.Near)
            ln_Y_pay = ln_Y_pay + 20
            FormatString_fnt_Normal(e.Graphics, "วันที่ชำระ :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, Last_Pay_DateTH, tabx(4), ln_Y_pay, StringAlignment.Near)
            ln_Y_pay = ln_Y_pay + 20
            FormatString_fnt_Normal(e.Graphics, "ยอดชำระงวดนี้ :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, Pay_Amount.ToString("#,##0.00"), tabx(4), ln_Y_pay, StringAlignment.Near)
            ln_Y_pay = ln_Y_pay + 20
            FormatString_fnt_Normal(e.Graphics, "หมายเหตุ :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, Remark, tabx(4), ln_Y_pay, StringAlignment.Near)
            ln_Y_pay = ln_Y_pay + 20
            FormatString_fnt_Normal(e.Graphics, "ชำระครั้งถัดไป :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, Next_Due_DateTH, tabx(4), ln_Y_pay, StringAlignment.Near)


            ' The summary heading sits 30 below the last payment row, at y 440, with rows at 465,
            ' 485 and 505. The bill total comes from the sale query, while the paid and balance
            ' amounts come from the installment header.
            ln_Y_pay = ln_Y_pay + 30
            e.Graphics.DrawString("สรุปยอดผ่อนชำระ", fnt_tub_bold, Brushes.Black, tabx(1), ln_Y_pay)
            ln_Y_pay = ln_Y_pay + 25
            FormatString_fnt_Normal(e.Graphics, "ยอดบิลทั้งหมด :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, total_bill.ToString("#,##0.00"), tabx(4), ln_Y_pay, StringAlignment.Near)
            ln_Y_pay = ln_Y_pay + 20
            FormatString_fnt_Normal(e.Graphics, "ยอดชำระแล้ว :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, Paid_Total.ToString("#,##0.00"), tabx(4), ln_Y_pay, StringAlignment.Near)

            ln_Y_pay = ln_Y_pay + 20
            FormatString_fnt_Normal(e.Graphics, "ยอดค้างชำระ :", tabx(2), ln_Y_pay, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, Balance_amount.ToString("#,##0.00"), tabx(4), ln_Y_pay, StringAlignment.Near)


            ' The amount spelled out is the current instalment, not the bill total. It passes
            ' through M_gn.MoneyExt.NumberToThaiWord and is drawn on its own line at y 545.
            ln_Y_pay = ln_Y_pay + 40
            Dim read As M_gn.MoneyExt = New M_gn.MoneyExt()
            e.Graphics.DrawString("จำนวนเงินชำระงวดนี้ : " & read.NumberToThaiWord(Pay_Amount), fnt_Normal, Brushes.Black, tabx(1), ln_Y_pay)

            ln_Y_pay = ln_Y_pay + 40
            ' The signature lines sit at y 585, with the receiver at x 90 and the customer at x
            ' 500. The date lines follow at y 615.
            e.Graphics.DrawString("ลงชื่อผู้รับเงิน .........................................", fnt_Normal, Brushes.Black, tabx(2), ln_Y_pay)
            e.Graphics.DrawString("ลงชื่อลูกค้า .................................................", fnt_Normal, Brushes.Black, tabx(9), ln_Y_pay)
            ln_Y_pay = ln_Y_pay + 30
            e.Graphics.DrawString("วันที่ ........... / ........... / ...........", fnt_Normal, Brushes.Black, tabx(2), ln_Y_pay)
            e.Graphics.DrawString("วันที่ ........... / ........... / ...........", fnt_Normal, Brushes.Black, tabx(9), ln_Y_pay)

            ln_Y_pay = ln_Y_pay + 40
            ' This closing note at y 655 is the last thing drawn. Page height is never checked, so
            ' any added rows must still fit on the page.
            e.Graphics.DrawString("**หมายเหตุ : ลูกค้าจะได้รับใบเสร็จรับเงินก็ต่อเมื่อได้ชำระยอดเงินครบตามจำนวนแล้วเท่านั้น**", fnt_tub_bold, Brushes.Black, tabx(1), ln_Y_pay)
            fnt_14_bold.Dispose()
            fnt_tub_bold.Dispose()
            fnt_Normal.Dispose()
            fnt_mini.Dispose()

        End Sub
        ''' <summary>
        ''' Draws one string in 12-point bold Tahoma with the given horizontal alignment relative to
        ''' xPos. The font and StringFormat are created and disposed on each call.
        ''' </summary>
        Public Sub FormatString_12_Bold(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
            Using fnt_14_bold As New Font("Tahoma", 12, FontStyle.Bold), f As StringFormat = New StringFormat
                f.Alignment = align
                g.DrawString(printString, fnt_14_bold, Brushes.Black, xPos, yPos, f)
            End Using
        End Sub
        ''' <summary>
        ''' Uses the same pattern at 10.5-point regular, the size used for most labels and values on
        ''' the page.
        ''' </summary>
        Public Sub FormatString_fnt_Normal(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
            Using fnt_Normal As New Font("Tahoma", 10.5, FontStyle.Regular), f As StringFormat = New StringFormat
                f.Alignment = align
                g.DrawString(printString, fnt_Normal, Brushes.Black, xPos, yPos, f)
            End Using
        End Sub
        ''' <summary>
        ''' Uses the same pattern at 9 points, for the car details in the right column.
        ''' </summary>
        Public Sub FormatString_fnt_mini(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
            Using fnt_Normal As New Font("Tahoma", 9, FontStyle.Regular), f As StringFormat = New StringFormat
                f.Alignment = align
                g.DrawString(printString, fnt_Normal, Brushes.Black, xPos, yPos, f)
            End Using
        End Sub
        ''' <summary>
        ''' Uses the same pattern at 10.5-point bold, for the bill number and the receipt number.
        ''' </summary>
        Public Sub FormatString_fnt_Normal_bold(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
            Using fnt_Normal As New Font("Tahoma", 10.5, FontStyle.Bold), f As StringFormat = New StringFormat
                f.Alignment = align
                g.DrawString(printString, fnt_Normal, Brushes.Black, xPos, yPos, f)
            End Using
        End Sub
    End Class


End Module
