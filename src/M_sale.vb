' Produces sale receipts in four forms: a Telerik report preview, and GDI printouts on A4,
' landscape A5 and 80mm paper. Each form subtracts any active deposit from the grand total and
' prints the balance. For the GDI forms, a caller creates one of the BasePrinter subclasses and
' calls PrintSaleDocument or Preview with a sale ID. The base class stores the ID and header type,
' resets paging state and lets the PrintDocument raise PrintPage into the subclass override, which
' queries the sale and draws it. Every query is handed to the parameterless
' cmd_excuteTeDataTable/cmd_excuteScalar helpers by first assigning the shared Sql variable, so
' each assignment must come directly before its call. My.Settings values choose the connection,
' the bill header, the logo and the optional lines.
Imports System.Drawing.Printing

Module M_sale
    ''' <summary>
    ''' Doubles each single quote so that a value can sit inside a '...' SQL literal; Nothing
    ''' becomes an empty string. For example, O'Neil becomes O''Neil. Every string-built query in
    ''' the module passes its sale and shop IDs through here.
    ''' </summary>
    Private Function QuoteSqlValue(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Sums the deposits recorded against one sale that carry the status literal in the query. The
    ''' A4, A5 and 80mm printers and the Telerik report all call it to work out the balance line.
    ''' For example, two such deposits of 500 and 1,000 return 1,500.
    ''' </summary>
    Friend Function GetActiveSaleDepositAmount(ByVal saleID As String) As Decimal
        ' A blank or Nothing ID returns 0 without touching the database, so callers then print no
        ' deposit rows.
        If String.IsNullOrWhiteSpace(saleID) Then Return 0D
        M_cn.connect()
        ' An empty switch setting selects M_cn.Cn, and any other value selects Cn2. This is the
        ' same setting that chooses between Cn_Report and Cn_Report2 in PrintReceiptReportA4. The
        ' connection belongs to M_cn: only the command is disposed here, and the connection is
        ' neither closed nor disposed.
        Dim connection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cn.Cn, M_cn.Cn2)
        ' ISNULL turns the SUM over zero matching rows into 0, so ExecuteScalar returns a number
        ' rather than DBNull when a sale has no deposits.
        Using command As New SqlClient.SqlCommand("SELECT ISNULL(SUM(Deposit_Amount), 0) FROM dbo.tb_Sale_Deposit WHERE SA_ID=@SA_ID AND Deposit_Status=N'ใช้งาน'", connection)
            ' Unlike the other queries in the module, this one passes the ID as a parameter,
            ' trimmed and typed as NVARCHAR(50).
            command.Parameters.Add("@SA_ID", SqlDbType.NVarChar, 50).Value = saleID.Trim()
            Return Convert.ToDecimal(command.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Fills the Telerik receipt's amount-in-words box with the balance. When a deposit exists, it
    ''' also adds deposit and balance rows to the report's SA_ID group footer. grandTotal is
    ''' expected to already include VAT; PrintReceiptReportA4 passes SaleEx_Vat + S_Vat.
    ''' </summary>
    Friend Sub ApplySaleDepositToReceiptReport(ByVal report As Print_RECIEPET, ByVal saleID As String, ByVal grandTotal As Decimal)
        Dim depositAmount As Decimal = GetActiveSaleDepositAmount(saleID)
        ' The balance is clamped at zero. A grand total of 5,000 with a 1,500 deposit gives 3,500.
        ' With a 6,000 deposit it gives 0, not -1,000, and the words box then spells out zero.
        Dim balanceAmount As Decimal = Math.Max(0D, grandTotal - depositAmount)
        Dim moneyExt = New MoneyExt
        ' The amount-in-words box shows the balance, not the grand total. With no deposit the
        ' balance equals the grand total.
        report.Txt_Total_TEXT.Value = "( " & moneyExt.NumberToThaiWord(Convert.ToDouble(balanceAmount)) & " )"

        ' With no deposit, the footer keeps only its designed items; the words box has already
        ' been set to the full total at this point.
        If depositAmount <= 0D Then Return
        ' There are two identical sets of label/value boxes: one with labels at x 9.225 cm and one
        ' at x 23.77 cm. Each value starts where its 2.1 cm label ends (9.225 + 2.1 = 11.325,
        ' 23.77 + 2.1 = 25.87). Deposit rows sit at y 1.3 cm and balance rows at 1.72 cm, which is
        ' 0.42 apart for 0.4 cm tall boxes. The numeric suffixes keep the item names unique within
        ' the section.
        Dim items() As Telerik.Reporting.ReportItemBase = {
            CreateDepositReportTextBox("DepositLabel1", "หักค่ามัดจำ :", 9.225, 1.3, 2.1, False),
            CreateDepositReportTextBox("DepositValue1", depositAmount.ToString("#,##0.00"), 11.325, 1.3, 2.0, False),
            CreateDepositReportTextBox("BalanceLabel1", "ยอดคงเหลือ :", 9.225, 1.72, 2.1, True),
            CreateDepositReportTextBox("BalanceValue1", balanceAmount.ToString("#,##0.00"), 11.325, 1.72, 2.0, True),
            CreateDepositReportTextBox("DepositLabel2", "หักค่ามัดจำ :", 23.77, 1.3, 2.1, False),
            CreateDepositReportTextBox("DepositValue2", depositAmount.ToString("#,##0.00"), 25.87, 1.3, 1.905, False),
            CreateDepositReportTextBox("BalanceLabel2", "ยอดคงเหลือ :", 23.77, 1.72, 2.1, True),
            CreateDepositReportTextBox("BalanceValue2", balanceAmount.ToString("#,##0.00"), 25.87, 1.72, 1.905, True)
        }
        ' The boxes are added after the report object is built and before it is rendered, so they
        ' print with the footer's existing items.
        report.sA_IDGroupFooterSection.Items.AddRange(items)
    End Sub

    ''' <summary>
    ''' Builds one 9-point Tahoma text box at a position given in centimetres. The width is passed
    ''' in and the height is fixed at 0.4 cm. Right alignment makes the label text and the amounts
    ''' end flush at each box's right edge.
    ''' </summary>
    Private Function CreateDepositReportTextBox(ByVal name As String, ByVal value As String, ByVal x As Double, ByVal y As Double, ByVal width As Double, ByVal bold As Boolean) As Telerik.Reporting.TextBox
        Dim textBox = New Telerik.Reporting.TextBox
        textBox.Name = name
        textBox.Value = value
        textBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(x), Telerik.Reporting.Drawing.Unit.Cm(y))
        textBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(width), Telerik.Reporting.Drawing.Unit.Cm(0.4))
        textBox.Style.Font.Name = "Tahoma"
        textBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        textBox.Style.Font.Bold = bold
        textBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Return textBox
    End Function

    ' =========================================================
    ' ฟังก์ชันช่วย Format ตัวอักษร (คงไว้ตามเดิม)
    ' =========================================================
    Public Sub FormatString_12_Bold(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
        ' The four module-level helpers draw text with a fresh Tahoma font and StringFormat on
        ' each call, both disposed at once. Inside PrinterSaleReceiptA4 and its subclass,
        ' same-named class members take precedence. Only PrinterSaleReceipt80mm, which inherits
        ' BasePrinter directly, uses these 12-point and 10.5-point versions.
        Using f As New System.Drawing.Font("Tahoma", 12, System.Drawing.FontStyle.Bold), drawFormat As New System.Drawing.StringFormat
            drawFormat.Alignment = align
            g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub

    ''' <summary>
    ''' Uses regular 10.5-point Tahoma. The align value sets StringFormat.Alignment, so Far
    ''' right-aligns the text so that it ends at xPos and Center centres it on xPos.
    ''' </summary>
    Public Sub FormatString_fnt_Normal(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
        Using f As New System.Drawing.Font("Tahoma", 10.5), drawFormat As New System.Drawing.StringFormat
            drawFormat.Alignment = align
            g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub

    ''' <summary>
    ''' Draws in 9-point regular Tahoma.
    ''' </summary>
    Public Sub FormatString_fnt_mini(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
        Using f As New System.Drawing.Font("Tahoma", 9), drawFormat As New System.Drawing.StringFormat
            drawFormat.Alignment = align
            g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub

    ''' <summary>
    ''' Draws in 10.5-point bold Tahoma. The 80mm printer uses it for the balance and the longer
    ''' bill titles.
    ''' </summary>
    Public Sub FormatString_fnt_Normal_bold(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
        Using f As New System.Drawing.Font("Tahoma", 10.5, System.Drawing.FontStyle.Bold), drawFormat As New System.Drawing.StringFormat
            drawFormat.Alignment = align
            g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub

    ' ========================================================================================================================
    ' ====== ฟังก์ชันพิมพ์ใบเสร็จรับเงิน (Telerik sale report) ======
    ' ========================================================================================================================    

    Public Sub PrintReceiptReportA4(ByVal saleID As String)
        ' Shows the sale as a Telerik Print_RECIEPET report in the preview form instead of drawing
        ' it with GDI. The query is built once and used twice: first through cmd_excuteTeDataTable
        ' to read the totals, then as the report's own SelectCommand. The report therefore fetches
        ' its rows itself when it renders.
        Dim dt_temp As DataTable
        Dim TotalVat As Decimal
        ' The wait cursor stays until the modal preview closes, because the reset to Default runs
        ' only after ShowDialog returns.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' ดึงข้อมูลการขาย (ใส่ alias ให้ถูกต้อง)
        Sql =
            "SELECT 
            sl.FT_Date, sl.SA_Date, sl.SA_ID, sl.Cus_ID, sl.SA_Qty, sl.SA_Total_Sale, 
            sl.SA_Discount, sl.SA_Total_SaleNex, sl.SaleEx_Vat, sl.S_Vat, sl.Shop_ID, sl.SA_Remark, 
            cs.Cus_Name_Last, cs.Cus_Address, cs.Cus_Address2, cs.Cus_Phone, cs.Cus_Email, cs.Cus_Tax_ID, 
            si.Prd_ID, si.Prd_Name, si.Prd_Unit, si.Prd_Qty, si.Prd_Sale, si.prd_Discount, 
            si.Total_prd_Discount, si.Total_Prd_SaleNex, sl.Vat_Persen, sl.Car_Vin, sl.Car_Mile, 
            sl.SA_Discou_Bill, cr.Car_EngNo,cr.Car_Bran, cr.Car_RegNo, cr.Car_Model, cr.Car_Color, sl.Receipet_Date, 
            sl.SA_Recive_Money, sl.SA_Rv_Credit_Money, sl.Oln_Monney, sl.SA_Ton_Money, sh.Shop_Name, sh.Shop_Address, 
            sh.Shop_Address2, sh.Shop_Phone, sh.Shop_Email, sh.Shop_Tax_ID 
            FROM tb_Sale sl
            INNER JOIN tb_Customer cs ON sl.Cus_ID = cs.Cus_ID 
            INNER JOIN tb_Sale_Detail si ON sl.SA_ID = si.SA_ID 
            INNER JOIN tb_Product p ON si.Prd_ID = p.Prd_ID 
            INNER JOIN tb_Car cr ON sl.Car_Vin = cr.Car_Vin 
            INNER JOIN tb_Shop sh ON sl.Shop_ID = sh.Shop_ID WHERE sl.SA_ID='" & QuoteSqlValue(saleID) & "'"

        ' The join with tb_Sale_Detail yields one row per sold item, and each row repeats the
        ' sale-level columns. Row 0 alone is therefore enough for the sale totals. The inner joins
        ' also mean that a sale without a matching customer, car, shop or detail row returns no
        ' rows at all.
        dt_temp = cmd_excuteTeDataTable()

        ' สร้าง report
        Dim report As New Print_RECIEPET
        ' ตั้ง DataSource แบบ SQL (เพื่อให้โค้ด report ดึงข้อมูลได้)
        Dim ds As New Telerik.Reporting.SqlDataSource()
        ' Both branches use the same SELECT; only the report connection string follows the switch
        ' setting, in step with GetActiveSaleDepositAmount.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ds.ConnectionString = Cn_Report
            ds.SelectCommand = Sql
        Else
            ds.ConnectionString = Cn_Report2
            ds.SelectCommand = Sql
        End If
        With report

            ' ควบคุมการแสดง Tax ID ในเทมเพลต/หน้าจอ
            If My.Settings.Bill_Heath_Recipe = "ใบเสร็จรับเงิน" Then
                ' When the bill header setting is the receipt value, the shop and customer tax ID
                ' fields and the customer tax label are hidden. All other header values leave them
                ' as designed.
                .Txt_Shop_Tax_id.Visible = False
                .Txt_Tax_cus.Visible = False
                .Lbl_Tax_Cus.Visible = False
            End If
            ' Rows(0) requires at least one row from the query. The grand total is the pre-VAT
            ' amount plus the VAT, for example 1,000 + 70 = 1,070.
            TotalVat = Convert.ToDecimal(dt_temp.Rows(0)("SaleEx_Vat")) + Convert.ToDecimal(dt_temp.Rows(0)("S_Vat"))
            ' The deposit rows and the balance-in-words text are applied before the data source is
            ' attached, so they are already in the report when the viewer renders it.
            ApplySaleDepositToReceiptReport(report, saleID, TotalVat)

        End With

        '' set datasource ให้ report
        report.DataSource = ds

        ' The report is handed to the shared preview form's viewer and refreshed, and ShowDialog
        ' blocks until the user closes the form.
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.ReportSource = report
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.RefreshReport()
        frm_Repot_Print_Preview.ShowDialog()
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub


    ' ========================================================================================================================
    ' ====== รับข้อมูลจาก tb_Sale, tb_Sale_Detail, tb_Sale_Detail_PK, tb_Car, tb_Product, tb_Customer, tb_Shop =============
    ' ====== สำหรับการพิมพ์ Print ผ่าน BasePrinter ด้วย GDI ==============================================================
    ' ====== Extention ของ Class/Module M_sale =============================================================================
    ' ========================================================================================================================
    ' ปรับปรุง M_sale.vb ให้ใช้ BasePrinter สำหรับจัดการการพิมพ์ และแยกแต่ละขนาดกระดาษเป็น class ย่อย
    ' 1. รวมตัวแปร PrintDocument, SA_ID, Bill_Heath_Recipe จาก PrinterSaleReceipt
    ' 2. แต่ละ class จะมี sub PrintPage (PrintAction) แยกกัน
    ' 3. method พิมพ์/preview ใช้ BasePrinter ร่วมกัน
    ' 4. หลีกเลี่ยง Module level printing ไม่ให้เกี่ยวข้องกันระหว่าง class แต่ละขนาด

    ''' <summary>
    ''' Base printer สำหรับระบบใบเสร็จใบกำกับภาษี
    ''' ใช้ร่วมกันทุก class เพื่อป้องกันปัญหาตัวแปรกระจาย
    ''' และลดโค้ด GDI printing ที่ซ้ำซ้อน
    ''' </summary>
    Public MustInherit Class BasePrinter
        ' ==== 1. MEMBER VARIABLES ที่ใช้ร่วมกัน ====
        Protected SA_ID As String
        ''' <summary>
        ''' SA_ID holds the full sale key used in every WHERE clause. Bill_Heath_Recipe holds the
        ''' header type that chooses the title, the pay-date row, the signature wording and the
        ''' receipt note. Both are set by SetPrintData before any page is drawn, and each printer
        ''' instance has its own copy.
        ''' </summary>
        Protected Bill_Heath_Recipe As String

        ' ===== Global Member ร่วมกันทุก Class Printer =====
        ''' <summary>
        ''' PrintDocument GDI หลัก ใช้ร่วมกันจากทุก printer
        ''' </summary>
        Protected WithEvents _doc As New PrintDocument

        ''' <summary>
        ''' งาน GDI printing ที่แต่ละ class ต้อง override
        ''' </summary>
        Protected MustOverride Sub _doc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles _doc.PrintPage
        ''' <summary>
        ''' ใส่ค่าข้อมูล sale และ billHeathRecipe จากข้างนอก
        ''' </summary>
        Protected Sub SetPrintData(saleID As String, billHeathRecipe As String)
            ' The PrintPage overrides read these fields, so they must be set before _doc.Print()
            ' or the preview starts.
            SA_ID = saleID
            ' A blank or whitespace argument falls back to the saved setting. Callers can
            ' therefore omit the optional parameter and still get the configured header.
            Me.Bill_Heath_Recipe = If(
                String.IsNullOrWhiteSpace(billHeathRecipe),
                My.Settings.Bill_Heath_Recipe,
                billHeathRecipe)

        End Sub

        ''' <summary>
        ''' reset ตัวแปรช่วยควบคุม print แบบ multi-page
        ''' ต้อง override เฉพาะถ้าต้องการ
        ''' </summary>
        Protected Overridable Sub ResetPrintState()
            ' ค่าเริ่มต้น: ไม่ทำอะไร
        End Sub

        ''' <summary>
        ''' พิมพ์เอกสารจริง (เรียก .Print())
        ''' </summary>
        Public Sub PrintSaleDocument(saleID As String, Optional billHeathRecipe As String = "")
            ' The order matters: data first, then the paging state reset, then Print. Print raises
            ' PrintPage once per page until the handler leaves HasMorePages false.
            SetPrintData(saleID, billHeathRecipe)
            ResetPrintState()
            ' The page events run during this call and reach the subclass's _doc_PrintPage through
            ' the Handles clause on the MustOverride declaration.
            _doc.Print()
        End Sub

        ''' <summary>
        ''' Preview เอกสารในหน้าต่าง PrintPreviewDialog MDI friendly
        ''' </summary>
        Public Sub PreviewSaleDocument(saleID As String, Optional billHeathRecipe As String = "")
            ' Does the same preparation as PrintSaleDocument. The dialog then renders the pages by
            ' running the same PrintPage handler, and printing from the dialog runs it again. For
            ' that reason, A5L resets its own state after the last page.
            SetPrintData(saleID, billHeathRecipe)
            ResetPrintState()

            ' The Using block disposes the dialog after it closes. The PrintDocument stays with
            ' the printer instance and can be reused.
            Using ppd As New PrintPreviewDialog With {
                .Document = _doc,
                .ClientSize = New Size(900, 900)
            }

                ' A Zoom of 1 shows the page at 100% inside the 900 by 900 client area.
                ppd.PrintPreviewControl.Zoom = 1
                ppd.ShowDialog()
            End Using
        End Sub

        ''' <summary>
        ''' alias เทียบ API ใช้งาน
        ''' </summary>
        Public Sub Preview(saleID As String, Optional billHeathRecipe As String = "")
            ' Passes straight through to PreviewSaleDocument with the same arguments.
            PreviewSaleDocument(saleID, billHeathRecipe)
        End Sub

    End Class

    ' ========================================================================================================================
    ' ====== ใบเสร็จ A4 (BasePrinter ใหม่) ==================================================================================
    ' ========================================================================================================================
    ''' <summary>
    ''' Printer สำหรับใบเสร็จขนาด A4
    ''' ประกอบด้วยการ query ข้อมูล sale detail และลงรายละเอียด GDI
    ''' ใช้ตัวแปลงที่จำเป็นจาก module M_cn และ shared var จาก M_sale เดิม
    ''' </summary>
    Public Class PrinterSaleReceiptA4
        Inherits M_sale.BasePrinter

        ''' <summary>
        ''' Subroutine งานพิมพ์ใบเสร็จ A4 ตาม layout เดิม
        ''' </summary>
        Protected Overrides Sub _doc_PrintPage(sender As Object, e As PrintPageEventArgs)

            ' ====== ประกาศตัวแปร Layout ======
            Dim CollumX(17) As Integer
            ' These x positions are shared by the header, the item table and the footer; index 0
            ' is not used. The right-hand info block keys on CollumX(12) = 650 and the totals end
            ' at CollumX(15) = 780, so changing one value moves every element placed on it.
            CollumX(1) = 50 : CollumX(2) = 90 : CollumX(3) = 130 : CollumX(4) = 230 : CollumX(5) = 260 : CollumX(6) = 310 : CollumX(7) = 360 : CollumX(8) = 410 : CollumX(9) = 500 : CollumX(10) = 530 : CollumX(11) = 600 : CollumX(12) = 650 : CollumX(13) = 680 : CollumX(14) = 720 : CollumX(15) = 780 : CollumX(16) = 820 : CollumX(17) = 870

            ' The fonts are disposed when the handler ends, including on the early Return.
            ' fntNormalBold is in fact regular weight, so the shop name prints unbolded.
            Using fntHead11Bold As New Font("Tahoma", 11, FontStyle.Bold),
                  fntNormalBold As New Font("Tahoma", 10, FontStyle.Regular),
                  fntNormal As New Font("Tahoma", 10),
                  fntNormal2 As New Font("Tahoma", 9)

            ' ====== Query Data - เฉพาะใบเดียว ======
            Sql =
                "SELECT SUBSTRING(sl.SA_ID, CHARINDEX('-', sl.SA_ID) + 1, 12) AS SA_ID, sl.SA_Date, sl.FT_Date, sl.Cus_ID, 
                         sl.SA_Qty, sl.SA_Total_Sale, sl.SA_Discount, sl.SA_Discou_Bill, sl.SA_Total_SaleNex, sl.SA_Total_Cos, sl.SA_Status, sl.SA_Recive_Money, sl.SA_Rv_Credit_Money, 
                         sl.SA_Ton_Money, sl.PO_Number, sl.Delivery_Date, sl.Taxinvoice_Date, sl.Receipet_Date, sl.SA_Discou_Bill, sl.PO_Date_RV, sl.User_Name, 
                         sl.SA_Remark, sl.Shop_ID, format(sl.SA_Pay_Date,'dd-MM-yyyy','TH')as SA_Pay_Date_TH, sl.Car_Vin, car.Car_Bran,car.Car_Model,car.Car_Color,car.Car_EngNo,car.Car_RegNo, sl.Car_Mile, format(sl.FT_Date,'dd-MM-yyyy','TH')as FT_DateTH, format(sl.Car_Date_RV,'dd-MM-yyyy','TH')as Car_Date_RVTH, sl.User_Tech1, sl.User_Tech2, sl.User_Tech3, 
                         sl.Oln_Monney, sl.SaleEx_Vat, sl.S_Vat, sl.vat_type, sl.PC_name, sh.Shop_Name, sh.Shop_Detail, sh.Shop_Address, sh.Shop_Address2, sh.Shop_Phone, 
                         sh.Shop_Email, sh.Shop_Tax_ID, cs.Cus_Name_Last, cs.Cus_Address, cs.Cus_Address2, cs.Cus_Email, cs.Cus_Phone, cs.Cus_Tax_ID, sh.BK_Name,sh.BK_Number
         FROM           dbo.tb_Sale sl 
         INNER JOIN dbo.tb_Car car ON sl.Car_Vin = car.Car_Vin
         INNER JOIN dbo.tb_Shop sh ON sl.Shop_ID = sh.Shop_ID
         INNER JOIN dbo.tb_Customer cs ON sl.Cus_ID = cs.Cus_ID
        where sl.Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' AND sl.SA_ID='" & QuoteSqlValue(SA_ID) & "'"

            ' The sale row is filtered by both the shop shown in frm_main's status label and
            ' SA_ID. The SA_ID column is cut to the text after the first dash, up to 12
            ' characters. For example, AB-2501-0007 gives 2501-0007. Because CHARINDEX returns 0
            ' when there is no dash, the first 12 characters are used instead.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' The three dates arrive already formatted as dd-MM-yyyy strings by SQL FORMAT, so no
            ' date conversion happens on the client.
            Dim FT_DateTH As String = dt.Rows(0)("FT_DateTH").ToString
            Dim Car_Date_RVTH As String = dt.Rows(0)("Car_Date_RVTH").ToString
            Dim SA_Pay_Date_TH As String = dt.Rows(0)("SA_Pay_Date_TH").ToString
            Dim VatType = dt.Rows(0)("vat_type").ToString()
            ' The database values are added late-bound. For example, an item discount of 50 and a
            ' bill discount of 20 show as a discount of 70.00.
            Dim Total_Discount As Double = dt.Rows(0)("SA_Discount") + dt.Rows(0)("SA_Discou_Bill")
            Dim TotalVat As Double = dt.Rows(0)("SaleEx_Vat") + dt.Rows(0)("S_Vat")
            ' The balance is clamped at zero, as in ApplySaleDepositToReceiptReport; a total of
            ' 1,070 with a 300 deposit leaves 770.
            Dim receiptDepositAmount As Decimal = GetActiveSaleDepositAmount(SA_ID)
            Dim receiptBalanceAmount As Decimal = Math.Max(0D, Convert.ToDecimal(TotalVat) - receiptDepositAmount)

            ' An unrecognised header type shows an error and the settings dialog, then ends the
            ' page with nothing more drawn. HasMorePages stays false, so the job ends after this
            ' page.
            If Not DrawA4BillHeader(e.Graphics, fntHead11Bold, fntNormal, CollumX) Then
                Return
            End If

            ' String comparison with Nothing treats Nothing as an empty string, so both an unset
            ' and an empty setting skip the logo. The stored value must be valid Base64 image
            ' data.
            If My.Settings.Shop_image <> Nothing Then
                Dim bytimg() As Byte = Convert.FromBase64String(My.Settings.Shop_image)
                Using ms As New System.IO.MemoryStream(bytimg), img As Image = Image.FromStream(ms)
                    e.Graphics.DrawImage(img, 30, 15, 90, 90)
                End Using
                ' With a logo drawn at x 30 and 90 wide (ending at 120), the shop lines move to
                ' CollumX(3) = 130 so they start just right of it; without a logo they start at
                ' CollumX(1) = 50.
                e.Graphics.DrawString("" & dt.Rows(0)("Shop_Name").ToString, fntNormalBold, Brushes.Black, CollumX(3), 20)
                e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address").ToString, fntNormal, Brushes.Black, CollumX(3), 40)
                e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address2").ToString, fntNormal, Brushes.Black, CollumX(3), 60)
                e.Graphics.DrawString("Tel : " & dt.Rows(0)("Shop_Phone").ToString, fntNormal, Brushes.Black, CollumX(3), 80)
                e.Graphics.DrawString("Email : " & dt.Rows(0)("Shop_Email").ToString, fntNormal, Brushes.Black, CollumX(3), 100)
                ' The shop tax ID and the customer block always start at CollumX(1), whether or
                ' not a logo is drawn, since they sit below the 15 to 105 band the logo occupies.
                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Shop_Tax_ID").ToString, fntNormal, Brushes.Black, CollumX(1), 120)

                e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & dt.Rows(0)("Cus_Name_Last").ToString, fntNormal, Brushes.Black, CollumX(1), 150)
                e.Graphics.DrawString("ที่อยู่/Address : " & dt.Rows(0)("Cus_Address").ToString, fntNormal, Brushes.Black, CollumX(1), 170)
                e.Graphics.DrawString("" & dt.Rows(0)("Cus_Address2").ToString & "  Tel : " & dt.Rows(0)("Cus_Phone").ToString, fntNormal, Brushes.Black, CollumX(1), 190)

                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Cus_Tax_ID").ToString(), fntNormal, Brushes.Black, CollumX(1), 230)
            Else
                e.Graphics.DrawString("" & dt.Rows(0)("Shop_Name").ToString, fntNormalBold, Brushes.Black, CollumX(1), 20)
                e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address").ToString, fntNormal, Brushes.Black, CollumX(1), 40)
                e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address2").ToString, fntNormal, Brushes.Black, CollumX(1), 60)
                e.Graphics.DrawString("Tel : " & dt.Rows(0)("Shop_Phone").ToString, fntNormal, Brushes.Black, CollumX(1), 80)
                e.Graphics.DrawString("Email : " & dt.Rows(0)("Shop_Email").ToString, fntNormal, Brushes.Black, CollumX(1), 100)
                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Shop_Tax_ID").ToString, fntNormal, Brushes.Black, CollumX(1), 120)

                e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & dt.Rows(0)("Cus_Name_Last").ToString, fntNormal, Brushes.Black, CollumX(1), 150)
                e.Graphics.DrawString("ที่อยู่/Address : " & dt.Rows(0)("Cus_Address").ToString, fntNormal, Brushes.Black, CollumX(1), 170)
                e.Graphics.DrawString("" & dt.Rows(0)("Cus_Address2").ToString & "  Tel : " & dt.Rows(0)("Cus_Phone").ToString, fntNormal, Brushes.Black, CollumX(1), 190)

                e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Cus_Tax_ID").ToString(), fntNormal, Brushes.Black, CollumX(1), 230)
            End If

            ' --------------------------------------------------------------------------------------------------------
            '[BILL NO] 
            FormatString_fnt_Normal(e.Graphics, "เลขที่ขาย/Bil No :", CollumX(12), 70, StringAlignment.Far)
            ' Each row of the right-hand block draws its label right-aligned to end at x 650 and
            ' its value left-aligned from x 650. The leading space in the value keeps the two
            ' apart. Rows are 20 apart, from y 70 to y 250.
            FormatString_fnt_Normal_bold(e.Graphics, " " & dt.Rows(0)("SA_ID").ToString, CollumX(12), 70, StringAlignment.Near)
            ' --------------------------------------------------------------------------------------------------------
            '[DATE]
            FormatString_fnt_Normal(e.Graphics, "วันที่บริการ/Date :", CollumX(12), 90, StringAlignment.Far)
            FormatString_fnt_Normal(e.Graphics, " " & FT_DateTH, CollumX(12), 90, StringAlignment.Near)
            '-----------------------------------------------------------------------------------------------------------
            '[Car Recive Date]
            FormatString_fnt_Normal(e.Graphics, "วันที่รับรถ/Date :", CollumX(12), 110, StringAlignment.Far)
            FormatString_fnt_Normal(e.Graphics, " " & Car_Date_RVTH, CollumX(12), 110, StringAlignment.Near)
            '-----------------------------------------------------------------------------------------------------------
            '[SALE Pay Date]
            If Bill_Heath_Recipe = "ใบเสร็จรับเงิน" OrElse Bill_Heath_Recipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                ' The pay-date row is drawn only for the receipt and tax-invoice/receipt headers;
                ' for the other headers, y 130 stays blank.
                FormatString_fnt_Normal(e.Graphics, "วันที่ชำระ :", CollumX(12), 130, StringAlignment.Far)
                FormatString_fnt_Normal(e.Graphics, " " & SA_Pay_Date_TH, CollumX(12), 130, StringAlignment.Near)
            End If
            '-----------------------------------------------------------------------------------------------------------
            '[Car Vin No]
            FormatString_fnt_Normal(e.Graphics, "เลขตัวถัง/Vin No :", CollumX(12), 150, StringAlignment.Far)
            ' The VIN, engine number, model and colour values use the 9-point helper, so long
            ' codes take less width than the 10-point labels.
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Vin").ToString, CollumX(12), 150, StringAlignment.Near)
            '------------------------------------------------------------------------------------------------------------
            '[Car Eng No]
            FormatString_fnt_Normal(e.Graphics, "เลขเครื่อง/Eng No :", CollumX(12), 170, StringAlignment.Far)
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_EngNo").ToString, CollumX(12), 170, StringAlignment.Near)
            '------------------------------------------------------------------------------------------------------------
            '[Car Model]
            FormatString_fnt_Normal(e.Graphics, "รุ่นรถ/Model :", CollumX(12), 190, StringAlignment.Far)
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Model").ToString, CollumX(12), 190, StringAlignment.Near)
            '------------------------------------------------------------------------------------------------------------
            '[Car Color]
            FormatString_fnt_Normal(e.Graphics, "สีรถ/Color :", CollumX(12), 210, StringAlignment.Far)
            FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Color").ToString, CollumX(12), 210, StringAlignment.Near)
            ' -------------------------------------------------------------------------------------------------------------
            '[Car Reg]
            FormatString_fnt_Normal(e.Graphics, "เลขทะเบียน/Reg No :", CollumX(12), 230, StringAlignment.Far)
            FormatString_fnt_Normal(e.Graphics, " " & dt.Rows(0)("Car_RegNo").ToString, CollumX(12), 230, StringAlignment.Near)
            '------------------------------------------------------------------------------------------------------------
            '[Car Mile]  
            FormatString_fnt_Normal(e.Graphics, "ระยะทาง :", CollumX(12), 250, StringAlignment.Far)
            ' The mileage is shown as a whole number with thousands separators, for example
            ' 12345.6 becomes 12,346 km.
            FormatString_fnt_Normal(e.Graphics, " " & CDbl(dt.Rows(0)("Car_Mile")).ToString("#,##0") & " กม.", CollumX(12), 250, StringAlignment.Near)

            ' -------------------------------------------------------------------------------------------------------------
            'แสดง อาการ/รายการแจ้งซ่อม
            Dim HeightLine As Integer = 250

            ' 1. นับจำนวนแถวก่อน
            Sql = "SELECT SA_ID,PK_ID,PK_Name FROM tb_Sale_Detail_PK WHERE SA_ID='" & QuoteSqlValue(SA_ID) & "' "
            ' Reads the repair items listed for the sale. HeightLine starts at 250, the mileage
            ' row, so the section begins below the right-hand info block.
            Dim dt_temp As DataTable = cmd_excuteTeDataTable()

            ' 2. เฉพาะกรณีมีแถว ถึงวาดเส้น/ข้อความ
            If dt_temp.Rows.Count >= 1 Then
                ' When repair items exist, a rule is drawn at 276, HeightLine becomes 275 and the
                ' section title sits at 280.
                e.Graphics.DrawLine(Pens.Black, CollumX(1), HeightLine + 26, 780, HeightLine + 26)
                HeightLine += 25

                ' Within this class this call uses the class's own 10-point bold helper, not the
                ' module's 12-point one.
                FormatString_12_Bold(e.Graphics, " **อาการ/รายการแจ้งซ่อม** ", CollumX(1), HeightLine + 5, StringAlignment.Near)
            End If

            ' 3. ขยับเส้นสำหรับรายการ
            HeightLine += 5

            ' 4. วนลูปพิมพ์รายการ PK
            For i As Integer = 0 To dt_temp.Rows.Count - 1
                ' Each repair item advances 20. With two items the rows land at 300 and 320 (275 +
                ' 5 + 20 + 20), and the product table then starts at 345. With no items the table
                ' starts at 280.
                HeightLine += 20
                Dim pk(3) As String
                pk(1) = (i + 1).ToString()
                pk(2) = dt_temp.Rows(i).Item("PK_ID").ToString
                pk(3) = dt_temp.Rows(i).Item("PK_Name").ToString

                e.Graphics.DrawString(pk(1), fntNormal, Brushes.Black, CollumX(1), HeightLine)
                ' The item ID is drawn 15 left of CollumX(2) and the name 50 right of CollumX(3),
                ' so the three fields keep clear of one another.
                e.Graphics.DrawString(pk(2), fntNormal, Brushes.Black, CollumX(2) - 15, HeightLine)
                e.Graphics.DrawString(pk(3), fntNormal, Brushes.Black, CollumX(3) + 50, HeightLine)
            Next

            ' --------------------------------------------------------------------------------------------------------------
            'ตาราง สินค้า
            Dim HeightLineSP As Integer = HeightLine + 25
            ' เส้น
            e.Graphics.DrawLine(Pens.Black, CollumX(1), HeightLineSP, 780, HeightLineSP)
            'Column
            e.Graphics.DrawString("ลำดับ", fntNormal, Brushes.Black, CollumX(1), HeightLineSP)
            ' The product table heading is in two rows: Thai captions at HeightLineSP and English
            ' captions 15 below, followed by a rule 35 below the first row.
            e.Graphics.DrawString("รหัสสินค้า", fntNormal, Brushes.Black, CollumX(2), HeightLineSP)
            e.Graphics.DrawString("รายการ/รายละเอียด", fntNormal, Brushes.Black, CollumX(4), HeightLineSP)

            ' The quantity, unit price and discount captions are centred on their column x, and
            ' the total caption ends at CollumX(15). The item rows use the same alignments so that
            ' captions and values line up.
            FormatString_fnt_Normal(e.Graphics, "จำนวน", CollumX(10), HeightLineSP, StringAlignment.Center)
            FormatString_fnt_Normal(e.Graphics, "ราคา/หน่วย", CollumX(11), HeightLineSP, StringAlignment.Center)
            FormatString_fnt_Normal(e.Graphics, "ส่วนลด", CollumX(13), HeightLineSP, StringAlignment.Center)
            FormatString_fnt_Normal(e.Graphics, "รวมราคา", CollumX(15), HeightLineSP, StringAlignment.Far)

            '--------------------------------------------------------------------------------------------------------------
            Dim HeightLineSP_eng As Integer = HeightLineSP + 15
            e.Graphics.DrawString("No", fntNormal2, Brushes.Black, CollumX(1), HeightLineSP_eng)
            e.Graphics.DrawString("Item Code", fntNormal2, Brushes.Black, CollumX(2), HeightLineSP_eng)
            e.Graphics.DrawString("Description", fntNormal2, Brushes.Black, CollumX(4), HeightLineSP_eng)
            FormatString_fnt_mini(e.Graphics, "Qty", CollumX(10), HeightLineSP_eng, StringAlignment.Center)
            FormatString_fnt_mini(e.Graphics, "Unit Price", CollumX(11), HeightLineSP_eng, StringAlignment.Center)
            FormatString_fnt_mini(e.Graphics, "Discount", CollumX(13), HeightLineSP_eng, StringAlignment.Center)
            FormatString_fnt_mini(e.Graphics, "Total Price", CollumX(15), HeightLineSP_eng, StringAlignment.Far)
            ' This rule closes the heading band; the item rows start below it.
            e.Graphics.DrawLine(Pens.Black, CollumX(1), HeightLineSP_eng + 20, 780, HeightLineSP_eng + 20)
            '-------------------------------------------------------------------------------------------------

            If dt_temp.Rows.Count >= 1 Then
                ' dt_temp still holds the repair-item rows here, so the item section title appears
                ' only when repair items exist. The title adds 20 to the table start, so the first
                ' item drops from 320 to 340.
                HeightLineSP_eng = HeightLineSP_eng + 20
                FormatString_12_Bold(e.Graphics, " **รายการสินค้า/อะไหล่และค่าบริการ** ", CollumX(1), HeightLineSP_eng + 5, StringAlignment.Near)

            End If

            ' product
            Dim HeightLine2 As Integer = HeightLineSP_eng + 5

            ' เพิ่ม PartNO และแสดง PartNO ใน Print_Reciplet ถ้า PrintOEM ให้แสดง PartNO เป็น OEM
            Sql = "
            SELECT 
                p.Prd_ID,
                p.Prd_Name,
                p.Prd_Unit,
                p.Part_NO,
                p.PrintOEM,
                p.Prd_Bran,
                p.Prd_Detail,
                sli.Shop_ID,
                sli.SA_ID,
                sli.Prd_Qty,
                sli.Prd_Sale,
                sli.prd_Discount,
                p.Prd_Lot,
                p.Part_ID
            FROM tb_Sale_Detail AS sli 
            INNER JOIN tb_Product AS p ON sli.Prd_ID = p.Prd_ID 
            WHERE sli.Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' 
              AND sli.SA_ID='" & QuoteSqlValue(SA_ID) & "' "

            ' dt_temp now switches from the repair items to the sold items joined with product
            ' data, filtered by shop and sale.
            dt_temp = cmd_excuteTeDataTable()
            ' One array is reused for every row; index 0 is not used and each slot is overwritten
            ' before drawing.
            Dim strItems(7) As String
            For Idx As Integer = 0 To dt_temp.Rows.Count - 1
                HeightLine2 += 20
                strItems(1) = (Idx + 1).ToString()
                strItems(2) = dt_temp.Rows(Idx).Item("Prd_ID").ToString
                Dim Prd_Name As String = dt_temp.Rows(Idx).Item("Prd_Name").ToString
                Dim Prd_Detail As String = dt_temp.Rows(Idx).Item("Prd_Detail").ToString
                Dim Prd_Bran As String = dt_temp.Rows(Idx).Item("Prd_Bran").ToString
                Dim Part_NO As String = dt_temp.Rows(Idx).Item("Part_NO").ToString
                Dim Part_ID As String = dt_temp.Rows(Idx).Item("Part_ID").ToString
                Dim PrintOEM As String = dt_temp.Rows(Idx).Item("PrintOEM").ToString
                Dim Prd_Lot As String = dt_temp.Rows(Idx).Item("Prd_Lot").ToString
                Dim prdDisplay As String = ""
                ' When the setting is Close, only the product name is printed. Otherwise brand,
                ' name and detail are printed, with the part number first or the part ID inserted,
                ' depending on PrintOEM.
                If My.Settings.Close_prd_Detail_Reclipe = "Close" Then
                    If Prd_Lot = "1" Then
                        prdDisplay = Prd_Name & "#" & Prd_Lot
                    Else
                        prdDisplay = Prd_Name
                    End If
                Else
                    ' PrintOEM equal to OEM puts Part_NO in front; PartNO puts Part_ID after the
                    ' brand. Any other value, including empty, prints brand, name and detail only.
                    If PrintOEM = "OEM" Then
                        prdDisplay = Part_NO & " " & Prd_Bran & " " & Prd_Name & " " & Prd_Detail
                    ElseIf PrintOEM = "PartNO" Then
                        prdDisplay = Prd_Bran & " " & Part_ID & " " & Prd_Name & " " & Prd_Detail
                    Else
                        prdDisplay = Prd_Bran & " " & Prd_Name & " " & Prd_Detail
                    End If
                    ' A Prd_Lot value of exactly 1 adds the suffix #1 in both branches; any other
                    ' lot value adds nothing.
                    If Prd_Lot = "1" Then prdDisplay = prdDisplay & "#" & Prd_Lot
                End If
                strItems(3) = prdDisplay
                strItems(4) = dt_temp.Rows(Idx).Item("Prd_Qty").ToString
                strItems(5) = CDbl(dt_temp.Rows(Idx).Item("Prd_Sale")).ToString("#,##0.00")
                strItems(6) = CDbl(dt_temp.Rows(Idx).Item("prd_Discount")).ToString("#,##0.00")
                ' The line total is quantity times unit price, and the item discount is shown
                ' separately without being subtracted. For example, 2 × 150 prints 300.00 even
                ' when the discount is 20.00.
                strItems(7) = CDbl(dt_temp.Rows(Idx).Item("Prd_Qty") * dt_temp.Rows(Idx).Item("Prd_Sale")).ToString("#,##0.00")

                ' The row number uses the class's 10-point helper. The ID is drawn 20 left of
                ' CollumX(2), and the description 40 left of CollumX(4) so that it starts at x
                ' 190.
                FormatString_fnt_Normal(e.Graphics, strItems(1), CollumX(1), HeightLine2, StringAlignment.Near)
                e.Graphics.DrawString(strItems(2), fntNormal, Brushes.Black, CollumX(2) - 20, HeightLine2)
                e.Graphics.DrawString(strItems(3), fntNormal, Brushes.Black, CollumX(4) - 40, HeightLine2)
                FormatString_fnt_Normal(e.Graphics, strItems(4), CollumX(10), HeightLine2, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, strItems(5), CollumX(11), HeightLine2, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, strItems(6), CollumX(13), HeightLine2, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, strItems(7), CollumX(15), HeightLine2, StringAlignment.Far)
            Next

            ' ----------------------------------------------------------------------------------------------------------
            If My.Settings.Print_Waranty_in_Reciepe <> "" Then
                ' When the setting is non-empty, every row flagged Chk_Print=1 is printed under
                ' the items, whatever the sale or shop.
                Sql = String.Format("Select * From TB_Print_Check_Waranty where Chk_Print=1")
                Dim dtt As DataTable = cmd_excuteTeDataTable()
                If dtt.Rows.Count > 0 Then
                    ' The first warranty line sits 40 below the last item, because of the 20 added
                    ' here plus the 20 added at the top of the loop; later lines follow every 20.
                    Dim HeightLineWaranty As Integer = HeightLine2 + 20
                    Dim Displaytmp(1) As String
                    For i As Integer = 0 To dtt.Rows.Count - 1
                        HeightLineWaranty = HeightLineWaranty + 20
                        Displaytmp(1) = "*" & dtt.Rows(i).Item("Waranty_Detail").ToString & "*"
                        ' The line is drawn by the class's red 10-point helper and wrapped in
                        ' asterisks, for example *text*.
                        FormatString_fnt_Normal_Red(e.Graphics, Displaytmp(1), CollumX(4), HeightLineWaranty, StringAlignment.Near)
                    Next
                    ' HeightLine2 now points at the last warranty line, so the footer is placed
                    ' below the warranty text rather than below the items.
                    HeightLine2 = HeightLineWaranty
                End If
            End If
            ' Button Price
            HeightLine2 = HeightLine2 + 25
            ' The footer starts at a y of 770, or lower when the rows and warranty lines above
            ' reach past it, so that the remark, which sits 30 above that, starts 25 below the
            ' last line.
            Dim HeightLine3 = Math.Max(770, HeightLine2 + 30)
            ' The remark is printed only when it is neither blank nor a single dash, the same rule
            ' A5L uses when sizing its footer.
            Dim Note = dt.Rows(0)("SA_Remark").ToString
            ' ถ้ามีหมายเหตุ ให้แสดงพร้อมหัวข้อ
            If Not String.IsNullOrWhiteSpace(Note) AndAlso Note <> "-" Then
                ' The remark sits 30 above the footer line, in red.
                e.Graphics.DrawString("หมายเหตุ : " & Note & "", fntNormal, Brushes.Red, CollumX(1), HeightLine3 - 30)
            End If
            ' 5. ตรวจสอบเปิดปิด ตัวเลือกการตีพิมพ์เลขบัญชีในใบเสร็จ My.Settings.Open_Print_NumberBook 
            If My.Settings.Open_Print_NumberBook <> "" Then
                ' The tb_Shop query only checks that any shop row exists. The account number and
                ' name printed come from the sale's own row in dt, which already joined its shop.
                Sql = String.Format("Select BK_Number,BK_Name From tb_Shop")
                Dim dtt As DataTable = cmd_excuteTeDataTable()
                If dtt.Rows.Count > 0 Then
                    HeightLine3 = HeightLine3 + 20
                    ' After the +20 step, the account line sits 20 below the remark line at
                    ' HeightLine3 - 10, and the separator rule moves down 20 with it.
                    FormatString_fnt_Normal_Red(e.Graphics, "เลขบัญชี : " & dt.Rows(0)("BK_Number").ToString, CollumX(1), HeightLine3 - 30, StringAlignment.Near)
                    FormatString_fnt_Normal_Red(e.Graphics, "ชื่อบัญชีบัญชี : " & dt.Rows(0)("BK_Name").ToString, CollumX(5), HeightLine3 - 30, StringAlignment.Near)
                End If
            End If
            ' 6 บรรทัด
            e.Graphics.DrawLine(Pens.Black, CollumX(1), HeightLine3, 780, HeightLine3)

            ' The totals column ends at CollumX(15) = 780, and each label carries a run of spaces
            ' so that it stays apart from its right-aligned amount.
            HeightLine3 = HeightLine3 + 10
            FormatString_fnt_Normal(e.Graphics, "รวมราคาสินค้า (Total Price)      " & CDbl(dt.Rows(0)("SA_Total_Sale")).ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

            FormatString_fnt_Normal(e.Graphics, "รวมจำนวน  ", CollumX(2), HeightLine3, StringAlignment.Near)
            ' The item count label and its value share one row with the total price, at x 90 and x
            ' 190.
            FormatString_fnt_Normal(e.Graphics, CDbl(dt.Rows(0)("SA_Qty")).ToString("#,##0") & "  ", CollumX(2) + 100, HeightLine3, StringAlignment.Near)

            HeightLine3 = HeightLine3 + 20

            FormatString_fnt_Normal(e.Graphics, "ส่วนลด (Discount)        " & Total_Discount.ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

            ' A vat_type of no vat skips both the pre-VAT and VAT rows, so the grand total follows
            ' the discount row directly.
            If VatType <> "no vat" Then
                HeightLine3 = HeightLine3 + 22
                FormatString_fnt_Normal(e.Graphics, "มูลค่าก่อนภาษีมูลค่าเพิ่ม (Ex Vat)     " & CDbl(dt.Rows(0)("SaleEx_Vat")).ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

                HeightLine3 = HeightLine3 + 20
                ' The rate in the label is fixed text; the amount printed is S_Vat as stored for
                ' the sale.
                FormatString_fnt_Normal(e.Graphics, "ภาษีมูลค่าเพิ่ม (Vat 7 %)        " & CDbl(dt.Rows(0)("S_Vat")).ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)
            End If

            HeightLine3 = HeightLine3 + 22
            ' The grand total prints SaleEx_Vat + S_Vat even when a deposit exists; the deposit
            ' and balance rows follow beneath it.
            FormatString_fnt_Normal(e.Graphics, "รวมมูลค่าทั้งสิ้น (Gran Total)    " & TotalVat.ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)
            Dim NF As M_gn.MoneyExt = New M_gn.MoneyExt
            ' The amount in words shares the grand-total row but spells out the balance. With no
            ' deposit the balance equals the grand total.
            FormatString_fnt_Normal(e.Graphics, "รวมเป็นเงิน ( " & NF.NumberToThaiWord(Convert.ToDouble(receiptBalanceAmount)) & " )", CollumX(2), HeightLine3, StringAlignment.Near)
            ' The deposit and balance rows appear only for a positive deposit, each 20 below the
            ' one before, with the balance in bold.
            If receiptDepositAmount > 0D Then
                HeightLine3 = HeightLine3 + 20
                FormatString_fnt_Normal(e.Graphics, "หักค่ามัดจำ (Deposit)    " & receiptDepositAmount.ToString("#,##0.00"), CollumX(15), HeightLine3, StringAlignment.Far)
                HeightLine3 = HeightLine3 + 20
                FormatString_fnt_Normal_bold(e.Graphics, "ยอดคงเหลือ (Balance)    " & receiptBalanceAmount.ToString("#,##0.00"), CollumX(15), HeightLine3, StringAlignment.Far)
            End If

            '------------------------------------------------------------------------------------------------------------
            HeightLine3 = HeightLine3 + 60
            ' The two receipt header types use the payee signature wording and all other header
            ' types use the invoicer wording; the customer signature is always drawn at
            ' CollumX(9).
            If Bill_Heath_Recipe = "ใบเสร็จรับเงิน" OrElse Bill_Heath_Recipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                FormatString_fnt_Normal(e.Graphics, "ลงชื่อ/Sign .................................ผู้รับเงิน", CollumX(2), HeightLine3, StringAlignment.Near)
            Else
                FormatString_fnt_Normal(e.Graphics, "ลงชื่อ/Sign .................................ผู้แจ้งหนี้", CollumX(2), HeightLine3, StringAlignment.Near)
            End If

            FormatString_fnt_Normal(e.Graphics, "ลงชื่อ/Sign .................................ลูกค้า", CollumX(9), HeightLine3, StringAlignment.Near)

            HeightLine3 = HeightLine3 + 40
            FormatString_fnt_Normal(e.Graphics, "วันที่/Date (............../............../............)", CollumX(2), HeightLine3, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "วันที่/Date (............../............../............)", CollumX(9), HeightLine3, StringAlignment.Near)

            ' The closing note about when the receipt becomes complete is printed only for the two
            ' receipt header types, 30 below the date line.
            If Bill_Heath_Recipe = "ใบเสร็จรับเงิน" OrElse Bill_Heath_Recipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                HeightLine3 = HeightLine3 + 30
                FormatString_fnt_Normal(e.Graphics, "หมายเหตุ  ใบเสร็จรับเงินจะสมบูรณ์ต่อเมื่อ มีลายเซ็นผู้รับเงิน ลูกค้า และได้รับเงินตามเช็คธนาคารเรียบร้อยแล้ว ", CollumX(1), HeightLine3, StringAlignment.Near)
            End If


            '----------------------------------------------------------------------------------------------------------

            End Using
        End Sub

        Protected Function DrawA4BillHeader(g As Graphics, fntHead As Font, fntNormal As Font, col() As Integer) As Boolean
            ' Trims the header value before matching, so surrounding spaces still pick a title
            ' here. The pay-date, signature and note checks in the page routines compare the value
            ' untrimmed. Each known value draws a Thai title at y 10 and an English subtitle at y
            ' 30, with x offsets chosen per title length.
            Dim normalizedBillHeader As String = Bill_Heath_Recipe.Trim()

            Select Case normalizedBillHeader
                Case "ใบเสร็จรับเงิน"
                    g.DrawString("ใบเสร็จรับเงิน ", fntHead, Brushes.Black, col(11), 10)
                    g.DrawString("      RECEIPET ", fntNormal, Brushes.Black, col(11), 30)
                Case "ใบกำกับภาษี/ใบเสร็จรับเงิน"
                    g.DrawString("ใบกำกับภาษี/ใบเสร็จรับเงิน ", fntHead, Brushes.Black, col(9) + 20, 10)
                    g.DrawString("  TAXINVOICE/RECEIPET ", fntNormal, Brushes.Black, col(10) + 20, 30)
                Case "ใบรายการซ่อม"
                    g.DrawString(" ใบรายการซ่อม ", fntHead, Brushes.Black, col(9) + 60, 10)
                    g.DrawString("REPAIR LIST ", fntNormal, Brushes.Black, col(10) + 60, 30)
                Case "ใบส่งของ/ใบแจ้งหนี้"
                    g.DrawString("ใบส่งของ/ใบแจ้งหนี้", fntHead, Brushes.Black, col(9) + 60, 10)
                    g.DrawString(" DELIVERY NOTE ", fntNormal, Brushes.Black, col(10) + 60, 30)
                Case "ใบวางบิล/ใบส่งสินค้า"
                    g.DrawString("  ใบวางบิล/ใบส่งสินค้า", fntHead, Brushes.Black, col(9) + 60, 10)
                    g.DrawString("Invoice/Delivery Note ", fntNormal, Brushes.Black, col(10) + 60, 30)
                Case Else
                    ' For any other value, including empty after trimming, an error message and
                    ' the program settings form are shown modally from inside the print event.
                    ' False is returned so the caller stops drawing the page.
                    M_cn.msg_error("กรุณาตั้งค่าหรือ เลือกการตีพิมพ์หัวบิล ให้ถูกต้อง !", "ผิดพลาด")
                    frm_Program_Setting.ShowDialog()
                    Return False
            End Select

            Return True
        End Function
        ''' <summary>
        ''' ระบบควบคุม layout GDI กระดาษ A4 สำหรับใบเสร็จรับเงิน
        ''' </summary>
        Protected Sub FormatString_12_Bold(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
            ' These members take precedence over the module-level helpers of the same names for
            ' this class and A5L. All of them are 10 points: the 12_Bold name here draws 10-point
            ' bold, and fnt_Normal draws 10 rather than 10.5.
            Using f As New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Bold), drawFormat As New System.Drawing.StringFormat
                drawFormat.Alignment = align
                g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
            End Using
        End Sub

        Protected Sub FormatString_fnt_Normal(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
            Using f As New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular), drawFormat As New System.Drawing.StringFormat
                drawFormat.Alignment = align
                g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
            End Using
        End Sub

        ''' <summary>
        ''' This helper exists only at class level and draws in red; the warranty and bank-account
        ''' lines use it.
        ''' </summary>
        Protected Sub FormatString_fnt_Normal_Red(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
            Using f As New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular), drawFormat As New System.Drawing.StringFormat
                drawFormat.Alignment = align
                g.DrawString(printString, f, System.Drawing.Brushes.Red, xPos, yPos, drawFormat)
            End Using
        End Sub


        Protected Sub FormatString_fnt_mini(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
            Using f As New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular), drawFormat As New System.Drawing.StringFormat
                drawFormat.Alignment = align
                g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
            End Using
        End Sub

        Protected Sub FormatString_fnt_Normal_bold(g As System.Drawing.Graphics, printString As String, xPos As Integer, yPos As Integer, align As System.Drawing.StringAlignment)
            Using f As New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Bold), drawFormat As New System.Drawing.StringFormat
                drawFormat.Alignment = align
                g.DrawString(printString, f, System.Drawing.Brushes.Black, xPos, yPos, drawFormat)
            End Using
        End Sub

    End Class

    ' ========================================================================================================================
    ' ====== ใบเสร็จ A5 แนวตั้ง (PRINT ผ่าน GDI เท่านั้น) =======================================================================
    ' ========================================================================================================================
    Public Class PrinterSaleReceiptA5L
        Inherits M_sale.PrinterSaleReceiptA4

        ''' <summary>
        ''' Paging state carried between PrintPage calls: the index of the next product row to draw,
        ''' the current page number and the total shown in the page label. ResetPrintState restores
        ''' 0, 1 and 1.
        ''' </summary>
        Private _a5lCurrentProductIndex As Integer = 0
        Private _a5lPageNumber As Integer = 1
        Private _a5lTotalPages As Integer = 1

        ''' <summary>
        ''' Every instance is set to a landscape A5 page. PaperSize dimensions are in hundredths of
        ''' an inch, so 583 by 827 is 5.83 by 8.27 inches, and landscape makes the printable page
        ''' 827 wide and 583 tall.
        ''' </summary>
        Public Sub New()
            _doc.DefaultPageSettings.Landscape = True
            _doc.DefaultPageSettings.PaperSize = New PaperSize("A5L", 583, 827)
        End Sub

        ''' <summary>
        ''' Called by the base class before each print or preview, and again after the final page. A
        ''' second run, such as printing from the preview dialog, therefore starts at product 0 and
        ''' page 1.
        ''' </summary>
        Protected Overrides Sub ResetPrintState()
            _a5lCurrentProductIndex = 0
            _a5lPageNumber = 1
            _a5lTotalPages = 1
        End Sub

        ''' <summary>
        ''' Predicts the page count for the page label without drawing anything. The constants 285
        ''' and 70 must match the first-product positions in _doc_PrintPage: 265 + 15 + 5 on page 1
        ''' and 70 on later pages. If the two drift apart, the label disagrees with the pages
        ''' actually produced.
        ''' </summary>
        Private Function CalculateA5LTotalPages(ByVal productCount As Integer, ByVal pageBottom As Integer, ByVal footerHeight As Integer) As Integer
            Dim lineHeight As Integer = 20
            Dim firstProductY As Integer = 265 + 20
            Dim otherProductY As Integer = 70 + 0
            ' Capacity is the number of 20-high rows that fit above pageBottom, and never less
            ' than 1. With pageBottom 563 this gives (563 - 285) \ 20 = 13 rows on page 1 and (563
            ' - 70) \ 20 = 24 on later pages, matching the loop's break test.
            Dim firstPageCapacity As Integer = Math.Max(1, (pageBottom - firstProductY) \ lineHeight)
            Dim otherPageCapacity As Integer = Math.Max(1, (pageBottom - otherProductY) \ lineHeight)

            Dim pageCount As Integer = 1
            Dim currentProductY As Integer = firstProductY
            Dim remainingProducts As Integer = productCount

            If productCount > firstPageCapacity Then
                Dim overflowCount As Integer = productCount - firstPageCapacity
                ' For example, 20 products with capacities 13 and 24: overflow 7, Ceiling(7 / 24)
                ' = 1 extra page, and 7 Mod 24 = 7 rows on the last page. An exact multiple gives
                ' Mod 0, which counts as a full page of 24 below.
                Dim overflowPageCount As Integer = CInt(Math.Ceiling(overflowCount / otherPageCapacity))
                Dim lastPageProductCount As Integer = overflowCount Mod otherPageCapacity

                pageCount += overflowPageCount
                currentProductY = otherProductY
                remainingProducts = If(lastPageProductCount = 0, otherPageCapacity, lastPageProductCount)
            End If

            ' Adds a page when the footer would not fit below the last rows. Footer 199 with 20
            ' products: 70 + 7 × 20 + 25 = 235, and 235 + 199 = 434, so 2 pages. With 5 products:
            ' 285 + 100 + 25 = 410, and 410 + 199 = 609 > 563, so 2 pages, with the footer alone
            ' on page 2.
            Dim currentFooterY As Integer = currentProductY + (remainingProducts * lineHeight) + 25
            If currentFooterY + footerHeight > pageBottom Then
                pageCount += 1
            End If

            Return pageCount
        End Function

        ''' <summary>
        ''' Returns the vertical space the footer in _doc_PrintPage needs, built from the same
        ''' steps. The VAT rows add 22 + 20 = 42, the receipt note 20 and the remark 25, and the
        ''' caller adds 40 for the deposit rows. Changing a footer step means changing the matching
        ''' amount here.
        ''' </summary>
        Private Function CalculateA5LFooterHeight(ByVal vatType As String, ByVal billHeader As String, ByVal remark As String) As Integer
            ' The fixed footer steps (10 + 20 + 22 + 40 + 30) add up to 122; 137 allows 15 more.
            Dim footerHeight As Integer = 137

            If vatType <> "no vat" Then
                footerHeight += 42
            End If

            If billHeader = "ใบเสร็จรับเงิน" OrElse billHeader = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                footerHeight += 20
            End If

            If Not String.IsNullOrWhiteSpace(remark) AndAlso remark <> "-" Then
                footerHeight += 25
            End If

            Return footerHeight
        End Function

        ''' <summary>
        ''' Draws the page label right-aligned to end 20 left of the page's right edge at y 2, using
        ''' the counters stored on the instance.
        ''' </summary>
        Private Sub DrawA5LPageNumber(ByVal g As Graphics, ByVal pageBounds As Rectangle)
            Dim pageText As String = "หน้า/Page : " & _a5lPageNumber.ToString() & "/" & _a5lTotalPages.ToString()
            FormatString_fnt_Normal(g, pageText, pageBounds.Right - 20, 2, StringAlignment.Far)
        End Sub

        ''' <summary>
        ''' Runs once per printed page and is re-entered for each following page while HasMorePages
        ''' is true. Each call queries the sale again, recomputes the page total, draws either the
        ''' full page-1 header or only the page label, then continues the product rows from the
        ''' saved index. The footer follows only once all rows are done and it fits.
        ''' </summary>
        Protected Overrides Sub _doc_PrintPage(sender As Object, e As PrintPageEventArgs)
            ' ====== ประกาศตัวแปร Layout ======
            Dim CollumX(17) As Integer
            CollumX(1) = 50 : CollumX(2) = 90 : CollumX(3) = 130 : CollumX(4) = 230 : CollumX(5) = 260 : CollumX(6) = 310 : CollumX(7) = 360 : CollumX(8) = 410 : CollumX(9) = 500 : CollumX(10) = 530 : CollumX(11) = 600 : CollumX(12) = 650 : CollumX(13) = 680 : CollumX(14) = 720 : CollumX(15) = 780 : CollumX(16) = 820 : CollumX(17) = 870

            Using fntHead11Bold As New Font("Tahoma", 11, FontStyle.Bold),
                  fntNormalBold As New Font("Tahoma", 10, FontStyle.Regular),
                  fntNormal As New Font("Tahoma", 10),
                  fntNormal2 As New Font("Tahoma", 9)

            ' ====== Query Data - เฉพาะใบเดียว ======
            Sql =
                "SELECT SUBSTRING(sl.SA_ID, CHARINDEX('-', sl.SA_ID) + 1, 12) AS SA_ID, sl.SA_Date, sl.FT_Date, sl.Cus_ID, 
                         sl.SA_Qty, sl.SA_Total_Sale, sl.SA_Discount, sl.SA_Discou_Bill, sl.SA_Total_SaleNex, sl.SA_Total_Cos, sl.SA_Status, sl.SA_Recive_Money, sl.SA_Rv_Credit_Money, 
                         sl.SA_Ton_Money, sl.PO_Number, sl.Delivery_Date, sl.Taxinvoice_Date, sl.Receipet_Date, sl.SA_Discou_Bill, sl.PO_Date_RV, sl.User_Name, 
                         sl.SA_Remark, sl.Shop_ID, format(sl.SA_Pay_Date,'dd-MM-yyyy','TH')as SA_Pay_Date_TH, sl.Car_Vin, car.Car_Bran,car.Car_Model,car.Car_Color,car.Car_EngNo,car.Car_RegNo, sl.Car_Mile, format(sl.FT_Date,'dd-MM-yyyy','TH')as FT_DateTH, format(sl.Car_Date_RV,'dd-MM-yyyy','TH')as Car_Date_RVTH, sl.User_Tech1, sl.User_Tech2, sl.User_Tech3, 
                         sl.Oln_Monney, sl.SaleEx_Vat, sl.S_Vat, sl.vat_type, sl.PC_name, sh.Shop_Name, sh.Shop_Detail, sh.Shop_Address, sh.Shop_Address2, sh.Shop_Phone, 
                         sh.Shop_Email, sh.Shop_Tax_ID, cs.Cus_Name_Last, cs.Cus_Address, cs.Cus_Address2, cs.Cus_Email, cs.Cus_Phone, cs.Cus_Tax_ID, sh.BK_Name,sh.BK_Number
         FROM           dbo.tb_Sale sl 
         INNER JOIN dbo.tb_Car car ON sl.Car_Vin = car.Car_Vin
         INNER JOIN dbo.tb_Shop sh ON sl.Shop_ID = sh.Shop_ID
         INNER JOIN dbo.tb_Customer cs ON sl.Cus_ID = cs.Cus_ID
        where sl.Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' AND sl.SA_ID='" & QuoteSqlValue(SA_ID) & "'"

            Dim dt As DataTable = cmd_excuteTeDataTable()

            Dim FT_DateTH As String = dt.Rows(0)("FT_DateTH").ToString
            Dim Car_Date_RVTH As String = dt.Rows(0)("Car_Date_RVTH").ToString
            Dim SA_Pay_Date_TH As String = dt.Rows(0)("SA_Pay_Date_TH").ToString
            Dim VatType = dt.Rows(0)("vat_type").ToString()
            Dim Remark = dt.Rows(0)("SA_Remark").ToString()
            Dim Total_Discount As Double = dt.Rows(0)("SA_Discount") + dt.Rows(0)("SA_Discou_Bill")
            Dim TotalVat As Double = dt.Rows(0)("SaleEx_Vat") + dt.Rows(0)("S_Vat")
            ' The content limit is 20 above the page bottom; on the landscape A5 page, where
            ' PageBounds.Bottom is 583, that is 563.
            Dim bottomMargin As Integer = e.PageBounds.Bottom - 20
            Dim pageContentBottom As Integer = bottomMargin
            Dim receiptDepositAmount As Decimal = GetActiveSaleDepositAmount(SA_ID)
            Dim receiptBalanceAmount As Decimal = Math.Max(0D, Convert.ToDecimal(TotalVat) - receiptDepositAmount)
            ' The footer height uses the stored header value and the sale's remark, so the fit
            ' test and the page-count estimate use the same figure.
            Dim footerBlockHeight As Integer = CalculateA5LFooterHeight(VatType, Bill_Heath_Recipe, Remark)

            ' The two deposit rows take 20 each, matching the steps in the deposit block of the
            ' footer.
            If receiptDepositAmount > 0D Then
                footerBlockHeight += 40
            End If

            Sql = "SELECT COUNT(*) FROM tb_Sale_Detail WHERE Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' AND SA_ID='" & QuoteSqlValue(SA_ID) & "' "
            ' The row count uses the same shop and sale filter as the product query, so the
            ' estimate counts exactly the rows the loop will draw.
            Dim Total_Record_Items As Integer = cmd_excuteScalar()
            ' The total is recomputed on every page from fresh data, so the field's value from
            ' ResetPrintState is always overwritten before it is drawn.
            _a5lTotalPages = CalculateA5LTotalPages(Total_Record_Items, bottomMargin, footerBlockHeight)

            ' ====== HEADER และรายการสินค้า (ทุกหน้า) ======
            If _a5lPageNumber = 1 Then
                ' On page 1 the page label is drawn before the header check, so an invalid header
                ' still leaves the label on the page.
                DrawA5LPageNumber(e.Graphics, e.PageBounds)

                ' Page 1 repeats the A4 header, logo, customer and vehicle blocks at the same
                ' positions. Unlike A4, no repair-item, warranty or bank-account lines follow.
                If Not DrawA4BillHeader(e.Graphics, fntHead11Bold, fntNormal, CollumX) Then
                    Return
                End If

                If My.Settings.Shop_image <> Nothing Then
                    Dim bytimg() As Byte = Convert.FromBase64String(My.Settings.Shop_image)
                    Using ms As New System.IO.MemoryStream(bytimg), img As Image = Image.FromStream(ms)
                        e.Graphics.DrawImage(img, 30, 15, 90, 90)
                    End Using
                    e.Graphics.DrawString("" & dt.Rows(0)("Shop_Name").ToString, fntNormalBold, Brushes.Black, CollumX(3), 20)
                    e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address").ToString, fntNormal, Brushes.Black, CollumX(3), 40)
                    e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address2").ToString, fntNormal, Brushes.Black, CollumX(3), 60)
                    e.Graphics.DrawString("Tel : " & dt.Rows(0)("Shop_Phone").ToString, fntNormal, Brushes.Black, CollumX(3), 80)
                    e.Graphics.DrawString("Email : " & dt.Rows(0)("Shop_Email").ToString, fntNormal, Brushes.Black, CollumX(3), 100)
                    e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Shop_Tax_ID").ToString, fntNormal, Brushes.Black, CollumX(1), 120)

                    e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & dt.Rows(0)("Cus_Name_Last").ToString, fntNormal, Brushes.Black, CollumX(1), 150)
                    e.Graphics.DrawString("ที่อยู่/Address : " & dt.Rows(0)("Cus_Address").ToString, fntNormal, Brushes.Black, CollumX(1), 170)
                    e.Graphics.DrawString("" & dt.Rows(0)("Cus_Address2").ToString & "  Tel : " & dt.Rows(0)("Cus_Phone").ToString, fntNormal, Brushes.Black, CollumX(1), 190)

                    e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Cus_Tax_ID").ToString(), fntNormal, Brushes.Black, CollumX(1), 230)
                Else
                    e.Graphics.DrawString("" & dt.Rows(0)("Shop_Name").ToString, fntNormalBold, Brushes.Black, CollumX(1), 20)
                    e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address").ToString, fntNormal, Brushes.Black, CollumX(1), 40)
                    e.Graphics.DrawString("" & dt.Rows(0)("Shop_Address2").ToString, fntNormal, Brushes.Black, CollumX(1), 60)
                    e.Graphics.DrawString("Tel : " & dt.Rows(0)("Shop_Phone").ToString, fntNormal, Brushes.Black, CollumX(1), 80)
                    e.Graphics.DrawString("Email : " & dt.Rows(0)("Shop_Email").ToString, fntNormal, Brushes.Black, CollumX(1), 100)
                    e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Shop_Tax_ID").ToString, fntNormal, Brushes.Black, CollumX(1), 120)

                    e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & dt.Rows(0)("Cus_Name_Last").ToString, fntNormal, Brushes.Black, CollumX(1), 150)
                    e.Graphics.DrawString("ที่อยู่/Address : " & dt.Rows(0)("Cus_Address").ToString, fntNormal, Brushes.Black, CollumX(1), 170)
                    e.Graphics.DrawString("" & dt.Rows(0)("Cus_Address2").ToString & "  Tel : " & dt.Rows(0)("Cus_Phone").ToString, fntNormal, Brushes.Black, CollumX(1), 190)

                    e.Graphics.DrawString("เลขประจำตัวผู้เสียภาษี : " & dt.Rows(0)("Cus_Tax_ID").ToString(), fntNormal, Brushes.Black, CollumX(1), 230)
                End If

                ' --------------------------------------------------------------------------------------------------------
                '[BILL NO] 
                FormatString_fnt_Normal(e.Graphics, "เลขที่ขาย/Bil No :", CollumX(12), 70, StringAlignment.Far)
                FormatString_fnt_Normal_bold(e.Graphics, " " & dt.Rows(0)("SA_ID").ToString, CollumX(12), 70, StringAlignment.Near)
                ' --------------------------------------------------------------------------------------------------------
                '[DATE]
                FormatString_fnt_Normal(e.Graphics, "วันที่บริการ/Date :", CollumX(12), 90, StringAlignment.Far)
                FormatString_fnt_Normal(e.Graphics, " " & FT_DateTH, CollumX(12), 90, StringAlignment.Near)
                '-----------------------------------------------------------------------------------------------------------
                '[Car Recive Date]
                FormatString_fnt_Normal(e.Graphics, "วันที่รับรถ/Date :", CollumX(12), 110, StringAlignment.Far)
                FormatString_fnt_Normal(e.Graphics, " " & Car_Date_RVTH, CollumX(12), 110, StringAlignment.Near)
                '-----------------------------------------------------------------------------------------------------------
                '[SALE Pay Date]
                If Bill_Heath_Recipe = "ใบเสร็จรับเงิน" OrElse Bill_Heath_Recipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                    FormatString_fnt_Normal(e.Graphics, "วันที่ชำระ :", CollumX(12), 130, StringAlignment.Far)
                    FormatString_fnt_Normal(e.Graphics, " " & SA_Pay_Date_TH, CollumX(12), 130, StringAlignment.Near)
                End If
                '-----------------------------------------------------------------------------------------------------------
                '[Car Vin No]
                FormatString_fnt_Normal(e.Graphics, "เลขตัวถัง/Vin No :", CollumX(12), 150, StringAlignment.Far)
                FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Vin").ToString, CollumX(12), 150, StringAlignment.Near)
                '------------------------------------------------------------------------------------------------------------
                '[Car Eng No]
                FormatString_fnt_Normal(e.Graphics, "เลขเครื่อง/Eng No :", CollumX(12), 170, StringAlignment.Far)
                FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_EngNo").ToString, CollumX(12), 170, StringAlignment.Near)
                '------------------------------------------------------------------------------------------------------------
                '[Car Model]
                FormatString_fnt_Normal(e.Graphics, "รุ่นรถ/Model :", CollumX(12), 190, StringAlignment.Far)
                FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Model").ToString, CollumX(12), 190, StringAlignment.Near)
                '------------------------------------------------------------------------------------------------------------
                '[Car Color]
                FormatString_fnt_Normal(e.Graphics, "สีรถ/Color :", CollumX(12), 210, StringAlignment.Far)
                FormatString_fnt_mini(e.Graphics, " " & dt.Rows(0)("Car_Color").ToString, CollumX(12), 210, StringAlignment.Near)
                ' -------------------------------------------------------------------------------------------------------------
                '[Car Reg]
                FormatString_fnt_Normal(e.Graphics, "เลขทะเบียน/Reg No :", CollumX(12), 230, StringAlignment.Far)
                FormatString_fnt_Normal(e.Graphics, " " & dt.Rows(0)("Car_RegNo").ToString, CollumX(12), 230, StringAlignment.Near)
                '------------------------------------------------------------------------------------------------------------
                '[Car Mile]  
                FormatString_fnt_Normal(e.Graphics, "ระยะทาง :", CollumX(12), 250, StringAlignment.Far)
                FormatString_fnt_Normal(e.Graphics, " " & CDbl(dt.Rows(0)("Car_Mile")).ToString("#,##0") & " กม.", CollumX(12), 250, StringAlignment.Near)
            Else
                ' Later pages draw only the page label above the continued rows.
                DrawA5LPageNumber(e.Graphics, e.PageBounds)
            End If


            ' ====== รายการสินค้า (ปรับได้ ทั้งหน้า 1 และหน้า 2+) ======
            Dim tableHeaderTop As Integer = If(_a5lPageNumber = 1, 265, 70)
            ' Page 1 draws the two-row bilingual heading at 265, so items start at 285. Later
            ' pages draw only a rule at 70 and set the English-row position to 65, so items start
            ' at 70.
            Dim headerEnDescriptionY As Integer
            If _a5lPageNumber = 1 Then
                e.Graphics.DrawLine(Pens.Black, CollumX(1), tableHeaderTop, 780, tableHeaderTop)
                e.Graphics.DrawString("ลำดับ", fntNormal, Brushes.Black, CollumX(1), tableHeaderTop)
                e.Graphics.DrawString("รหัสสินค้า", fntNormal, Brushes.Black, CollumX(2), tableHeaderTop)
                e.Graphics.DrawString("รายการ/รายละเอียด", fntNormal, Brushes.Black, CollumX(4), tableHeaderTop)
                FormatString_fnt_Normal(e.Graphics, "จำนวน", CollumX(10), tableHeaderTop, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, "ราคา/หน่วย", CollumX(11), tableHeaderTop, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, "ส่วนลด", CollumX(13), tableHeaderTop, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, "รวมราคา", CollumX(15), tableHeaderTop, StringAlignment.Far)

                ' The English caption row and the closing rule follow the same 15 and 20 offsets
                ' as the A4 table.
                headerEnDescriptionY = tableHeaderTop + 15
                e.Graphics.DrawString("No", fntNormal2, Brushes.Black, CollumX(1), headerEnDescriptionY)
                e.Graphics.DrawString("Item Code", fntNormal2, Brushes.Black, CollumX(2), headerEnDescriptionY)
                e.Graphics.DrawString("Description", fntNormal2, Brushes.Black, CollumX(4), headerEnDescriptionY)
                FormatString_fnt_mini(e.Graphics, "Qty", CollumX(10), headerEnDescriptionY, StringAlignment.Center)
                FormatString_fnt_mini(e.Graphics, "Unit Price", CollumX(11), headerEnDescriptionY, StringAlignment.Center)
                FormatString_fnt_mini(e.Graphics, "Discount", CollumX(13), headerEnDescriptionY, StringAlignment.Center)
                FormatString_fnt_mini(e.Graphics, "Total Price", CollumX(15), headerEnDescriptionY, StringAlignment.Far)
                e.Graphics.DrawLine(Pens.Black, CollumX(1), headerEnDescriptionY + 20, 780, headerEnDescriptionY + 20)
            Else
                e.Graphics.DrawLine(Pens.Black, CollumX(1), tableHeaderTop, 780, tableHeaderTop)
                ' Subtracting 5 here cancels the +5 below, so continued rows start exactly at the
                ' rule.
                headerEnDescriptionY = tableHeaderTop - 5
            End If

            ' The start position is 285 on page 1 and 70 on later pages, the same values
            ' CalculateA5LTotalPages assumes.
            Dim HeightLine2 As Integer = headerEnDescriptionY + 5
            ' product
            Sql = "
            SELECT 
                p.Prd_ID,
                p.Prd_Name,
                p.Prd_Unit,
                p.Part_NO,
                p.PrintOEM,
                p.Prd_Bran,
                p.Prd_Detail,
                sli.Shop_ID,
                sli.SA_ID,
                sli.Prd_Qty,
                sli.Prd_Sale,
                sli.prd_Discount,
                p.Prd_Lot,
                p.Part_ID
            FROM tb_Sale_Detail AS sli 
            INNER JOIN tb_Product AS p ON sli.Prd_ID = p.Prd_ID 
            WHERE sli.Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' 
              AND sli.SA_ID='" & QuoteSqlValue(SA_ID) & "' "

            ' The full product list is read on every page; the saved index decides where drawing
            ' starts.
            Dim dt_temp As DataTable = cmd_excuteTeDataTable()
            Dim strItems(7) As String
            ' The loop resumes at the saved index, and the row numbers continue from Idx + 1, so
            ' page 2 with 13 rows already printed starts at number 14.
            For Idx As Integer = _a5lCurrentProductIndex To dt_temp.Rows.Count - 1
                ' The fit check comes before the row is drawn. A row whose baseline would pass the
                ' content bottom is left for the next page.
                If HeightLine2 + 20 > pageContentBottom Then
                    ' The index of the undrawn row is saved and the page number advanced before
                    ' asking for another page, so the next call starts exactly at this row.
                    _a5lCurrentProductIndex = Idx
                    _a5lPageNumber += 1
                    e.HasMorePages = True
                    Return
                End If

                HeightLine2 += 20
                strItems(1) = (Idx + 1).ToString()
                strItems(2) = dt_temp.Rows(Idx).Item("Prd_ID").ToString
                Dim Prd_Name As String = dt_temp.Rows(Idx).Item("Prd_Name").ToString
                Dim Prd_Detail As String = dt_temp.Rows(Idx).Item("Prd_Detail").ToString
                Dim Prd_Bran As String = dt_temp.Rows(Idx).Item("Prd_Bran").ToString
                Dim Part_NO As String = dt_temp.Rows(Idx).Item("Part_NO").ToString
                Dim Part_ID As String = dt_temp.Rows(Idx).Item("Part_ID").ToString
                Dim PrintOEM As String = dt_temp.Rows(Idx).Item("PrintOEM").ToString
                Dim Prd_Lot As String = dt_temp.Rows(Idx).Item("Prd_Lot").ToString
                Dim prdDisplay As String = ""
                If My.Settings.Close_prd_Detail_Reclipe = "Close" Then
                    If Prd_Lot = "1" Then
                        prdDisplay = Prd_Name & "#" & Prd_Lot
                    Else
                        prdDisplay = Prd_Name
                    End If
                Else
                    If PrintOEM = "OEM" Then
                        prdDisplay = Part_NO & " " & Prd_Bran & " " & Prd_Name & " " & Prd_Detail
                    ElseIf PrintOEM = "PartNO" Then
                        prdDisplay = Prd_Bran & " " & Part_ID & " " & Prd_Name & " " & Prd_Detail
                    Else
                        prdDisplay = Prd_Bran & " " & Prd_Name & " " & Prd_Detail
                    End If
                    If Prd_Lot = "1" Then prdDisplay = prdDisplay & "#" & Prd_Lot
                End If
                strItems(3) = prdDisplay
                strItems(4) = dt_temp.Rows(Idx).Item("Prd_Qty").ToString
                strItems(5) = CDbl(dt_temp.Rows(Idx).Item("Prd_Sale")).ToString("#,##0.00")
                strItems(6) = CDbl(dt_temp.Rows(Idx).Item("prd_Discount")).ToString("#,##0.00")
                strItems(7) = CDbl(dt_temp.Rows(Idx).Item("Prd_Qty") * dt_temp.Rows(Idx).Item("Prd_Sale")).ToString("#,##0.00")

                FormatString_fnt_Normal(e.Graphics, strItems(1), CollumX(1), HeightLine2, StringAlignment.Near)
                e.Graphics.DrawString(strItems(2), fntNormal, Brushes.Black, CollumX(2) - 20, HeightLine2)
                e.Graphics.DrawString(strItems(3), fntNormal, Brushes.Black, CollumX(4) - 40, HeightLine2)
                FormatString_fnt_Normal(e.Graphics, strItems(4), CollumX(10), HeightLine2, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, strItems(5), CollumX(11), HeightLine2, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, strItems(6), CollumX(13), HeightLine2, StringAlignment.Center)
                FormatString_fnt_Normal(e.Graphics, strItems(7), CollumX(15), HeightLine2, StringAlignment.Far)
            Next

            ' Marks all rows as drawn. If the footer then has to move to a new page, that page's
            ' loop draws nothing and the footer starts at 70 + 25 = 95.
            _a5lCurrentProductIndex = dt_temp.Rows.Count
            ' ===== ถ้าเหลือพื้นที่ ให้พิมพ์ footer (เหมือน A4/80mm) =====
            HeightLine2 += 25
            ' The same footer height feeds the page estimate, so a footer pushed to the next page
            ' was already counted in the page total.
            If HeightLine2 + footerBlockHeight > bottomMargin Then
                _a5lPageNumber += 1
                e.HasMorePages = True
                Return
            End If

            ' Unlike A4, there is no 770 floor: the footer follows the last row directly, with the
            ' remark on its first line and the rule below it.
            Dim HeightLine3 As Integer = HeightLine2
            ' Remark
            If Not String.IsNullOrWhiteSpace(Remark) AndAlso Remark <> "-" Then
                ' The remark adds 25 only when printed, matching the +25 in
                ' CalculateA5LFooterHeight.
                e.Graphics.DrawString("หมายเหตุ : " & Remark & "", fntNormal, Brushes.Red, CollumX(1), HeightLine3)
                HeightLine3 += 25
            End If
            e.Graphics.DrawLine(Pens.Black, CollumX(1), HeightLine3, 780, HeightLine3)

            HeightLine3 = HeightLine3 + 10
            FormatString_fnt_Normal(e.Graphics, "รวมราคาสินค้า (Total Price)      " & CDbl(dt.Rows(0)("SA_Total_Sale")).ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

            FormatString_fnt_Normal(e.Graphics, "รวมจำนวน  ", CollumX(2), HeightLine3, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, CDbl(dt.Rows(0)("SA_Qty")).ToString("#,##0") & "  ", CollumX(2) + 100, HeightLine3, StringAlignment.Near)

            HeightLine3 = HeightLine3 + 20
            FormatString_fnt_Normal(e.Graphics, "ส่วนลด (Discount)        " & Total_Discount.ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

            If VatType <> "no vat" Then
                HeightLine3 = HeightLine3 + 22
                FormatString_fnt_Normal(e.Graphics, "มูลค่าก่อนภาษีมูลค่าเพิ่ม (Ex Vat)     " & CDbl(dt.Rows(0)("SaleEx_Vat")).ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

                HeightLine3 = HeightLine3 + 20
                FormatString_fnt_Normal(e.Graphics, "ภาษีมูลค่าเพิ่ม (Vat 7 %)        " & CDbl(dt.Rows(0)("S_Vat")).ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)
            End If

            HeightLine3 = HeightLine3 + 22
            FormatString_fnt_Normal(e.Graphics, "รวมมูลค่าทั้งสิ้น (Gran Total)    " & TotalVat.ToString("#,##0.00") & "", CollumX(15), HeightLine3, StringAlignment.Far)

            Dim NF As M_gn.MoneyExt = New M_gn.MoneyExt
            ' The words spell out the balance, as on the A4 page.
            FormatString_fnt_Normal(e.Graphics, "รวมเป็นเงิน ( " & NF.NumberToThaiWord(Convert.ToDouble(receiptBalanceAmount)) & " )", CollumX(2), HeightLine3, StringAlignment.Near)

            If receiptDepositAmount > 0D Then
                HeightLine3 = HeightLine3 + 20
                FormatString_fnt_Normal(e.Graphics, "หักค่ามัดจำ (Deposit)    " & receiptDepositAmount.ToString("#,##0.00"), CollumX(15), HeightLine3, StringAlignment.Far)
                HeightLine3 = HeightLine3 + 20
                FormatString_fnt_Normal_bold(e.Graphics, "ยอดคงเหลือ (Balance)    " & receiptBalanceAmount.ToString("#,##0.00"), CollumX(15), HeightLine3, StringAlignment.Far)
            End If

            ' The signature, date and note steps are 40, 30 and 20, smaller than the A4 page's 60,
            ' 40 and 30, and match the 137 and +20 figures in the footer-height calculation.
            HeightLine3 = HeightLine3 + 40
            If Bill_Heath_Recipe = "ใบเสร็จรับเงิน" OrElse Bill_Heath_Recipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                FormatString_fnt_Normal(e.Graphics, "ลงชื่อ/Sign .................................ผู้รับเงิน", CollumX(2), HeightLine3, StringAlignment.Near)
            Else
                FormatString_fnt_Normal(e.Graphics, "ลงชื่อ/Sign .................................ผู้แจ้งหนี้", CollumX(2), HeightLine3, StringAlignment.Near)
            End If
            FormatString_fnt_Normal(e.Graphics, "ลงชื่อ/Sign .................................ลูกค้า", CollumX(9), HeightLine3, StringAlignment.Near)

            HeightLine3 = HeightLine3 + 30
            FormatString_fnt_Normal(e.Graphics, "วันที่/Date (............../............../............)", CollumX(2), HeightLine3, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "วันที่/Date (............../............../............)", CollumX(9), HeightLine3, StringAlignment.Near)

            If Bill_Heath_Recipe = "ใบเสร็จรับเงิน" OrElse Bill_Heath_Recipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                HeightLine3 = HeightLine3 + 20
                FormatString_fnt_Normal(e.Graphics, "หมายเหตุ  ใบเสร็จรับเงินจะสมบูรณ์ต่อเมื่อ มีลายเซ็นผู้รับเงิน ลูกค้า และได้รับเงินตามเช็คธนาคารเรียบร้อยแล้ว ", CollumX(1), HeightLine3, StringAlignment.Near)
            End If

            ' State is reset after the final page so that a repeated print or preview of the same
            ' instance starts from page 1.
            ResetPrintState()
            ' Setting HasMorePages to false ends the print job after this page.
            e.HasMorePages = False
            End Using
        End Sub
    End Class

    ' ========================================================================================================================
    ' ====== ใบเสร็จ 80mm (PRINT ผ่าน GDI เท่านั้น) - ใช้ BasePrinter ประกอบ class ================================================
    ' ========================================================================================================================
    Public Class PrinterSaleReceipt80mm
        Inherits M_sale.BasePrinter

        ''' <summary>
        ''' Printer สำหรับใบเสร็จขนาด 80mm ใช้ GDI เท่านั้น
        ''' </summary>
        Protected Overrides Sub _doc_PrintPage(sender As Object, e As PrintPageEventArgs)
            ' ====== Layout Data ======
            Dim CollumX(10) As Integer
            ' The positions suit a narrow roll: CollumX(4) = 150 centres the header lines and
            ' CollumX(8) = 300 is the right edge for amounts. Indexes 0, 9 and 10 are not used.
            CollumX(1) = 5 : CollumX(2) = 20 : CollumX(3) = 95 : CollumX(4) = 150 : CollumX(5) = 200
            CollumX(6) = 230 : CollumX(7) = 260 : CollumX(8) = 300

            ' This class inherits BasePrinter directly, so its FormatString calls use the
            ' module-level helpers at 10.5 and 12 points, not the 10-point A4 versions.
            Using fntNormal As New Font("Tahoma", 10),
                  fntHead As New Font("Tahoma", 11, FontStyle.Bold),
                  fntMini As New Font("Tahoma", 9)

            ' Each text line advances the y cursor, which starts at 10, by 18 points; section
            ' breaks add a few more.
            Dim heightLine As Integer = 18
            Dim heightLine80 As Integer = 10

            ' This query has no vat_type or bank columns, so the VAT line always prints here, and
            ' the deposit and payment lines are the only optional parts.
            Sql = "SELECT SUBSTRING(sl.SA_ID, CHARINDEX('-', sl.SA_ID) + 1, 12) AS SA_ID, sl.SA_Date, sl.FT_Date, sl.Cus_ID, 
                         sl.SA_Qty, sl.SA_Total_Sale, sl.SA_Discount, sl.SA_Total_SaleNex, sl.SA_Total_Cos, sl.SA_Status, sl.SA_Recive_Money, sl.Oln_Monney, 
                         sl.SA_Ton_Money, sl.PO_Number, sl.Delivery_Date, sl.Taxinvoice_Date, sl.Receipet_Date, sl.SA_Discou_Bill, sl.PO_Date_RV, sl.User_Name, 
                         sl.SA_Remark, sl.Shop_ID, format(sl.SA_Pay_Date,'dd-MM-yyyy','TH')as SA_Pay_Date_TH, sl.Car_Vin, car.Car_Bran,car.Car_Model,car.Car_Color,car.Car_EngNo,car.Car_RegNo, sl.Car_Mile, format(sl.FT_Date,'dd-MM-yyyy','TH')as FT_DateTH, format(sl.Car_Date_RV,'dd-MM-yyyy','TH')as Car_Date_RVTH, sl.User_Tech1, sl.User_Tech2, sl.User_Tech3, 
                         sl.Oln_Monney, sl.SaleEx_Vat, sl.S_Vat, sl.PC_name, sh.Shop_Name, sh.Shop_Detail, sh.Shop_Address, sh.Shop_Address2, sh.Shop_Phone, 
                         sh.Shop_Email, sh.Shop_Tax_ID, cs.Cus_Name_Last, cs.Cus_Address, cs.Cus_Address2, cs.Cus_Email, cs.Cus_Phone, cs.Cus_Tax_ID
         FROM           dbo.tb_Sale sl 
         INNER JOIN dbo.tb_Car car ON sl.Car_Vin = car.Car_Vin
         INNER JOIN dbo.tb_Shop sh ON sl.Shop_ID = sh.Shop_ID
         INNER JOIN dbo.tb_Customer cs ON sl.Cus_ID = cs.Cus_ID
        where sl.Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' AND sl.SA_ID='" & QuoteSqlValue(SA_ID) & "'"

            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' Header
            Dim ShopName As String = dt.Rows(0)("Shop_Name").ToString
            ' The shop name and address lines are centred on x 150, and each advances the cursor
            ' by 18.
            FormatString_12_Bold(e.Graphics, ShopName, CollumX(4), heightLine80, StringAlignment.Center)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, dt.Rows(0)("Shop_Address").ToString, CollumX(4), heightLine80, StringAlignment.Center)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, dt.Rows(0)("Shop_Address2").ToString, CollumX(4), heightLine80, StringAlignment.Center)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "Tel: " & dt.Rows(0)("Shop_Phone").ToString, CollumX(4), heightLine80, StringAlignment.Center)
            heightLine80 += heightLine + 10

            ' An unknown header type stops drawing after the shop lines, and the page ends with
            ' the job.
            If Not Draw80mmBillHeader(e.Graphics, CollumX(4), heightLine80) Then
                Return
            End If
            heightLine80 += heightLine + 10

            ' Sale Info
            FormatString_fnt_Normal(e.Graphics, "วันที่ : " & dt.Rows(0)("FT_DateTH"), CollumX(1), heightLine80, StringAlignment.Near)
            heightLine80 += heightLine
            ' The values are concatenated directly onto the labels; a DBNull value prints as empty
            ' text.
            FormatString_fnt_Normal(e.Graphics, "เลขที่ : " & dt.Rows(0)("SA_ID"), CollumX(1), heightLine80, StringAlignment.Near)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "แคชเชียร์ : " & dt.Rows(0)("User_Name"), CollumX(1), heightLine80, StringAlignment.Near)
            heightLine80 += heightLine

            ' เส้นคั่น
            e.Graphics.DrawLine(Pens.Black, CollumX(1), heightLine80, 300, heightLine80)
            ' The rule is followed by a 5 gap before the column captions: quantity on the left,
            ' name from x 95 and total ending at x 300.
            heightLine80 += 5

            ' หัวข้อตาราง
            FormatString_fnt_Normal(e.Graphics, "จำนวน", CollumX(1), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "รายการ", CollumX(3), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, "รวม", CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine

            ' เส้นคั่น
            e.Graphics.DrawLine(Pens.Black, CollumX(1), heightLine80, 305, heightLine80)
            heightLine80 += 5

            Sql = "
            SELECT 
                p.Prd_ID,
                p.Prd_Name,
                p.Prd_Unit,
                sli.SA_ID,
                sli.Prd_Qty,
                sli.Prd_Sale,
                sli.prd_Discount
            FROM tb_Sale_Detail AS sli 
            INNER JOIN tb_Product AS p ON sli.Prd_ID = p.Prd_ID 
            WHERE sli.Shop_ID='" & QuoteSqlValue(frm_main.StatusLbl_Shop_ID.Text) & "' 
              AND sli.SA_ID='" & QuoteSqlValue(SA_ID) & "' "

            ' The 80mm query reads only name, quantity, price and discount; brand, part number and
            ' lot are not shown on this size.
            Dim dt_temp As DataTable = cmd_excuteTeDataTable()

            For Each row As DataRow In dt_temp.Rows
                Dim qty As String = CDbl(row("Prd_Qty")).ToString("#,##0")
                Dim name As String = row("Prd_Name").ToString()
                ' Unlike A4, the line amount subtracts the item discount: 2 × 150 − 20 prints
                ' 280.00.
                Dim price As Double = CDbl(row("Prd_Qty") * row("Prd_Sale") - row("prd_Discount"))

                ' แสดงจำนวน (ไม่ต้อง wrap)
                FormatString_fnt_Normal(e.Graphics, qty, CollumX(1), heightLine80, StringAlignment.Near)

                ' ---- wrap บรรทัดชื่อ product
                Dim maxWidth As Integer = CollumX(8) - CollumX(2) - 5
                ' The name box starts at x 20 and is 300 − 20 − 5 = 275 wide, so long names wrap
                ' before the right-aligned amount. LineLimit draws only whole lines that fit
                ' within the 200-high box.
                Dim rect As New RectangleF(CollumX(2), heightLine80, maxWidth, 200)
                ' The StringFormat is created per row and disposed right after drawing.
                Dim sf As New StringFormat With {.Trimming = StringTrimming.Word, .FormatFlags = StringFormatFlags.LineLimit}
                e.Graphics.DrawString(name, fntNormal, Brushes.Black, rect, sf)
                sf.Dispose()
                ' วัดความสูงที่ wrap ได้ เพื่อ cursor บรรทัดถัดไป
                Dim usedHeight As Integer = CInt(e.Graphics.MeasureString(name, fntNormal, maxWidth).Height)

                ' The amount aligns with the first line of the name, even when the name wraps onto
                ' further lines.
                FormatString_fnt_Normal(e.Graphics, price.ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
                ' The cursor moves by the measured wrapped height plus 5, so a two-line name takes
                ' about twice the space of a one-line name.
                heightLine80 += usedHeight + 5
            Next


            ' Vat, ยอดรวม
            e.Graphics.DrawLine(Pens.Black, CollumX(1), heightLine80, 300, heightLine80)
            ' The summary rows follow the closing rule, each 18 apart.
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "รวมจำนวน", CollumX(1), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, dt.Rows(0)("SA_Qty").ToString(), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "รวมส่วนลด", CollumX(1), heightLine80, StringAlignment.Near)
            ' The discount sum is printed with Decimal's default formatting, without the #,##0.00
            ' pattern used for the other amounts; the VAT below is printed as the raw column text.
            FormatString_fnt_Normal(e.Graphics, (Convert.ToDecimal(dt.Rows(0)("SA_Discount")) + Convert.ToDecimal(dt.Rows(0)("SA_Discou_Bill"))).ToString(), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "ภาษีมูลค่าเพิ่ม", CollumX(1), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, dt.Rows(0)("S_Vat").ToString(), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "รวมสุทธิ", CollumX(1), heightLine80, StringAlignment.Near)
            ' The net total is SaleEx_Vat + S_Vat, the same grand total the A4 and A5 pages print.
            Dim receiptTotalAmount As Decimal = Convert.ToDecimal(dt.Rows(0)("SaleEx_Vat")) + Convert.ToDecimal(dt.Rows(0)("S_Vat"))
            Dim receiptDepositAmount As Decimal = GetActiveSaleDepositAmount(SA_ID)
            ' The balance is clamped at zero, as on the other sizes.
            Dim receiptBalanceAmount As Decimal = Math.Max(0D, receiptTotalAmount - receiptDepositAmount)
            FormatString_fnt_Normal(e.Graphics, receiptTotalAmount.ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine + 5
            ' The deposit and balance rows appear only for a positive deposit; the balance is in
            ' the module's 10.5-point bold.
            If receiptDepositAmount > 0D Then
                FormatString_fnt_Normal(e.Graphics, "หักค่ามัดจำ", CollumX(1), heightLine80, StringAlignment.Near)
                FormatString_fnt_Normal(e.Graphics, receiptDepositAmount.ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
                heightLine80 += heightLine
                FormatString_fnt_Normal_bold(e.Graphics, "ยอดคงเหลือ", CollumX(1), heightLine80, StringAlignment.Near)
                FormatString_fnt_Normal_bold(e.Graphics, receiptBalanceAmount.ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
                heightLine80 += heightLine + 5
            End If
            ' Cash, transfer and change are printed from the sale row whether or not they are
            ' zero.
            FormatString_fnt_Normal(e.Graphics, "เงินสด", CollumX(1), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, CDbl(dt.Rows(0)("SA_Recive_Money")).ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "เงินโอน", CollumX(1), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, CDbl(dt.Rows(0)("Oln_Monney")).ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine
            FormatString_fnt_Normal(e.Graphics, "เงินทอน", CollumX(1), heightLine80, StringAlignment.Near)
            FormatString_fnt_Normal(e.Graphics, CDbl(dt.Rows(0)("SA_Ton_Money")).ToString("#,##0.00"), CollumX(8), heightLine80, StringAlignment.Far)
            heightLine80 += heightLine + 10
            ' Everything is drawn on one page: this handler never sets HasMorePages.
            FormatString_fnt_Normal(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", CollumX(4), heightLine80, StringAlignment.Center)
            End Using
        End Sub
        ''' <summary>
        ''' Matches the trimmed header value against the same five values as the A4 version but
        ''' draws a single centred line at the cursor. The short titles use the 12-point bold helper
        ''' and the longer ones 10.5-point bold so that they fit the roll width.
        ''' </summary>
        Private Function Draw80mmBillHeader(g As Graphics, centerX As Integer, yPos As Integer) As Boolean
            Dim normalizedBillHeader As String = Bill_Heath_Recipe.Trim()

            Select Case normalizedBillHeader
                Case "ใบเสร็จรับเงิน"
                    FormatString_12_Bold(g, "ใบเสร็จรับเงิน", centerX, yPos, StringAlignment.Center)
                Case "ใบกำกับภาษี/ใบเสร็จรับเงิน"
                    FormatString_fnt_Normal_bold(g, "ใบกำกับภาษี/ใบเสร็จรับเงิน", centerX, yPos, StringAlignment.Center)
                Case "ใบรายการซ่อม"
                    FormatString_12_Bold(g, "ใบรายการซ่อม", centerX, yPos, StringAlignment.Center)
                Case "ใบส่งของ/ใบแจ้งหนี้"
                    FormatString_fnt_Normal_bold(g, "ใบส่งของ/ใบแจ้งหนี้", centerX, yPos, StringAlignment.Center)
                Case "ใบวางบิล/ใบส่งสินค้า"
                    FormatString_fnt_Normal_bold(g, "ใบวางบิล/ใบส่งสินค้า", centerX, yPos, StringAlignment.Center)
                ' Shows the same error and modal settings form as the A4 version, and returns
                ' False so that the page stops after the shop lines.
                Case Else
                    M_cn.msg_error("กรุณาตั้งค่าหรือ เลือกการตีพิมพ์หัวบิล ให้ถูกต้อง !", "ผิดพลาด")
                    frm_Program_Setting.ShowDialog()
                    Return False
            End Select

            Return True
        End Function

    End Class


End Module
