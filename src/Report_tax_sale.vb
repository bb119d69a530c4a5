''' <summary>
''' Sales-tax report grouped by Fields.yyyyMM_TH. Each month footer sums the three amount fields,
''' and the report footer sums them over all rows. The outer labelsGroup has no grouping expression,
''' so its header wraps every row once, and PrintOnEveryPage repeats the column captions on each
''' page.
''' </summary>
Public Class Report_tax_sale
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The constructor only builds the layout. The shop text boxes start with empty values and
    ''' PictureBox1 has no image, so the report header prints blank unless they are assigned on the
    ''' instance after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_tax_sale))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.bil_Tax_VatCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cs_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.bil_DateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_PriceSNext_VatCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_PriceSNextCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.yyyyMM_THGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.yyyyMM_THGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.yyyyMM_THCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Add1 = New Telerik.Reporting.TextBox()
        Me.Txt_Phone_Email = New Telerik.Reporting.TextBox()
        Me.Txt_Add2 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.bil_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.cs_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_PriceSNextDataTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_VatDataTextBox = New Telerik.Reporting.TextBox()
        Me.bil_Tax_PriceSNext_VatDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.Txt_shop_Tax_id = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.bil_Tax_VatCaptionTextBox, Me.bil_Tax_IDCaptionTextBox, Me.cs_NameCaptionTextBox, Me.bil_DateTHCaptionTextBox, Me.bil_Tax_PriceSNext_VatCaptionTextBox, Me.bil_Tax_PriceSNextCaptionTextBox})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'bil_Tax_VatCaptionTextBox
        '
        Me.bil_Tax_VatCaptionTextBox.CanGrow = True
        Me.bil_Tax_VatCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_Tax_VatCaptionTextBox.Name = "bil_Tax_VatCaptionTextBox"
        Me.bil_Tax_VatCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.473R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.bil_Tax_VatCaptionTextBox.Style.Font.Bold = True
        Me.bil_Tax_VatCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_Tax_VatCaptionTextBox.StyleName = "Caption"
        Me.bil_Tax_VatCaptionTextBox.Value = "ภาษีมูลค่าเพิ่ม"
        '
        'bil_Tax_IDCaptionTextBox
        '
        Me.bil_Tax_IDCaptionTextBox.CanGrow = True
        Me.bil_Tax_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_Tax_IDCaptionTextBox.Name = "bil_Tax_IDCaptionTextBox"
        Me.bil_Tax_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.78R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.bil_Tax_IDCaptionTextBox.Style.Font.Bold = True
        Me.bil_Tax_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_Tax_IDCaptionTextBox.StyleName = "Caption"
        Me.bil_Tax_IDCaptionTextBox.Value = "เลขที่"
        '
        'cs_NameCaptionTextBox
        '
        Me.cs_NameCaptionTextBox.CanGrow = True
        Me.cs_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.58R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.cs_NameCaptionTextBox.Name = "cs_NameCaptionTextBox"
        Me.cs_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.04R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.cs_NameCaptionTextBox.Style.Font.Bold = True
        Me.cs_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.cs_NameCaptionTextBox.StyleName = "Caption"
        Me.cs_NameCaptionTextBox.Value = "  เลขผู้เสียภาษี - ชื่อผู้ชื้อ/เข้าบริการ"
        '
        'bil_DateTHCaptionTextBox
        '
        Me.bil_DateTHCaptionTextBox.CanGrow = True
        Me.bil_DateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_DateTHCaptionTextBox.Name = "bil_DateTHCaptionTextBox"
        Me.bil_DateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.bil_DateTHCaptionTextBox.Style.Font.Bold = True
        Me.bil_DateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_DateTHCaptionTextBox.StyleName = "Caption"
        Me.bil_DateTHCaptionTextBox.Value = "วันที่"
        '
        'bil_Tax_PriceSNext_VatCaptionTextBox
        '
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.CanGrow = True
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.573R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.Name = "bil_Tax_PriceSNext_VatCaptionTextBox"
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.Style.Font.Bold = True
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.StyleName = "Caption"
        Me.bil_Tax_PriceSNext_VatCaptionTextBox.Value = "ราคารวมภาษี"
        '
        'bil_Tax_PriceSNextCaptionTextBox
        '
        Me.bil_Tax_PriceSNextCaptionTextBox.CanGrow = True
        Me.bil_Tax_PriceSNextCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_Tax_PriceSNextCaptionTextBox.Name = "bil_Tax_PriceSNextCaptionTextBox"
        Me.bil_Tax_PriceSNextCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.bil_Tax_PriceSNextCaptionTextBox.Style.Font.Bold = True
        Me.bil_Tax_PriceSNextCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_Tax_PriceSNextCaptionTextBox.StyleName = "Caption"
        Me.bil_Tax_PriceSNextCaptionTextBox.Value = "ราคาก่อนภาษี"
        '
        'yyyyMM_THGroupFooterSection
        '
        Me.yyyyMM_THGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.yyyyMM_THGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox4, Me.TextBox3, Me.TextBox9})
        Me.yyyyMM_THGroupFooterSection.Name = "yyyyMM_THGroupFooterSection"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.62R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= SUM(Fields.Bil_Tax_PriceSNext)"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.473R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= SUM(Fields.Bil_Tax_Vat)"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.573R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= SUM(Fields.Bil_Tax_PriceSNext_Vat)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.32R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "ยอดรวม :"
        '
        'yyyyMM_THGroupHeaderSection
        '
        Me.yyyyMM_THGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.yyyyMM_THGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.yyyyMM_THCaptionTextBox})
        Me.yyyyMM_THGroupHeaderSection.Name = "yyyyMM_THGroupHeaderSection"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.98R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.52R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.MMMyyyy"
        '
        'yyyyMM_THCaptionTextBox
        '
        Me.yyyyMM_THCaptionTextBox.CanGrow = True
        Me.yyyyMM_THCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.yyyyMM_THCaptionTextBox.Name = "yyyyMM_THCaptionTextBox"
        Me.yyyyMM_THCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.927R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.yyyyMM_THCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.yyyyMM_THCaptionTextBox.StyleName = "Caption"
        Me.yyyyMM_THCaptionTextBox.Value = "ประจำเดือน"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAgreement2"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox17, Me.TextBox34, Me.TextBox37, Me.titleTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox2
        '
        Me.TextBox2.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "PageInfo"
        Me.TextBox2.Value = "=PageNumber"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.291R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.752R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.477R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Name = "Tahoma"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "ถึง"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.229R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.882R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.Txt_Shop_Name.Style.Color = System.Drawing.Color.Black
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_Shop_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Shop_Name.StyleName = "Data"
        Me.Txt_Shop_Name.Value = ""
        '
        'Txt_Add1
        '
        Me.Txt_Add1.CanGrow = True
        Me.Txt_Add1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.771R))
        Me.Txt_Add1.Name = "Txt_Add1"
        Me.Txt_Add1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.429R))
        Me.Txt_Add1.Style.Color = System.Drawing.Color.Black
        Me.Txt_Add1.Style.Font.Name = "Tahoma"
        Me.Txt_Add1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Add1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Add1.StyleName = "Data"
        Me.Txt_Add1.Value = ""
        '
        'Txt_Phone_Email
        '
        Me.Txt_Phone_Email.CanGrow = True
        Me.Txt_Phone_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.Txt_Phone_Email.Name = "Txt_Phone_Email"
        Me.Txt_Phone_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Phone_Email.Style.Color = System.Drawing.Color.Black
        Me.Txt_Phone_Email.Style.Font.Name = "Tahoma"
        Me.Txt_Phone_Email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Phone_Email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Phone_Email.StyleName = "Data"
        Me.Txt_Phone_Email.Value = ""
        '
        'Txt_Add2
        '
        Me.Txt_Add2.CanGrow = True
        Me.Txt_Add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.Txt_Add2.Name = "Txt_Add2"
        Me.Txt_Add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_Add2.Style.Color = System.Drawing.Color.Black
        Me.Txt_Add2.Style.Font.Name = "Tahoma"
        Me.Txt_Add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Add2.StyleName = "Data"
        Me.Txt_Add2.Value = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.468R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.Txt_Add1, Me.Txt_Phone_Email, Me.Txt_Add2, Me.Txt_Shop_Name, Me.Txt_shop_Tax_id, Me.TextBox13, Me.TextBox12, Me.TextBox11})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.52R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "รายงานภาษีขาย"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox10})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.reportFooter.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.62R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= SUM(Fields.Bil_Tax_PriceSNext)"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox7.Format = "{0:N2}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.473R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= SUM(Fields.Bil_Tax_Vat)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.573R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= SUM(Fields.Bil_Tax_PriceSNext_Vat)"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.32R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "ยอดรวมสุทธิ :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.bil_DateTHDataTextBox, Me.bil_Tax_IDDataTextBox, Me.cs_NameDataTextBox, Me.bil_Tax_PriceSNextDataTextBox, Me.bil_Tax_VatDataTextBox, Me.bil_Tax_PriceSNext_VatDataTextBox, Me.TextBox40})
        Me.detail.Name = "detail"
        '
        'bil_DateTHDataTextBox
        '
        Me.bil_DateTHDataTextBox.CanGrow = True
        Me.bil_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.bil_DateTHDataTextBox.Name = "bil_DateTHDataTextBox"
        Me.bil_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.047R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_DateTHDataTextBox.StyleName = "Data"
        Me.bil_DateTHDataTextBox.Value = "= Fields.Bil_DateTH"
        '
        'bil_Tax_IDDataTextBox
        '
        Me.bil_Tax_IDDataTextBox.CanGrow = True
        Me.bil_Tax_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.947R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.bil_Tax_IDDataTextBox.Name = "bil_Tax_IDDataTextBox"
        Me.bil_Tax_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.632R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_Tax_IDDataTextBox.StyleName = "Data"
        Me.bil_Tax_IDDataTextBox.Value = "= Fields.Bil_Tax_ID"
        '
        'cs_NameDataTextBox
        '
        Me.cs_NameDataTextBox.CanGrow = True
        Me.cs_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.58R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.cs_NameDataTextBox.Name = "cs_NameDataTextBox"
        Me.cs_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.04R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cs_NameDataTextBox.StyleName = "Data"
        Me.cs_NameDataTextBox.Value = "= Fields.CS_Taxid+"" - ""+ Fields.Cs_Name"
        '
        'bil_Tax_PriceSNextDataTextBox
        '
        Me.bil_Tax_PriceSNextDataTextBox.CanGrow = True
        Me.bil_Tax_PriceSNextDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.bil_Tax_PriceSNextDataTextBox.Format = "{0:N2}"
        Me.bil_Tax_PriceSNextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.62R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.bil_Tax_PriceSNextDataTextBox.Name = "bil_Tax_PriceSNextDataTextBox"
        Me.bil_Tax_PriceSNextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_Tax_PriceSNextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_Tax_PriceSNextDataTextBox.StyleName = "Data"
        Me.bil_Tax_PriceSNextDataTextBox.Value = "= Fields.Bil_Tax_PriceSNext"
        '
        'bil_Tax_VatDataTextBox
        '
        Me.bil_Tax_VatDataTextBox.CanGrow = True
        Me.bil_Tax_VatDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.bil_Tax_VatDataTextBox.Format = "{0:N2}"
        Me.bil_Tax_VatDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.bil_Tax_VatDataTextBox.Name = "bil_Tax_VatDataTextBox"
        Me.bil_Tax_VatDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.473R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_Tax_VatDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_Tax_VatDataTextBox.StyleName = "Data"
        Me.bil_Tax_VatDataTextBox.Value = "= Fields.Bil_Tax_Vat"
        '
        'bil_Tax_PriceSNext_VatDataTextBox
        '
        Me.bil_Tax_PriceSNext_VatDataTextBox.CanGrow = True
        Me.bil_Tax_PriceSNext_VatDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.bil_Tax_PriceSNext_VatDataTextBox.Format = "{0:N2}"
        Me.bil_Tax_PriceSNext_VatDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.573R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.bil_Tax_PriceSNext_VatDataTextBox.Name = "bil_Tax_PriceSNext_VatDataTextBox"
        Me.bil_Tax_PriceSNext_VatDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_Tax_PriceSNext_VatDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.bil_Tax_PriceSNext_VatDataTextBox.StyleName = "Data"
        Me.bil_Tax_PriceSNext_VatDataTextBox.Value = "= Fields.Bil_Tax_PriceSNext_Vat"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox40.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "=RowNumber()"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.9R), Telerik.Reporting.Drawing.Unit.Cm(1.186R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.047R), Telerik.Reporting.Drawing.Unit.Cm(0.414R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "สำนักงานใหญ่"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.949R), Telerik.Reporting.Drawing.Unit.Cm(1.615R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.69R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "เลขประจำตัวผู้เสียภาษี"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.947R), Telerik.Reporting.Drawing.Unit.Cm(1.171R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.692R), Telerik.Reporting.Drawing.Unit.Cm(0.444R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "สาขาที่ออกเอกสาร"
        '
        'Txt_shop_Tax_id
        '
        Me.Txt_shop_Tax_id.CanGrow = True
        Me.Txt_shop_Tax_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.9R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.Txt_shop_Tax_id.Name = "Txt_shop_Tax_id"
        Me.Txt_shop_Tax_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.047R), Telerik.Reporting.Drawing.Unit.Cm(0.41R))
        Me.Txt_shop_Tax_id.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_shop_Tax_id.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_shop_Tax_id.Style.Color = System.Drawing.Color.Black
        Me.Txt_shop_Tax_id.Style.Font.Name = "Tahoma"
        Me.Txt_shop_Tax_id.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_shop_Tax_id.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_shop_Tax_id.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_shop_Tax_id.StyleName = "Data"
        Me.Txt_shop_Tax_id.Value = ""
        '
        'Report_tax_sale
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        group2.GroupFooter = Me.yyyyMM_THGroupFooterSection
        group2.GroupHeader = Me.yyyyMM_THGroupHeaderSection
        group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.yyyyMM_TH"))
        group2.Name = "yyyyMM_THGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.yyyyMM_THGroupHeaderSection, Me.yyyyMM_THGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_tax_sale"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Bold = True
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        styleRule3.Style.Color = System.Drawing.Color.Black
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule5.Style.Font.Name = "Tahoma"
        styleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4, styleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The query comes from the resource "SqlDataSource1.SelectCommand". It must return every field
    ''' bound below, including yyyyMM_TH and MMMyyyy.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents yyyyMM_THCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_DateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cs_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_VatCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_PriceSNext_VatCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This footer is hidden and only 0.132 cm tall, so the outer group adds no visible closing
    ''' band.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents yyyyMM_THGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Shows MMMyyyy while grouping uses yyyyMM_TH, so both must name the same month in every row.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents yyyyMM_THGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' The title sits in pageHeader rather than reportHeader, so it repeats on every page; its
    ''' 0.609 cm height fits the 0.8 cm page header.
    ''' </summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Detail rows are 0.7 cm tall with 0.6 cm boxes at y 0.053. The date box starts at 0.9 cm
    ''' because TextBox40 holds the row number in 0–0.9 cm, under the same 0–2.8 cm caption.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents bil_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cs_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_VatDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_PriceSNext_VatDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_PriceSNextCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_Tax_PriceSNextDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Page header boxes read left to right as TextBox37 label (17.229 cm), TextBox2 page number
    ''' (18.2), TextBox34 separator (18.752), TextBox17 page count (19.291).
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Add1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Phone_Email As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Add2 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The caption boxes tile the 20 cm panel, matching the report width: 0–2.8, 2.8–5.58,
    ''' 5.58–12.62, 12.62–15.1, 15.1–17.573, 17.573–20.0.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Subtotal and grand-total boxes share x and width with the captions and detail amounts
    ''' (12.62, 15.1, 17.573 cm), so move them together. The "en" culture with N2 prints 1234.5 as
    ''' "1,234.50".
    ''' </summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Header labels at about 11.95 cm pair with value boxes at 15.9 cm: TextBox13 at y 1.171 pairs
    ''' with TextBox11 at 1.186, and TextBox12 at 1.615 pairs with this box at 1.6.
    ''' </summary>
    Friend WithEvents Txt_shop_Tax_id As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
End Class
