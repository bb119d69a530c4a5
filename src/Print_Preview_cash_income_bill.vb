''' <summary>
''' Cash receipt report. All layout and bindings are built in InitializeComponent. The shop text
''' boxes and the logo start empty and print blank unless assigned after construction.
''' </summary>
Public Class Print_Preview_cash_income_bill
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the item tree, data source, group and style sheet in one pass. SqlDataSource1 only
    ''' holds a connection name and select text here, so no query runs in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_cash_income_bill))
		Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
		Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
		Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
		Me.Panel3 = New Telerik.Reporting.Panel()
		Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox26 = New Telerik.Reporting.TextBox()
		Me.TextBox27 = New Telerik.Reporting.TextBox()
		Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
		Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
		Me.Txt_Title_Bill_EN = New Telerik.Reporting.TextBox()
		Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox17 = New Telerik.Reporting.TextBox()
		Me.TextBox34 = New Telerik.Reporting.TextBox()
		Me.TextBox37 = New Telerik.Reporting.TextBox()
		Me.TextBox2 = New Telerik.Reporting.TextBox()
		Me.TextBox5 = New Telerik.Reporting.TextBox()
		Me.TextBox6 = New Telerik.Reporting.TextBox()
		Me.TextBox54 = New Telerik.Reporting.TextBox()
		Me.TextBox55 = New Telerik.Reporting.TextBox()
		Me.Txt_Title_Bill_TH = New Telerik.Reporting.TextBox()
		Me.PictureBox1 = New Telerik.Reporting.PictureBox()
		Me.txt_shop_detail = New Telerik.Reporting.TextBox()
		Me.txt_shop_name = New Telerik.Reporting.TextBox()
		Me.txt_shop_add2 = New Telerik.Reporting.TextBox()
		Me.txt_shop_taxid = New Telerik.Reporting.TextBox()
		Me.txt_shop_phone_email = New Telerik.Reporting.TextBox()
		Me.txt_shop_add = New Telerik.Reporting.TextBox()
		Me.pageFooter = New Telerik.Reporting.PageFooterSection()
		Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
		Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
		Me.TextBox44 = New Telerik.Reporting.TextBox()
		Me.TextBox45 = New Telerik.Reporting.TextBox()
		Me.Lbl_EM_Pay = New Telerik.Reporting.TextBox()
		Me.TextBox43 = New Telerik.Reporting.TextBox()
		Me.TextBox1 = New Telerik.Reporting.TextBox()
		Me.TextBox4 = New Telerik.Reporting.TextBox()
		Me.TextBox46 = New Telerik.Reporting.TextBox()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.TextBox35 = New Telerik.Reporting.TextBox()
		Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
		Me.Txt_T_Price = New Telerik.Reporting.TextBox()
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
		Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.668R)
		Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3})
		Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
		Me.labelsGroupHeaderSection.PrintOnEveryPage = True
		'
		'Panel3
		'
		Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Top
		Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_IDCaptionTextBox, Me.TextBox26, Me.TextBox27})
		Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
		Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.Panel3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		'
		'p_IDCaptionTextBox
		'
		Me.p_IDCaptionTextBox.CanGrow = True
		Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
		Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.536R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
		Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
		Me.p_IDCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.p_IDCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.p_IDCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.p_IDCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.p_IDCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.p_IDCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.p_IDCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.p_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
		Me.p_IDCaptionTextBox.Style.Font.Bold = True
		Me.p_IDCaptionTextBox.Style.Font.Name = "Tahoma"
		Me.p_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.p_IDCaptionTextBox.StyleName = "Caption"
		Me.p_IDCaptionTextBox.Value = "รายการ"
		'
		'TextBox26
		'
		Me.TextBox26.CanGrow = True
		Me.TextBox26.Docking = Telerik.Reporting.DockingStyle.Right
		Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.936R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.064R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
		Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
		Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox26.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox26.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox26.Style.Color = System.Drawing.Color.Black
		Me.TextBox26.Style.Font.Bold = True
		Me.TextBox26.Style.Font.Name = "Tahoma"
		Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
		Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox26.StyleName = "Caption"
		Me.TextBox26.Value = "ยอดที่รับ"
		'
		'TextBox27
		'
		Me.TextBox27.CanGrow = True
		Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
		Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
		Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox27.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox27.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox27.Style.Color = System.Drawing.Color.Black
		Me.TextBox27.Style.Font.Bold = False
		Me.TextBox27.Style.Font.Name = "Tahoma"
		Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox27.StyleName = "Caption"
		Me.TextBox27.Value = "ลำดับ"
		'
		'SqlDataSource1
		'
		Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlNorravia"
		Me.SqlDataSource1.Name = "SqlDataSource1"
		Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
		'
		'pageHeader
		'
		Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6R)
		Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title_Bill_EN, Me.pageInfoTextBox, Me.TextBox17, Me.TextBox34, Me.TextBox37, Me.TextBox2, Me.TextBox5, Me.TextBox6, Me.TextBox54, Me.TextBox55, Me.Txt_Title_Bill_TH, Me.PictureBox1, Me.txt_shop_detail, Me.txt_shop_name, Me.txt_shop_add2, Me.txt_shop_taxid, Me.txt_shop_phone_email, Me.txt_shop_add})
		Me.pageHeader.Name = "pageHeader"
		'
		'Txt_Title_Bill_EN
		'
		Me.Txt_Title_Bill_EN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.895R), Telerik.Reporting.Drawing.Unit.Cm(1.695R))
		Me.Txt_Title_Bill_EN.Name = "Txt_Title_Bill_EN"
		Me.Txt_Title_Bill_EN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.214R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
		Me.Txt_Title_Bill_EN.Style.Font.Name = "Angsana New"
		Me.Txt_Title_Bill_EN.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
		Me.Txt_Title_Bill_EN.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Txt_Title_Bill_EN.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.Txt_Title_Bill_EN.StyleName = "Title"
		Me.Txt_Title_Bill_EN.Value = "CASH DAILY RECEIVE"
		'
		'pageInfoTextBox
		'
		Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
		Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.074R), Telerik.Reporting.Drawing.Unit.Cm(0.127R))
		Me.pageInfoTextBox.Name = "pageInfoTextBox"
		Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
		Me.pageInfoTextBox.Style.Color = System.Drawing.Color.Black
		Me.pageInfoTextBox.Style.Font.Bold = False
		Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.pageInfoTextBox.StyleName = "PageInfo"
		Me.pageInfoTextBox.Value = "=PageNumber"
		'
		'TextBox17
		'
		Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(0.127R))
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
		Me.TextBox17.Style.Color = System.Drawing.Color.Black
		Me.TextBox17.Style.Font.Bold = False
		Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox17.StyleName = "PageInfo"
		Me.TextBox17.Value = "= PageCount"
		'
		'TextBox34
		'
		Me.TextBox34.CanGrow = True
		Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.688R), Telerik.Reporting.Drawing.Unit.Cm(0.127R))
		Me.TextBox34.Name = "TextBox34"
		Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
		Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
		Me.TextBox34.Style.Color = System.Drawing.Color.Black
		Me.TextBox34.Style.Font.Bold = False
		Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox34.StyleName = "Caption"
		Me.TextBox34.Value = "/"
		'
		'TextBox37
		'
		Me.TextBox37.CanGrow = True
		Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.197R), Telerik.Reporting.Drawing.Unit.Cm(0.127R))
		Me.TextBox37.Name = "TextBox37"
		Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
		Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
		Me.TextBox37.Style.Color = System.Drawing.Color.Black
		Me.TextBox37.Style.Font.Bold = False
		Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox37.StyleName = "Caption"
		Me.TextBox37.Value = "หน้า"
		'
		'TextBox2
		'
		Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
		Me.TextBox2.Style.Color = System.Drawing.Color.Gray
		Me.TextBox2.Style.Font.Name = "Angsana New"
		Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
		Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox2.StyleName = "Title"
		Me.TextBox2.Value = "ต้นฉบับ / ORIGINAL"
		'
		'TextBox5
		'
		Me.TextBox5.CanGrow = True
		Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.954R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox5.Style.Color = System.Drawing.Color.Black
		Me.TextBox5.Style.Font.Name = "Tahoma"
		Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox5.StyleName = "Data"
		Me.TextBox5.Value = "วันที่รับ :"
		'
		'TextBox6
		'
		Me.TextBox6.CanGrow = True
		Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.65R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.204R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox6.Style.Color = System.Drawing.Color.Black
		Me.TextBox6.Style.Font.Name = "Tahoma"
		Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox6.StyleName = "Data"
		Me.TextBox6.Value = "= Fields.income_dateTH"
		'
		'TextBox54
		'
		Me.TextBox54.CanGrow = True
		Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.65R), Telerik.Reporting.Drawing.Unit.Cm(2.694R))
		Me.TextBox54.Name = "TextBox54"
		Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.204R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox54.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox54.Style.Color = System.Drawing.Color.Black
		Me.TextBox54.Style.Font.Bold = True
		Me.TextBox54.Style.Font.Name = "Tahoma"
		Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox54.StyleName = "Data"
		Me.TextBox54.Value = "= Fields.income_number"
		'
		'TextBox55
		'
		Me.TextBox55.CanGrow = True
		Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.6R), Telerik.Reporting.Drawing.Unit.Cm(2.694R))
		Me.TextBox55.Name = "TextBox55"
		Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.954R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox55.Style.Color = System.Drawing.Color.Black
		Me.TextBox55.Style.Font.Name = "Tahoma"
		Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox55.StyleName = "Data"
		Me.TextBox55.Value = "เลขที่บิล :"
		'
		'Txt_Title_Bill_TH
		'
		Me.Txt_Title_Bill_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.895R), Telerik.Reporting.Drawing.Unit.Cm(0.99R))
		Me.Txt_Title_Bill_TH.Name = "Txt_Title_Bill_TH"
		Me.Txt_Title_Bill_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.214R), Telerik.Reporting.Drawing.Unit.Cm(0.935R))
		Me.Txt_Title_Bill_TH.Style.Font.Name = "Angsana New"
		Me.Txt_Title_Bill_TH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
		Me.Txt_Title_Bill_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Txt_Title_Bill_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.Txt_Title_Bill_TH.StyleName = "Title"
		Me.Txt_Title_Bill_TH.Value = "ใบรับงบเงินสด"
		'
		'PictureBox1
		'
		Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.242R), Telerik.Reporting.Drawing.Unit.Cm(0.284R))
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
		Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
		'
		'txt_shop_detail
		'
		Me.txt_shop_detail.CanGrow = True
		Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.901R), Telerik.Reporting.Drawing.Unit.Cm(1.355R))
		Me.txt_shop_detail.Name = "txt_shop_detail"
		Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.099R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
		Me.txt_shop_detail.Style.Color = System.Drawing.Color.Black
		Me.txt_shop_detail.Style.Font.Bold = True
		Me.txt_shop_detail.Style.Font.Name = "Tahoma"
		Me.txt_shop_detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.txt_shop_detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.txt_shop_detail.StyleName = "Data"
		Me.txt_shop_detail.Value = ""
		'
		'txt_shop_name
		'
		Me.txt_shop_name.CanGrow = True
		Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.901R), Telerik.Reporting.Drawing.Unit.Cm(0.784R))
		Me.txt_shop_name.Name = "txt_shop_name"
		Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.099R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
		Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
		Me.txt_shop_name.Style.Font.Bold = True
		Me.txt_shop_name.Style.Font.Name = "Tahoma"
		Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.txt_shop_name.StyleName = "Data"
		Me.txt_shop_name.Value = ""
		'
		'txt_shop_add2
		'
		Me.txt_shop_add2.CanGrow = True
		Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.242R), Telerik.Reporting.Drawing.Unit.Cm(3.085R))
		Me.txt_shop_add2.Name = "txt_shop_add2"
		Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.758R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.txt_shop_add2.Style.Color = System.Drawing.Color.Black
		Me.txt_shop_add2.Style.Font.Name = "Tahoma"
		Me.txt_shop_add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.txt_shop_add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.txt_shop_add2.StyleName = "Data"
		Me.txt_shop_add2.Value = ""
		'
		'txt_shop_taxid
		'
		Me.txt_shop_taxid.CanGrow = True
		Me.txt_shop_taxid.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.242R), Telerik.Reporting.Drawing.Unit.Cm(3.889R))
		Me.txt_shop_taxid.Name = "txt_shop_taxid"
		Me.txt_shop_taxid.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.758R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.txt_shop_taxid.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txt_shop_taxid.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txt_shop_taxid.Style.Color = System.Drawing.Color.Black
		Me.txt_shop_taxid.Style.Font.Name = "Tahoma"
		Me.txt_shop_taxid.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.txt_shop_taxid.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.txt_shop_taxid.StyleName = "Data"
		Me.txt_shop_taxid.Value = ""
		'
		'txt_shop_phone_email
		'
		Me.txt_shop_phone_email.CanGrow = True
		Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.242R), Telerik.Reporting.Drawing.Unit.Cm(3.487R))
		Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
		Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.758R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.txt_shop_phone_email.Style.Color = System.Drawing.Color.Black
		Me.txt_shop_phone_email.Style.Font.Name = "Tahoma"
		Me.txt_shop_phone_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.txt_shop_phone_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.txt_shop_phone_email.StyleName = "Data"
		Me.txt_shop_phone_email.Value = ""
		'
		'txt_shop_add
		'
		Me.txt_shop_add.CanGrow = True
		Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.242R), Telerik.Reporting.Drawing.Unit.Cm(2.683R))
		Me.txt_shop_add.Name = "txt_shop_add"
		Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.758R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
		Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
		Me.txt_shop_add.Style.Font.Name = "Tahoma"
		Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.txt_shop_add.StyleName = "Data"
		Me.txt_shop_add.Value = ""
		'
		'pageFooter
		'
		Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
		Me.pageFooter.Name = "pageFooter"
		'
		'reportHeader
		'
		Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
		Me.reportHeader.Name = "reportHeader"
		'
		'reportFooter
		'
		Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.368R)
		Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.TextBox45, Me.Lbl_EM_Pay, Me.TextBox43, Me.TextBox1, Me.TextBox4, Me.TextBox46})
		Me.reportFooter.Name = "reportFooter"
		Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.reportFooter.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		'
		'TextBox44
		'
		Me.TextBox44.Angle = 0.0R
		Me.TextBox44.CanGrow = True
		Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.354R), Telerik.Reporting.Drawing.Unit.Cm(2.299R))
		Me.TextBox44.Name = "TextBox44"
		Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox44.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox44.Style.Color = System.Drawing.Color.Black
		Me.TextBox44.Style.Font.Name = "Tahoma"
		Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox44.StyleName = "Data"
		Me.TextBox44.Value = "= Fields.income_dateTH"
		'
		'TextBox45
		'
		Me.TextBox45.Angle = 0.0R
		Me.TextBox45.CanGrow = True
		Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.354R), Telerik.Reporting.Drawing.Unit.Cm(1.802R))
		Me.TextBox45.Name = "TextBox45"
		Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
		Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox45.Style.Color = System.Drawing.Color.Black
		Me.TextBox45.Style.Font.Name = "Tahoma"
		Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox45.StyleName = "Data"
		Me.TextBox45.Value = "= ""( "" + Fields.created_by+"" )"""
		'
		'Lbl_EM_Pay
		'
		Me.Lbl_EM_Pay.Angle = 0.0R
		Me.Lbl_EM_Pay.CanGrow = True
		Me.Lbl_EM_Pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.1R), Telerik.Reporting.Drawing.Unit.Cm(1.305R))
		Me.Lbl_EM_Pay.Name = "Lbl_EM_Pay"
		Me.Lbl_EM_Pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.354R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
		Me.Lbl_EM_Pay.Style.Color = System.Drawing.Color.Black
		Me.Lbl_EM_Pay.Style.Font.Bold = False
		Me.Lbl_EM_Pay.Style.Font.Name = "Tahoma"
		Me.Lbl_EM_Pay.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.Lbl_EM_Pay.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Lbl_EM_Pay.StyleName = "Data"
		Me.Lbl_EM_Pay.Value = "ผู้ทำรายการ"
		'
		'TextBox43
		'
		Me.TextBox43.Angle = 0.0R
		Me.TextBox43.CanGrow = True
		Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.712R), Telerik.Reporting.Drawing.Unit.Cm(1.305R))
		Me.TextBox43.Name = "TextBox43"
		Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.397R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
		Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
		Me.TextBox43.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox43.Style.Color = System.Drawing.Color.Black
		Me.TextBox43.Style.Font.Name = "Tahoma"
		Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox43.StyleName = "Data"
		Me.TextBox43.Value = ""
		'
		'TextBox1
		'
		Me.TextBox1.CanGrow = True
		Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox1.Format = "{0:N2}"
		Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.073R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.781R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
		Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox1.Style.Color = System.Drawing.Color.Black
		Me.TextBox1.Style.Font.Bold = True
		Me.TextBox1.Style.Font.Name = "Tahoma"
		Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox1.StyleName = "Data"
		Me.TextBox1.Value = "= SUM(Fields.amount)"
		'
		'TextBox4
		'
		Me.TextBox4.CanGrow = True
		Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.068R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.868R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
		Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox4.Style.Color = System.Drawing.Color.Black
		Me.TextBox4.Style.Font.Bold = True
		Me.TextBox4.Style.Font.Name = "Tahoma"
		Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox4.StyleName = "Data"
		Me.TextBox4.Value = "ยอดรวม :"
		'
		'TextBox46
		'
		Me.TextBox46.CanGrow = True
		Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox46.Name = "TextBox46"
		Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox46.Style.Color = System.Drawing.Color.Black
		Me.TextBox46.Style.Font.Name = "Tahoma"
		Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox46.StyleName = "Data"
		Me.TextBox46.Value = "= Fields.remark"
		'
		'detail
		'
		Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.63R)
		Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.p_IDDataTextBox, Me.Txt_T_Price})
		Me.detail.Name = "detail"
		Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.detail.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.detail.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		'
		'TextBox35
		'
		Me.TextBox35.CanGrow = True
		Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
		Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox35.Name = "TextBox35"
		Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
		Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox35.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox35.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.TextBox35.Style.Color = System.Drawing.Color.Black
		Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox35.StyleName = "Data"
		Me.TextBox35.Value = "=RowNumber()"
		'
		'p_IDDataTextBox
		'
		Me.p_IDDataTextBox.CanGrow = True
		Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
		Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.536R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
		Me.p_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.p_IDDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.p_IDDataTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.p_IDDataTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.p_IDDataTextBox.Style.Color = System.Drawing.Color.Black
		Me.p_IDDataTextBox.Style.Font.Name = "Tahoma"
		Me.p_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.p_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.p_IDDataTextBox.StyleName = "Data"
		Me.p_IDDataTextBox.Value = "= Fields.description"
		'
		'Txt_T_Price
		'
		Me.Txt_T_Price.CanGrow = True
		Me.Txt_T_Price.Culture = New System.Globalization.CultureInfo("en")
		Me.Txt_T_Price.Format = "{0:N2}"
		Me.Txt_T_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.936R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Txt_T_Price.Name = "Txt_T_Price"
		Me.Txt_T_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.918R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
		Me.Txt_T_Price.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.Txt_T_Price.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.Txt_T_Price.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.Txt_T_Price.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
		Me.Txt_T_Price.Style.Color = System.Drawing.Color.Black
		Me.Txt_T_Price.Style.Font.Name = "Tahoma"
		Me.Txt_T_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		Me.Txt_T_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.Txt_T_Price.StyleName = "Data"
		Me.Txt_T_Price.Value = "= Fields.amount"
		'
		'Print_Preview_cash_daily_budget_bill
		'
		Me.DataSource = Me.SqlDataSource1
		group1.GroupFooter = Me.labelsGroupFooterSection
		group1.GroupHeader = Me.labelsGroupHeaderSection
		group1.Name = "labelsGroup"
		Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
		Me.Name = "Print_Preview_cash_daily_budget_bill"
		Me.PageSettings.ContinuousPaper = False
		Me.PageSettings.Landscape = False
		Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
		StyleRule3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		StyleRule3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
		StyleRule1.Style.Color = System.Drawing.Color.Black
		StyleRule1.Style.Font.Bold = True
		StyleRule1.Style.Font.Name = "Tahoma"
		StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
		StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
		StyleRule2.Style.Color = System.Drawing.Color.Black
		StyleRule2.Style.Font.Name = "Tahoma"
		StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
		StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
		StyleRule4.Style.Font.Name = "Tahoma"
		StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
		StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
		StyleRule5.Style.Font.Name = "Tahoma"
		StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule3, StyleRule1, StyleRule2, StyleRule4, StyleRule5})
		Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The select text is read from the resource "SqlDataSource1.SelectCommand". It must return
    ''' description, amount, income_number, income_dateTH, remark and created_by, which the boxes
    ''' bind to.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Global.Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' The group has no grouping expression, so one group spans all rows and this caption row
    ''' repeats on every page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' This footer is 0.132 cm high and hidden. Paired with the header in group1, it closes the
    ''' single group without printing a row.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Global.Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Global.Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Global.Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Global.Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Prints one row per record. Its left edges at 0, 1.4 and 13.936 cm line up with the three
    ''' caption boxes in Panel3.
    ''' </summary>
    Friend WithEvents detail As Global.Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Title_Bill_EN As Global.Telerik.Reporting.TextBox
    ''' <summary>
    ''' Left to right at x 15.197, 16.074, 16.688 and 16.9 cm, TextBox37, this box, TextBox34 and
    ''' TextBox17 read "หน้า n / m", for example "หน้า 2 / 3".
    ''' </summary>
    Friend WithEvents pageInfoTextBox As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Global.Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Global.Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill_TH As Global.Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is set here. Whatever is assigned is scaled proportionally to fit 2.445 by 1.7 cm.
    ''' </summary>
    Friend WithEvents PictureBox1 As Global.Telerik.Reporting.PictureBox
    Friend WithEvents txt_shop_detail As Global.Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Global.Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add2 As Global.Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_taxid As Global.Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_phone_email As Global.Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Global.Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' RowNumber() counts detail rows from 1, so the third record prints 3.
    ''' </summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Wraps created_by in parentheses, so "abc" prints as "( abc )".
    ''' </summary>
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_EM_Pay As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The value is empty and the bottom border is dashed, so this prints as a blank line beside
    ''' Lbl_EM_Pay.
    ''' </summary>
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The grand total sums amount over all rows with en culture N2, so 1234.5 prints as
    ''' "1,234.50".
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts at 1.4 cm, the same left edge as the description column.
    ''' </summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
End Class
