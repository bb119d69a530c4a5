' Lays out a Telerik A4 payslip whose every item has a fixed position, size and style set in
' InitializeComponent. The page header holds a logo, shop name and address, employee name, and
' label/value pairs for pay cycle, payment date and account number. The report header holds three
' bordered two-column tables for income, deductions and accumulated amounts, with total boxes for
' income and deductions. The report footer shows net pay as a figure and in words, with a payer
' signature line. Callers fill the Value of the Friend items after construction.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Layout for a one-page A4 payslip. The 19 cm report width is A4's 21 cm minus the 10 mm left and
''' right margins, so an item reaching past 19 cm leaves the printable area.
''' </summary>
Public Class Preview_salary_slip
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' 19 × 2.2 cm, which fits inside the 0.906 in (about 2.30 cm) page header.
    ''' </summary>
    Friend WithEvents invoiceInfoPanel As Telerik.Reporting.Panel
    Friend WithEvents invoiceTotalHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pagesHeaderTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Holds no items and is only 0.052 in high, so the slip's content sits in the report header
    ''' and footer.
    ''' </summary>
    Friend WithEvents detailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeaderSection As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents companyNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts with its label's text as a placeholder. It sits at 14.8 cm, right after its 2.2 cm
    ''' label at 12.6 cm, and ends at 18.8 cm, inside the 19 cm width.
    ''' </summary>
    Friend WithEvents txt_date_cycle As Telerik.Reporting.TextBox
    Friend WithEvents txt_date_pay As Telerik.Reporting.TextBox
    Friend WithEvents txt_book_id As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is set here. ScaleProportional fits the image inside 2.002 × 1.501 cm without
    ''' distorting it.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits at x 13 cm and is 6 cm wide, so it ends at the 19 cm edge. Its two boxes take up 3.5 +
    ''' 2.463 = 5.963 cm of that width.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts as "0.00". Txt_total_Next_TH holds the same net pay in words and starts empty, so the
    ''' two should be set together.
    ''' </summary>
    Friend WithEvents txt_Total_Next As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' One body row of two cells. The column widths add up to the table width: 4.173 + 1.827 = 6
    ''' cm.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents T1_1 As Telerik.Reporting.TextBox
    Friend WithEvents T1_2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents T2_1 As Telerik.Reporting.TextBox
    Friend WithEvents T2_2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_Name As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Aligned under Table1's amount column: x 4.173 is the width of the first column, and y 3.1 is
    ''' the table's top (0.5) plus its height (2.6).
    ''' </summary>
    Friend WithEvents txt_Total_income As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Likewise under Table2's amount column: 6.5 + 4.21 = 10.71 cm across, and 0.5 + 2.599 = 3.099
    ''' cm down.
    ''' </summary>
    Friend WithEvents txt_Total_pay As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The dashed bottom border forms the payer signature line to the right of TextBox25 (11.4 +
    ''' 1.563 ≈ 13 cm).
    ''' </summary>
    Friend WithEvents Txt_Em As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Ends at 12.5 cm, so it stays clear of Panel2 at 13 cm.
    ''' </summary>
    Friend WithEvents Txt_total_Next_TH As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Sum As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Three fixed body rows: T3_1/T3_2, then T3_1_1/T3_2_2, then T3_1_2/T3_2_3.
    ''' </summary>
    Friend WithEvents Table3 As Telerik.Reporting.Table
    ''' <summary>
    ''' Table3's height is the 0.715 cm header plus its rows: 0.715 + 0.799 + 0.806 + 0.779 = 3.099
    ''' cm.
    ''' </summary>
    Friend WithEvents T3_1_1 As Telerik.Reporting.TextBox
    Friend WithEvents T3_2_2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents T3_1 As Telerik.Reporting.TextBox
    Friend WithEvents T3_2 As Telerik.Reporting.TextBox
    Friend WithEvents T3_1_2 As Telerik.Reporting.TextBox
    Friend WithEvents T3_2_3 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection = New Telerik.Reporting.PageHeaderSection()
        Me.invoiceInfoPanel = New Telerik.Reporting.Panel()
        Me.invoiceTotalHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.pagesHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txt_date_cycle = New Telerik.Reporting.TextBox()
        Me.txt_date_pay = New Telerik.Reporting.TextBox()
        Me.txt_book_id = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_Name = New Telerik.Reporting.TextBox()
        Me.detailSection1 = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.reportHeaderSection = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.companyNameTextBox = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.T1_1 = New Telerik.Reporting.TextBox()
        Me.T1_2 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.T2_1 = New Telerik.Reporting.TextBox()
        Me.T2_2 = New Telerik.Reporting.TextBox()
        Me.txt_Total_income = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txt_Total_pay = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Lbl_Sum = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.T3_1_1 = New Telerik.Reporting.TextBox()
        Me.T3_2_2 = New Telerik.Reporting.TextBox()
        Me.T3_1 = New Telerik.Reporting.TextBox()
        Me.T3_2 = New Telerik.Reporting.TextBox()
        Me.T3_1_2 = New Telerik.Reporting.TextBox()
        Me.T3_2_3 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txt_Total_Next = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Txt_Em = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.Txt_total_Next_TH = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.173R), Telerik.Reporting.Drawing.Unit.Cm(0.725R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "รายการเงินได้"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.827R), Telerik.Reporting.Drawing.Unit.Cm(0.725R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "จำนวนเงิน"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.21R), Telerik.Reporting.Drawing.Unit.Cm(0.725R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "รายการเงินหัก"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.79R), Telerik.Reporting.Drawing.Unit.Cm(0.725R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "จำนวนเงิน"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.998R), Telerik.Reporting.Drawing.Unit.Cm(0.715R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "รายการเงินสะสม"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.984R), Telerik.Reporting.Drawing.Unit.Cm(0.715R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "จำนวนเงิน"
        '
        'pageHeaderSection
        '
        Me.pageHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.906R)
        Me.pageHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.invoiceInfoPanel})
        Me.pageHeaderSection.Name = "pageHeaderSection"
        Me.pageHeaderSection.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.pageHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'invoiceInfoPanel
        '
        Me.invoiceInfoPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.invoiceTotalHeaderTextBox, Me.pagesHeaderTextBox, Me.TextBox4, Me.TextBox5, Me.txt_date_cycle, Me.txt_date_pay, Me.txt_book_id, Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add, Me.TextBox2, Me.Txt_Em_Name})
        Me.invoiceInfoPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.invoiceInfoPanel.Name = "invoiceInfoPanel"
        Me.invoiceInfoPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        '
        'invoiceTotalHeaderTextBox
        '
        Me.invoiceTotalHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.07R))
        Me.invoiceTotalHeaderTextBox.Name = "invoiceTotalHeaderTextBox"
        Me.invoiceTotalHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.invoiceTotalHeaderTextBox.Style.Color = System.Drawing.Color.DimGray
        Me.invoiceTotalHeaderTextBox.Style.Font.Bold = True
        Me.invoiceTotalHeaderTextBox.Style.Font.Name = "Tahoma"
        Me.invoiceTotalHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.invoiceTotalHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.invoiceTotalHeaderTextBox.Value = "สลิปเงินเดือน / Pay Slip"
        '
        'pagesHeaderTextBox
        '
        Me.pagesHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.pagesHeaderTextBox.Name = "pagesHeaderTextBox"
        Me.pagesHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pagesHeaderTextBox.Style.Color = System.Drawing.Color.DimGray
        Me.pagesHeaderTextBox.Style.Font.Bold = True
        Me.pagesHeaderTextBox.Style.Font.Name = "Tahoma"
        Me.pagesHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.pagesHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pagesHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.pagesHeaderTextBox.Value = "รอบเงินเดือน :"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(1.071R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "วันที่ชำระ :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(1.571R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "เลขที่บัญชี :"
        '
        'txt_date_cycle
        '
        Me.txt_date_cycle.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.8R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.txt_date_cycle.Name = "txt_date_cycle"
        Me.txt_date_cycle.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_date_cycle.Style.Color = System.Drawing.Color.FromArgb(64, 0, 64)
        Me.txt_date_cycle.Style.Font.Bold = False
        Me.txt_date_cycle.Style.Font.Name = "Tahoma"
        Me.txt_date_cycle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_date_cycle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_date_cycle.Value = "รอบเงินเดือน"
        '
        'txt_date_pay
        '
        Me.txt_date_pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.8R), Telerik.Reporting.Drawing.Unit.Cm(1.071R))
        Me.txt_date_pay.Name = "txt_date_pay"
        Me.txt_date_pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_date_pay.Style.Color = System.Drawing.Color.FromArgb(64, 0, 64)
        Me.txt_date_pay.Style.Font.Bold = False
        Me.txt_date_pay.Style.Font.Name = "Tahoma"
        Me.txt_date_pay.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_date_pay.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_date_pay.Value = "วันที่ชำระ"
        '
        'txt_book_id
        '
        Me.txt_book_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.8R), Telerik.Reporting.Drawing.Unit.Cm(1.571R))
        Me.txt_book_id.Name = "txt_book_id"
        Me.txt_book_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_book_id.Style.Color = System.Drawing.Color.FromArgb(64, 0, 64)
        Me.txt_book_id.Style.Font.Bold = False
        Me.txt_book_id.Style.Font.Name = "Tahoma"
        Me.txt_book_id.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_book_id.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_book_id.Value = "เลขที่บัญชี"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.002R), Telerik.Reporting.Drawing.Unit.Cm(1.501R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_shop_name
        '
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_name.Style.Font.Bold = True
        Me.txt_shop_name.Style.Font.Name = "Tahoma"
        Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_shop_name.StyleName = "Data"
        Me.txt_shop_name.Value = ""
        '
        'txt_shop_add
        '
        Me.txt_shop_add.CanGrow = True
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9R), Telerik.Reporting.Drawing.Unit.Cm(0.438R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_shop_add.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.571R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "ชื่อ-สกุล :"
        '
        'Txt_Em_Name
        '
        Me.Txt_Em_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(1.571R))
        Me.Txt_Em_Name.Name = "Txt_Em_Name"
        Me.Txt_Em_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Em_Name.Style.Color = System.Drawing.Color.FromArgb(64, 0, 64)
        Me.Txt_Em_Name.Style.Font.Bold = False
        Me.Txt_Em_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Em_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Em_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Em_Name.Value = ""
        '
        'detailSection1
        '
        Me.detailSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052R)
        Me.detailSection1.Name = "detailSection1"
        Me.detailSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detailSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detailSection1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.197R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'reportHeaderSection
        '
        Me.reportHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.799R)
        Me.reportHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.companyNameTextBox, Me.Table1, Me.Table2, Me.txt_Total_income, Me.TextBox3, Me.txt_Total_pay, Me.TextBox7, Me.Lbl_Sum, Me.Table3})
        Me.reportHeaderSection.Name = "reportHeaderSection"
        Me.reportHeaderSection.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "เงินหัก"
        '
        'companyNameTextBox
        '
        Me.companyNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.002R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.companyNameTextBox.Name = "companyNameTextBox"
        Me.companyNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.companyNameTextBox.Style.Font.Bold = True
        Me.companyNameTextBox.Style.Font.Name = "Tahoma"
        Me.companyNameTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.companyNameTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.companyNameTextBox.Value = "เงินได้"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.173R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.827R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.874R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.T1_1)
        Me.Table1.Body.SetCellContent(0, 1, Me.T1_2)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox6
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox8
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T1_1, Me.T1_2, Me.TextBox6, Me.TextBox8})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Table1.Name = "Table1"
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup3.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup3)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'T1_1
        '
        Me.T1_1.Name = "T1_1"
        Me.T1_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.173R), Telerik.Reporting.Drawing.Unit.Cm(1.874R))
        Me.T1_1.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T1_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T1_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T1_1.Style.Font.Name = "Tahoma"
        Me.T1_1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.T1_1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T1_1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.T1_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'T1_2
        '
        Me.T1_2.Name = "T1_2"
        Me.T1_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.827R), Telerik.Reporting.Drawing.Unit.Cm(1.874R))
        Me.T1_2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T1_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T1_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T1_2.Style.Font.Name = "Tahoma"
        Me.T1_2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.T1_2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.T1_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.T1_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.21R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.79R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.874R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.T2_1)
        Me.Table2.Body.SetCellContent(0, 1, Me.T2_2)
        TableGroup4.Name = "tableGroup"
        TableGroup4.ReportItem = Me.TextBox11
        TableGroup5.Name = "tableGroup1"
        TableGroup5.ReportItem = Me.TextBox12
        Me.Table2.ColumnGroups.Add(TableGroup4)
        Me.Table2.ColumnGroups.Add(TableGroup5)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T2_1, Me.T2_2, Me.TextBox11, Me.TextBox12})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Table2.Name = "Table2"
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup6.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(TableGroup6)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.599R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.Table2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'T2_1
        '
        Me.T2_1.Name = "T2_1"
        Me.T2_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.21R), Telerik.Reporting.Drawing.Unit.Cm(1.874R))
        Me.T2_1.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T2_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T2_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T2_1.Style.Font.Name = "Tahoma"
        Me.T2_1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T2_1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T2_1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T2_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T2_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'T2_2
        '
        Me.T2_2.Name = "T2_2"
        Me.T2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.79R), Telerik.Reporting.Drawing.Unit.Cm(1.874R))
        Me.T2_2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T2_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T2_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T2_2.Style.Font.Name = "Tahoma"
        Me.T2_2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T2_2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T2_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.T2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txt_Total_income
        '
        Me.txt_Total_income.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.173R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.txt_Total_income.Name = "txt_Total_income"
        Me.txt_Total_income.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.827R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Total_income.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.txt_Total_income.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Total_income.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_Total_income.Style.Color = System.Drawing.Color.Black
        Me.txt_Total_income.Style.Font.Bold = False
        Me.txt_Total_income.Style.Font.Name = "Tahoma"
        Me.txt_Total_income.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_Total_income.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Total_income.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Total_income.Value = "0.00"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.752R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "รวมเงินได้ :"
        '
        'txt_Total_pay
        '
        Me.txt_Total_pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.71R), Telerik.Reporting.Drawing.Unit.Cm(3.099R))
        Me.txt_Total_pay.Name = "txt_Total_pay"
        Me.txt_Total_pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.79R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Total_pay.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.txt_Total_pay.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Total_pay.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.txt_Total_pay.Style.Color = System.Drawing.Color.Black
        Me.txt_Total_pay.Style.Font.Bold = False
        Me.txt_Total_pay.Style.Font.Name = "Tahoma"
        Me.txt_Total_pay.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_Total_pay.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Total_pay.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Total_pay.Value = "0.00"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.073R), Telerik.Reporting.Drawing.Unit.Cm(3.099R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.637R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "รวมเงินหัก :"
        '
        'Lbl_Sum
        '
        Me.Lbl_Sum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Lbl_Sum.Name = "Lbl_Sum"
        Me.Lbl_Sum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_Sum.Style.Font.Bold = True
        Me.Lbl_Sum.Style.Font.Name = "Tahoma"
        Me.Lbl_Sum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Sum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Sum.Value = "เงินสะสม"
        '
        'Table3
        '
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.998R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.984R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.799R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.806R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.779R)))
        Me.Table3.Body.SetCellContent(1, 0, Me.T3_1_1)
        Me.Table3.Body.SetCellContent(1, 1, Me.T3_2_2)
        Me.Table3.Body.SetCellContent(0, 0, Me.T3_1)
        Me.Table3.Body.SetCellContent(0, 1, Me.T3_2)
        Me.Table3.Body.SetCellContent(2, 0, Me.T3_1_2)
        Me.Table3.Body.SetCellContent(2, 1, Me.T3_2_3)
        TableGroup7.Name = "tableGroup"
        TableGroup7.ReportItem = Me.TextBox15
        TableGroup8.Name = "tableGroup1"
        TableGroup8.ReportItem = Me.TextBox17
        Me.Table3.ColumnGroups.Add(TableGroup7)
        Me.Table3.ColumnGroups.Add(TableGroup8)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T3_1, Me.T3_2, Me.T3_1_1, Me.T3_2_2, Me.T3_1_2, Me.T3_2_3, Me.TextBox15, Me.TextBox17})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Table3.Name = "Table3"
        TableGroup10.Name = "group1"
        TableGroup11.Name = "group"
        TableGroup12.Name = "group2"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.ChildGroups.Add(TableGroup11)
        TableGroup9.ChildGroups.Add(TableGroup12)
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup9.Name = "detailTableGroup"
        Me.Table3.RowGroups.Add(TableGroup9)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.982R), Telerik.Reporting.Drawing.Unit.Cm(3.099R))
        Me.Table3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.Table3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'T3_1_1
        '
        Me.T3_1_1.Name = "T3_1_1"
        Me.T3_1_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.998R), Telerik.Reporting.Drawing.Unit.Cm(0.806R))
        Me.T3_1_1.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T3_1_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T3_1_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T3_1_1.Style.Font.Name = "Tahoma"
        Me.T3_1_1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_1_1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T3_1_1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T3_1_1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_1_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3_1_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'T3_2_2
        '
        Me.T3_2_2.Name = "T3_2_2"
        Me.T3_2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.984R), Telerik.Reporting.Drawing.Unit.Cm(0.806R))
        Me.T3_2_2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T3_2_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T3_2_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T3_2_2.Style.Font.Name = "Tahoma"
        Me.T3_2_2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_2_2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_2_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.T3_2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'T3_1
        '
        Me.T3_1.Name = "T3_1"
        Me.T3_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.998R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.T3_1.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T3_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T3_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T3_1.Style.Font.Name = "Tahoma"
        Me.T3_1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T3_1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T3_1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T3_1.StyleName = ""
        '
        'T3_2
        '
        Me.T3_2.Name = "T3_2"
        Me.T3_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.984R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.T3_2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T3_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T3_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T3_2.Style.Font.Name = "Tahoma"
        Me.T3_2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.T3_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T3_2.StyleName = ""
        '
        'T3_1_2
        '
        Me.T3_1_2.Name = "T3_1_2"
        Me.T3_1_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.998R), Telerik.Reporting.Drawing.Unit.Cm(0.779R))
        Me.T3_1_2.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T3_1_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T3_1_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T3_1_2.Style.Font.Name = "Tahoma"
        Me.T3_1_2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_1_2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T3_1_2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.T3_1_2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_1_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T3_1_2.StyleName = ""
        '
        'T3_2_3
        '
        Me.T3_2_3.Name = "T3_2_3"
        Me.T3_2_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.984R), Telerik.Reporting.Drawing.Unit.Cm(0.779R))
        Me.T3_2_3.Style.BorderColor.Default = System.Drawing.Color.FromArgb(0, 87, 174)
        Me.T3_2_3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T3_2_3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T3_2_3.Style.Font.Name = "Tahoma"
        Me.T3_2_3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_2_3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.T3_2_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.T3_2_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T3_2_3.StyleName = ""
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.txt_Total_Next})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "รวมเงินได้สุทธิ :"
        '
        'txt_Total_Next
        '
        Me.txt_Total_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Total_Next.Name = "txt_Total_Next"
        Me.txt_Total_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.463R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Total_Next.Style.Color = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.txt_Total_Next.Style.Font.Bold = True
        Me.txt_Total_Next.Style.Font.Name = "Tahoma"
        Me.txt_Total_Next.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_Total_Next.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txt_Total_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Total_Next.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Total_Next.Value = "0.00"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.068R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Txt_Em, Me.TextBox25, Me.Txt_total_Next_TH})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.ReportFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.ReportFooterSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_Em
        '
        Me.Txt_Em.CanGrow = True
        Me.Txt_Em.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.068R))
        Me.Txt_Em.Name = "Txt_Em"
        Me.Txt_Em.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.963R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Em.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Em.Style.Font.Name = "Tahoma"
        Me.Txt_Em.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Em.StyleName = "Data"
        Me.Txt_Em.Value = ""
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(1.068R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.563R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "ผู้จ่ายเงิน"
        '
        'Txt_total_Next_TH
        '
        Me.Txt_total_Next_TH.CanGrow = True
        Me.Txt_total_Next_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.002R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.Txt_total_Next_TH.Name = "Txt_total_Next_TH"
        Me.Txt_total_Next_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.498R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_total_Next_TH.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_total_Next_TH.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_total_Next_TH.Style.Font.Name = "Tahoma"
        Me.Txt_total_Next_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_total_Next_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_total_Next_TH.StyleName = "Data"
        Me.Txt_total_Next_TH.Value = ""
        '
        'Preview_salary_slip
        '
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection, Me.detailSection1, Me.pageFooterSection1, Me.reportHeaderSection, Me.ReportFooterSection1})
        Me.Name = "Invoice1"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' InitializeComponent creates every Friend item. Callers must construct the report before
    ''' setting any Value, since until then the fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
