' Builds a Telerik report layout in code: InitializeComponent creates every section, box, group
' and style rule, binds the report to SqlDataSource1 and registers three nested groups. Rows flow
' from the query through a page-repeating outer group, a category group and an employee group into
' detail rows showing Detail. Fonts and sizes a box leaves unset come from the stylesheet's named
' rules, matched by each box's StyleName.
Imports Telerik.Reporting.Drawing
''' <summary>
''' Groups duties by category_name, then Em_Name. A4's 210 mm less two 20 mm side margins leaves 170
''' mm, matching the 17 cm report width.
''' </summary>
Public Class Report_Responsi
    Inherits Telerik.Reporting.Report

    Public Sub New()
        ' Must run first, because the data source, groups and stylesheet exist only after this
        ' call.
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The query is read from the resource file and must return category_name, Em_Name and Detail,
    ''' which the groups and text boxes bind to.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Responsi))
    Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
    Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
    Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
    Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
    Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
    Me.em_10GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
    Me.em_10GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
    Me.Txt_Em_Division = New Telerik.Reporting.TextBox()
    Me.TextBox4 = New Telerik.Reporting.TextBox()
    Me.em_NameCaptionTextBox = New Telerik.Reporting.TextBox()
    Me.em_10CaptionTextBox = New Telerik.Reporting.TextBox()
    Me.detailCaptionTextBox = New Telerik.Reporting.TextBox()
    Me.TextBox2 = New Telerik.Reporting.TextBox()
    Me.em_NameGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
    Me.em_NameGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
    Me.Txt_Em_name = New Telerik.Reporting.TextBox()
    Me.TextBox3 = New Telerik.Reporting.TextBox()
    Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
    Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
    Me.TextBox38 = New Telerik.Reporting.TextBox()
    Me.TextBox36 = New Telerik.Reporting.TextBox()
    Me.TextBox33 = New Telerik.Reporting.TextBox()
    Me.TextBox30 = New Telerik.Reporting.TextBox()
    Me.pageFooter = New Telerik.Reporting.PageFooterSection()
    Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
    Me.TextBox8 = New Telerik.Reporting.TextBox()
    Me.PictureBox1 = New Telerik.Reporting.PictureBox()
    Me.txt_shop_name = New Telerik.Reporting.TextBox()
    Me.txt_shop_add = New Telerik.Reporting.TextBox()
    Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
    Me.Panel2 = New Telerik.Reporting.Panel()
    Me.detail = New Telerik.Reporting.DetailSection()
    Me.detailDataTextBox = New Telerik.Reporting.TextBox()
    Me.TextBox1 = New Telerik.Reporting.TextBox()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'labelsGroupFooterSection
    '
    Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.221R)
    Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
    Me.labelsGroupFooterSection.Style.Visible = False
    '
    'labelsGroupHeaderSection
    '
    Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
    Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
    Me.labelsGroupHeaderSection.PrintOnEveryPage = True
    '
    'em_10GroupFooterSection
    '
    Me.em_10GroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
    Me.em_10GroupFooterSection.Name = "em_10GroupFooterSection"
    '
    'em_10GroupHeaderSection
    '
    Me.em_10GroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.468R)
    Me.em_10GroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Em_Division, Me.TextBox4, Me.em_NameCaptionTextBox, Me.em_10CaptionTextBox, Me.detailCaptionTextBox, Me.TextBox2})
    Me.em_10GroupHeaderSection.Name = "em_10GroupHeaderSection"
    '
    'Txt_Em_Division
    '
    Me.Txt_Em_Division.CanGrow = True
    Me.Txt_Em_Division.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.05R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
    Me.Txt_Em_Division.Name = "Txt_Em_Division"
    Me.Txt_Em_Division.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.95R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
    Me.Txt_Em_Division.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.Txt_Em_Division.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
    Me.Txt_Em_Division.Style.Color = System.Drawing.Color.Navy
    Me.Txt_Em_Division.Style.Font.Bold = True
    Me.Txt_Em_Division.Style.Font.Name = "Tahoma"
    Me.Txt_Em_Division.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.Txt_Em_Division.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.Txt_Em_Division.StyleName = "Data"
    Me.Txt_Em_Division.Value = "= Fields.category_name"
    '
    'TextBox4
    '
    Me.TextBox4.CanGrow = True
    Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
    Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.05R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
    Me.TextBox4.Style.Color = System.Drawing.Color.Black
    Me.TextBox4.Style.Font.Bold = True
    Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox4.StyleName = "Data"
    Me.TextBox4.Value = "=RowNumber()"
    '
    'em_NameCaptionTextBox
    '
    Me.em_NameCaptionTextBox.CanGrow = True
    Me.em_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.05R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
    Me.em_NameCaptionTextBox.Name = "em_NameCaptionTextBox"
    Me.em_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.05R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
    Me.em_NameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
    Me.em_NameCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
    Me.em_NameCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
    Me.em_NameCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
    Me.em_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.em_NameCaptionTextBox.StyleName = "Caption"
    Me.em_NameCaptionTextBox.Value = "ตำแหน่งงาน"
    '
    'em_10CaptionTextBox
    '
    Me.em_10CaptionTextBox.CanGrow = True
    Me.em_10CaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
    Me.em_10CaptionTextBox.Name = "em_10CaptionTextBox"
    Me.em_10CaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.05R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
    Me.em_10CaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
    Me.em_10CaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
    Me.em_10CaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
    Me.em_10CaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
    Me.em_10CaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.em_10CaptionTextBox.StyleName = "Caption"
    Me.em_10CaptionTextBox.Value = "ลำดับ"
    '
    'detailCaptionTextBox
    '
    Me.detailCaptionTextBox.CanGrow = True
    Me.detailCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
    Me.detailCaptionTextBox.Name = "detailCaptionTextBox"
    Me.detailCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
    Me.detailCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
    Me.detailCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
    Me.detailCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
    Me.detailCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
    Me.detailCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.detailCaptionTextBox.StyleName = "Caption"
    Me.detailCaptionTextBox.Value = "หน้าที่รับผิดชอบ"
    '
    'TextBox2
    '
    Me.TextBox2.CanGrow = True
    Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
    Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
    Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
    Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
    Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
    Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox2.StyleName = "Caption"
    Me.TextBox2.Value = "ชื่อพนักงาน"
    '
    'em_NameGroupFooterSection
    '
    Me.em_NameGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
    Me.em_NameGroupFooterSection.Name = "em_NameGroupFooterSection"
    '
    'em_NameGroupHeaderSection
    '
    Me.em_NameGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
    Me.em_NameGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Em_name, Me.TextBox3})
    Me.em_NameGroupHeaderSection.Name = "em_NameGroupHeaderSection"
    '
    'Txt_Em_name
    '
    Me.Txt_Em_name.CanGrow = True
    Me.Txt_Em_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.959R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.Txt_Em_name.Name = "Txt_Em_name"
    Me.Txt_Em_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.041R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
    Me.Txt_Em_name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.Txt_Em_name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
    Me.Txt_Em_name.Style.Font.Name = "Tahoma"
    Me.Txt_Em_name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.Txt_Em_name.StyleName = "Data"
    Me.Txt_Em_name.Value = "= Fields.Em_Name"
    '
    'TextBox3
    '
    Me.TextBox3.CanGrow = True
    Me.TextBox3.Culture = New System.Globalization.CultureInfo("en")
    Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.006R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.953R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
    Me.TextBox3.Style.Color = System.Drawing.Color.Black
    Me.TextBox3.Style.Font.Bold = False
    Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox3.StyleName = "Data"
    Me.TextBox3.Value = "=RowNumber()"
    '
    'SqlDataSource1
    '
    Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlMeip"
    Me.SqlDataSource1.Name = "SqlDataSource1"
    Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
    '
    'pageHeader
    '
    Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
    Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.TextBox36, Me.TextBox33, Me.TextBox30})
    Me.pageHeader.Name = "pageHeader"
    '
    'TextBox38
    '
    Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
    Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.503R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.TextBox38.Name = "TextBox38"
    Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
    Me.TextBox38.Style.Font.Bold = False
    Me.TextBox38.Style.Font.Name = "Tahoma"
    Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox38.StyleName = "PageInfo"
    Me.TextBox38.Value = "=PageNumber"
    '
    'TextBox36
    '
    Me.TextBox36.Culture = New System.Globalization.CultureInfo("en")
    Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.45R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.TextBox36.Name = "TextBox36"
    Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
    Me.TextBox36.Style.Font.Bold = False
    Me.TextBox36.Style.Font.Name = "Tahoma"
    Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox36.StyleName = "PageInfo"
    Me.TextBox36.Value = "= PageCount"
    '
    'TextBox33
    '
    Me.TextBox33.CanGrow = True
    Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.TextBox33.Name = "TextBox33"
    Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.332R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
    Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Empty
    Me.TextBox33.Style.Font.Bold = False
    Me.TextBox33.Style.Font.Name = "Tahoma"
    Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox33.StyleName = "Caption"
    Me.TextBox33.Value = "/"
    '
    'TextBox30
    '
    Me.TextBox30.CanGrow = True
    Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.TextBox30.Name = "TextBox30"
    Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.941R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
    Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Empty
    Me.TextBox30.Style.Font.Bold = False
    Me.TextBox30.Style.Font.Name = "Tahoma"
    Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox30.StyleName = "Caption"
    Me.TextBox30.Value = "หน้า"
    '
    'pageFooter
    '
    Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.192R)
    Me.pageFooter.Name = "pageFooter"
    '
    'reportHeader
    '
    Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.9R)
    Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add})
    Me.reportHeader.Name = "reportHeader"
    '
    'TextBox8
    '
    Me.TextBox8.CanGrow = True
    Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.4R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
    Me.TextBox8.Name = "TextBox8"
    Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.194R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
    Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
    Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
    Me.TextBox8.Style.Color = System.Drawing.Color.Black
    Me.TextBox8.Style.Font.Bold = True
    Me.TextBox8.Style.Font.Name = "Tahoma"
    Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
    Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox8.StyleName = "Data"
    Me.TextBox8.Value = "หน้าที่ความรับผิดชอบ"
    '
    'PictureBox1
    '
    Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
    Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'txt_shop_name
    '
    Me.txt_shop_name.CanGrow = True
    Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.591R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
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
    Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.591R), Telerik.Reporting.Drawing.Unit.Cm(2.37R))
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
    Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
    Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
    Me.reportFooter.Name = "reportFooter"
    '
    'Panel2
    '
    Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Top
    Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.291R))
    Me.Panel2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
    Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
    '
    'detail
    '
    Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
    Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detailDataTextBox, Me.TextBox1})
    Me.detail.Name = "detail"
    '
    'detailDataTextBox
    '
    Me.detailDataTextBox.CanGrow = True
    Me.detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.912R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
    Me.detailDataTextBox.Name = "detailDataTextBox"
    Me.detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.088R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
    Me.detailDataTextBox.StyleName = "Data"
    Me.detailDataTextBox.Value = "= Fields.Detail"
    '
    'TextBox1
    '
    Me.TextBox1.CanGrow = True
    Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
    Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.959R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.953R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
    Me.TextBox1.Style.Color = System.Drawing.Color.Black
    Me.TextBox1.Style.Font.Bold = False
    Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox1.StyleName = "Data"
    Me.TextBox1.Value = "=RowNumber()"
    '
    'Report_Responsi
    '
    Me.DataSource = Me.SqlDataSource1
    Group1.GroupFooter = Me.labelsGroupFooterSection
    Group1.GroupHeader = Me.labelsGroupHeaderSection
    Group1.Name = "labelsGroup"
    Group2.GroupFooter = Me.em_10GroupFooterSection
    Group2.GroupHeader = Me.em_10GroupHeaderSection
    Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.category_name"))
    Group2.Name = "em_10Group"
    Group3.GroupFooter = Me.em_NameGroupFooterSection
    Group3.GroupHeader = Me.em_NameGroupHeaderSection
    Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Em_Name"))
    Group3.Name = "em_NameGroup"
    Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3})
    Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.em_10GroupHeaderSection, Me.em_10GroupFooterSection, Me.em_NameGroupHeaderSection, Me.em_NameGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
    Me.Name = "Report_Responsi"
    Me.PageSettings.ContinuousPaper = False
    Me.PageSettings.Landscape = False
    Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
    StyleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
    StyleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
    StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
    StyleRule3.Style.Color = System.Drawing.Color.Black
    StyleRule3.Style.Font.Bold = True
    StyleRule3.Style.Font.Name = "Tahoma"
    StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
    StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
    StyleRule4.Style.Color = System.Drawing.Color.Black
    StyleRule4.Style.Font.Name = "Tahoma"
    StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
    StyleRule5.Style.Font.Name = "Tahoma"
    StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
    StyleRule1.Style.Font.Name = "Tahoma"
    StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    StyleRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule2, StyleRule3, StyleRule4, StyleRule5, StyleRule1})
    Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.0R)
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Header of a group with no grouping expression, so it wraps all rows once; it holds no items
    ''' and prints on every page, while its footer is hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents em_10CaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents em_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents detailCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' The column captions sit in this per-category header, so they repeat at each new category
    ''' rather than at the top of each page.
    ''' </summary>
    Friend WithEvents em_10GroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents em_10GroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents em_NameGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents em_NameGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents detailDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Page number, "/" and page count are separate boxes kept in line only by their x positions.
    ''' </summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Left empty here, so the shop name, address and picture print blank unless set before
    ''' rendering.
    ''' </summary>
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_Division As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_name As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Docked to the top of the report footer and 17 cm wide, the full report width, so it draws a
    ''' shaded closing band.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
End Class
