' Builds an 80 mm receipt from the rows of SqlDataSource1. The page header shows the shop details,
' bill number and date. The detail section prints one line per row. The report footer prints once,
' after all rows, with the row count, the Total_Money sum, the receiver and the remark.
' InitializeComponent wires every section and binding.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' Laid out for an 80 mm continuous roll with zero side margins, so the 8 cm report width matches
''' the paper.
''' </summary>
Public Class ReceiptLabel80mm
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every Fields name used below must be a column returned by the select command stored in the
    ''' resources.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' The group sets no grouping expression, so it spans all rows. Its header is an empty spacer
    ''' that reprints on every page, and its footer is hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Title_Bil As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The bill number and date boxes sit side by side, 3.7 + 3.52 = 7.22 cm, which matches the
    ''' shop name width.
    ''' </summary>
    Friend WithEvents number_PrintDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Date As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Bil_number As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Date As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' The report footer prints once, so its aggregates cover the whole data source.
    ''' </summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Each detail row is 0.5 cm tall. Total_Money uses the en culture and #,##0.00 format, so
    ''' 1234.5 prints as 1,234.50.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Counts item rows, not units: three lines of quantity 5 print 3.00.
    ''' </summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Qty As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sums Total_Money over every row of the data source.
    ''' </summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_M_RCV As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Wraps EM_RCV in spaced parentheses, so X prints as "( X )".
    ''' </summary>
    Friend WithEvents Txt_EM_Cus_Name As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prints the item, then quantity and Money_RCV, as "Tea (2x15)".
    ''' </summary>
    Friend WithEvents detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Bil_condition As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Bil_Remark As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Remark_Bil As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Remark_Bil As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReceiptLabel80mm))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Lbl_Title_Bil = New Telerik.Reporting.TextBox()
        Me.number_PrintDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Date = New Telerik.Reporting.TextBox()
        Me.Lbl_Bil_number = New Telerik.Reporting.TextBox()
        Me.Lbl_Date = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.Lbl_Qty = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Price = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.Lbl_M_RCV = New Telerik.Reporting.TextBox()
        Me.Txt_EM_Cus_Name = New Telerik.Reporting.TextBox()
        Me.Lbl_Bil_condition = New Telerik.Reporting.TextBox()
        Me.Txt_Bil_Remark = New Telerik.Reporting.TextBox()
        Me.Txt_Remark_Bil = New Telerik.Reporting.TextBox()
        Me.Lbl_Remark_Bil = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAccount"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Lbl_Title_Bil, Me.number_PrintDataTextBox, Me.Txt_Date, Me.Lbl_Bil_number, Me.Lbl_Date})
        Me.pageHeader.Name = "pageHeader"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = False
        Me.Txt_Shop_Name.CanShrink = False
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.22R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Shop_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Name.Value = "= Fields.Shop_Name"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.CanShrink = True
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.22R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Shop_Add.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Txt_Shop_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Add.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Add.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2+"" ""+ Fields.Shop_Phone+"" ""+ Fiel" & _
            "ds.Shop_Tax_ID"
        '
        'Lbl_Title_Bil
        '
        Me.Lbl_Title_Bil.CanGrow = False
        Me.Lbl_Title_Bil.CanShrink = False
        Me.Lbl_Title_Bil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.Lbl_Title_Bil.Name = "Lbl_Title_Bil"
        Me.Lbl_Title_Bil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_Title_Bil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Lbl_Title_Bil.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Lbl_Title_Bil.Style.Font.Bold = True
        Me.Lbl_Title_Bil.Style.Font.Name = "Tahoma"
        Me.Lbl_Title_Bil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Lbl_Title_Bil.Style.Font.Underline = False
        Me.Lbl_Title_Bil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Title_Bil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Title_Bil.Value = "ใบเสร็จรับเงิน"
        '
        'number_PrintDataTextBox
        '
        Me.number_PrintDataTextBox.CanGrow = False
        Me.number_PrintDataTextBox.CanShrink = False
        Me.number_PrintDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.number_PrintDataTextBox.Name = "number_PrintDataTextBox"
        Me.number_PrintDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.number_PrintDataTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.number_PrintDataTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.number_PrintDataTextBox.Style.Font.Bold = True
        Me.number_PrintDataTextBox.Style.Font.Name = "Tahoma"
        Me.number_PrintDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.number_PrintDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.number_PrintDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.number_PrintDataTextBox.Value = "= Fields.Number_Print"
        '
        'Txt_Date
        '
        Me.Txt_Date.CanGrow = False
        Me.Txt_Date.CanShrink = False
        Me.Txt_Date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.Txt_Date.Name = "Txt_Date"
        Me.Txt_Date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.52R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Date.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Date.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Date.Style.Font.Bold = True
        Me.Txt_Date.Style.Font.Name = "Tahoma"
        Me.Txt_Date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Date.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Date.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Date.Value = "= Fields.FT_DateTH"
        '
        'Lbl_Bil_number
        '
        Me.Lbl_Bil_number.CanGrow = False
        Me.Lbl_Bil_number.CanShrink = False
        Me.Lbl_Bil_number.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Lbl_Bil_number.Name = "Lbl_Bil_number"
        Me.Lbl_Bil_number.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_Bil_number.Style.Font.Bold = False
        Me.Lbl_Bil_number.Style.Font.Name = "Tahoma"
        Me.Lbl_Bil_number.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Bil_number.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Bil_number.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Bil_number.Value = "เลขที่บิล"
        '
        'Lbl_Date
        '
        Me.Lbl_Date.CanGrow = False
        Me.Lbl_Date.CanShrink = False
        Me.Lbl_Date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Lbl_Date.Name = "Lbl_Date"
        Me.Lbl_Date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.52R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_Date.Style.Font.Bold = False
        Me.Lbl_Date.Style.Font.Name = "Tahoma"
        Me.Lbl_Date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Date.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Date.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Date.Value = "วันที่"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.reportHeader.Name = "reportHeader"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(4.204R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.Lbl_Qty, Me.TextBox12, Me.Lbl_Total_Price, Me.TextBox27, Me.Lbl_M_RCV, Me.Txt_EM_Cus_Name, Me.Lbl_Bil_condition, Me.Txt_Bil_Remark, Me.Txt_Remark_Bil, Me.Lbl_Remark_Bil})
        Me.reportFooter.Name = "reportFooter"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.CanShrink = False
        Me.TextBox9.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox9.Format = "{0:#,##0.00}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Count(Fields.Qty)"
        '
        'Lbl_Qty
        '
        Me.Lbl_Qty.CanGrow = False
        Me.Lbl_Qty.CanShrink = False
        Me.Lbl_Qty.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Lbl_Qty.Name = "Lbl_Qty"
        Me.Lbl_Qty.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_Qty.Style.Font.Bold = False
        Me.Lbl_Qty.Style.Font.Name = "Arial"
        Me.Lbl_Qty.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Qty.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Qty.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Qty.Value = "รวมจำนวน"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.CanShrink = False
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Format = "{0:#,##0.00}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Arial"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= SUM(Fields.Total_Money)"
        '
        'Lbl_Total_Price
        '
        Me.Lbl_Total_Price.CanGrow = False
        Me.Lbl_Total_Price.CanShrink = False
        Me.Lbl_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Lbl_Total_Price.Name = "Lbl_Total_Price"
        Me.Lbl_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_Total_Price.Style.Font.Bold = False
        Me.Lbl_Total_Price.Style.Font.Name = "Arial"
        Me.Lbl_Total_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Total_Price.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Total_Price.Value = "รวมราคาสุทธิ"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox27.Style.Font.Name = "Arial"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = ""
        '
        'Lbl_M_RCV
        '
        Me.Lbl_M_RCV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Lbl_M_RCV.Name = "Lbl_M_RCV"
        Me.Lbl_M_RCV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_M_RCV.Style.Font.Name = "Arial"
        Me.Lbl_M_RCV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_M_RCV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_M_RCV.Value = "ผู้รับเงิน"
        '
        'Txt_EM_Cus_Name
        '
        Me.Txt_EM_Cus_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_EM_Cus_Name.Name = "Txt_EM_Cus_Name"
        Me.Txt_EM_Cus_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_EM_Cus_Name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_EM_Cus_Name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_EM_Cus_Name.Style.Font.Name = "Arial"
        Me.Txt_EM_Cus_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_EM_Cus_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_EM_Cus_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_EM_Cus_Name.Value = "= ""( ""+Fields.EM_RCV+"" )"""
        '
        'Lbl_Bil_condition
        '
        Me.Lbl_Bil_condition.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.604R))
        Me.Lbl_Bil_condition.Name = "Lbl_Bil_condition"
        Me.Lbl_Bil_condition.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Bil_condition.Style.Font.Bold = True
        Me.Lbl_Bil_condition.Style.Font.Name = "Arial"
        Me.Lbl_Bil_condition.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Bil_condition.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Bil_condition.Value = "เงื่อนไขและข้อปฎิบัติ"
        '
        'Txt_Bil_Remark
        '
        Me.Txt_Bil_Remark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(3.004R))
        Me.Txt_Bil_Remark.Name = "Txt_Bil_Remark"
        Me.Txt_Bil_Remark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Bil_Remark.Style.Font.Name = "Arial"
        Me.Txt_Bil_Remark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Bil_Remark.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Bil_Remark.Value = ""
        '
        'Txt_Remark_Bil
        '
        Me.Txt_Remark_Bil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(2.004R))
        Me.Txt_Remark_Bil.Name = "Txt_Remark_Bil"
        Me.Txt_Remark_Bil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.504R))
        Me.Txt_Remark_Bil.Style.Font.Name = "Arial"
        Me.Txt_Remark_Bil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Remark_Bil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Remark_Bil.Value = "= Fields.Remark_Bil"
        '
        'Lbl_Remark_Bil
        '
        Me.Lbl_Remark_Bil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.004R))
        Me.Lbl_Remark_Bil.Name = "Lbl_Remark_Bil"
        Me.Lbl_Remark_Bil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.504R))
        Me.Lbl_Remark_Bil.Style.Font.Name = "Arial"
        Me.Lbl_Remark_Bil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Lbl_Remark_Bil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_Remark_Bil.Value = "หมายเหตุ :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detailDataTextBox, Me.TextBox1, Me.TextBox6})
        Me.detail.Name = "detail"
        '
        'detailDataTextBox
        '
        Me.detailDataTextBox.CanGrow = True
        Me.detailDataTextBox.CanShrink = True
        Me.detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.detailDataTextBox.Name = "detailDataTextBox"
        Me.detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.detailDataTextBox.Style.Font.Name = "Arial"
        Me.detailDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.detailDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.detailDataTextBox.Value = "= Fields.Detail+"" (""+ Fields.Qty+""x""+ Fields.Money_RCV+"")"""
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.CanShrink = False
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Name = "Arial"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "=RowNumber()"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.CanShrink = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:#,##0.00}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.62R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Total_Money"
        '
        'ReceiptLabel80mm
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "ReceiptLable80mm"
        Me.PageSettings.ContinuousPaper = True
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(3.0R), Telerik.Reporting.Drawing.Unit.Mm(3.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(80.0R), Telerik.Reporting.Drawing.Unit.Mm(150.0R))
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Bold = True
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        styleRule4.Style.Color = System.Drawing.Color.Black
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule5.Style.Font.Name = "Tahoma"
        styleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule4, styleRule3, styleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(8.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Every section, binding and page setting is built in InitializeComponent, so the report is
    ''' unusable until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
