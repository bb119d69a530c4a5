''' <summary>
''' Groups first by an outer group with no key, whose column captions repeat on every page, then by
''' Em_ID, so each employee's rows sit under one name header.
''' </summary>
Public Class print_compensation_em
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent creates every section, group, style rule and the data source, so the
    ''' Friend fields below stay Nothing until this constructor has finished.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    '''Required method for telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(print_compensation_em))
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.amount_DisplayCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.remarkCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.detailCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.em_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.em_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.subTotalPanel = New Telerik.Reporting.Panel()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.remarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.amount_DisplayDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.amount_DisplayCaptionTextBox, Me.remarkCaptionTextBox, Me.detailCaptionTextBox, Me.TextBox3})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'amount_DisplayCaptionTextBox
        '
        Me.amount_DisplayCaptionTextBox.CanGrow = True
        Me.amount_DisplayCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.306R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.amount_DisplayCaptionTextBox.Name = "amount_DisplayCaptionTextBox"
        Me.amount_DisplayCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.694R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.amount_DisplayCaptionTextBox.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.amount_DisplayCaptionTextBox.Style.BorderColor.Right = System.Drawing.Color.Gray
        Me.amount_DisplayCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.amount_DisplayCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.amount_DisplayCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.amount_DisplayCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.amount_DisplayCaptionTextBox.Style.Font.Bold = True
        Me.amount_DisplayCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.amount_DisplayCaptionTextBox.StyleName = "Caption"
        Me.amount_DisplayCaptionTextBox.Value = "จำนวนเงิน"
        '
        'remarkCaptionTextBox
        '
        Me.remarkCaptionTextBox.CanGrow = True
        Me.remarkCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.591R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.remarkCaptionTextBox.Name = "remarkCaptionTextBox"
        Me.remarkCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.715R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.remarkCaptionTextBox.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.remarkCaptionTextBox.Style.BorderColor.Right = System.Drawing.Color.Gray
        Me.remarkCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.remarkCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.remarkCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.remarkCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.remarkCaptionTextBox.Style.Font.Bold = True
        Me.remarkCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.remarkCaptionTextBox.StyleName = "Caption"
        Me.remarkCaptionTextBox.Value = "หมายเหตุ"
        '
        'detailCaptionTextBox
        '
        Me.detailCaptionTextBox.CanGrow = True
        Me.detailCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.detailCaptionTextBox.Name = "detailCaptionTextBox"
        Me.detailCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.59R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.detailCaptionTextBox.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.detailCaptionTextBox.Style.BorderColor.Right = System.Drawing.Color.Gray
        Me.detailCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detailCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detailCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detailCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detailCaptionTextBox.Style.Font.Bold = True
        Me.detailCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.detailCaptionTextBox.StyleName = "Caption"
        Me.detailCaptionTextBox.Value = "รายการค่าตอบแทน"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox3.Style.BorderColor.Left = System.Drawing.Color.Gray
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Gray
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "ลำดับ"
        '
        'em_IDGroupFooterSection
        '
        Me.em_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.em_IDGroupFooterSection.Name = "em_IDGroupFooterSection"
        Me.em_IDGroupFooterSection.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.em_IDGroupFooterSection.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.em_IDGroupFooterSection.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.em_IDGroupFooterSection.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'em_IDGroupHeaderSection
        '
        Me.em_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.em_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox15})
        Me.em_IDGroupHeaderSection.Name = "em_IDGroupHeaderSection"
        Me.em_IDGroupHeaderSection.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.em_IDGroupHeaderSection.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.em_IDGroupHeaderSection.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.em_IDGroupHeaderSection.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.001R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.578R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.Em_Name"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.179R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.821R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "ชื่อพนง. :"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlNorravia"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.TextBox37})
        Me.pageHeader.Name = "pageHeader"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:g}"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "พิมพ์"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(4.4R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "ค่าตอบแทนพนักงาน"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_shop_name
        '
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.091R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_name.Style.Font.Bold = True
        Me.txt_shop_name.Style.Font.Name = "Tahoma"
        Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_name.StyleName = "Data"
        Me.txt_shop_name.Value = ""
        '
        'txt_shop_add
        '
        Me.txt_shop_add.CanGrow = True
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.091R), Telerik.Reporting.Drawing.Unit.Cm(2.27R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.438R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.353R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subTotalPanel})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.reportFooter.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'subTotalPanel
        '
        Me.subTotalPanel.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.subTotalPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.216R))
        Me.subTotalPanel.Name = "subTotalPanel"
        Me.subTotalPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.137R))
        Me.subTotalPanel.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.subTotalPanel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.subTotalPanel.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.subTotalPanel.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detailDataTextBox, Me.remarkDataTextBox, Me.amount_DisplayDataTextBox, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detail.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'detailDataTextBox
        '
        Me.detailDataTextBox.CanGrow = True
        Me.detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.001R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.detailDataTextBox.Name = "detailDataTextBox"
        Me.detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.589R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.detailDataTextBox.StyleName = "Data"
        Me.detailDataTextBox.Value = "= Fields.Detail"
        '
        'remarkDataTextBox
        '
        Me.remarkDataTextBox.CanGrow = True
        Me.remarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.59R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.remarkDataTextBox.Name = "remarkDataTextBox"
        Me.remarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.715R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.remarkDataTextBox.StyleName = "Data"
        Me.remarkDataTextBox.Value = "= Fields.Remark"
        '
        'amount_DisplayDataTextBox
        '
        Me.amount_DisplayDataTextBox.CanGrow = True
        Me.amount_DisplayDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.amount_DisplayDataTextBox.Format = "{0:N2}"
        Me.amount_DisplayDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.306R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.amount_DisplayDataTextBox.Name = "amount_DisplayDataTextBox"
        Me.amount_DisplayDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.535R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.amount_DisplayDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.amount_DisplayDataTextBox.StyleName = "Data"
        Me.amount_DisplayDataTextBox.Value = "= Fields.Amount_Display"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "=RowNumber()"
        '
        'print_compensation_em
        '
        Me.DataSource = Me.SqlDataSource1
        group3.GroupFooter = Me.labelsGroupFooterSection
        group3.GroupHeader = Me.labelsGroupHeaderSection
        group3.Name = "labelsGroup"
        group4.GroupFooter = Me.em_IDGroupFooterSection
        group4.GroupHeader = Me.em_IDGroupHeaderSection
        group4.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Em_ID"))
        group4.Name = "em_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group3, group4})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.em_IDGroupHeaderSection, Me.em_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "print_compensation_em"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The connection string holds a settings name rather than a literal string. The query text is
    ''' loaded from the class resources.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Holds Panel1, whose caption boxes start at 0, 2.0, 10.591 and 14.306 cm to line up with the
    ''' detail boxes that start at 1.0, 2.001, 10.59 and 14.306 cm.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' The footer is hidden, so the outer group adds nothing after the last employee.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents em_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents em_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' NOW() with the "g" format under the "en" culture prints the short date and time at render.
    ''' </summary>
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The shop name starts empty here, as do the address text and the picture.
    ''' </summary>
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents amount_DisplayCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents remarkCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents detailCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Em_Name in the Em_ID group header, with TextBox15 as its label just to the left.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents remarkDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Formats with N2 under the "en" culture whatever the machine locale, so 1234.5 prints as
    ''' "1,234.50".
    ''' </summary>
    Friend WithEvents amount_DisplayDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' RowNumber() fills the 1.0 cm box at 1.0 cm, inside the 2.0 cm column captioned by TextBox3.
    ''' </summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The panel is empty and docked to the bottom of the report footer, where its 2 pt top border
    ''' draws the closing rule.
    ''' </summary>
    Friend WithEvents subTotalPanel As Telerik.Reporting.Panel
End Class
