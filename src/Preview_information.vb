''' <summary>
''' Rows are wrapped in two groups: an outer one with no grouping key, whose header repeats the
''' column headings on every page, and an inner one split by Fields.Division.
''' </summary>
Public Class Preview_information
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Bound as the report's DataSource, so every row of its select feeds the detail section and
    ''' supplies the Fields.Division and Fields.Detail values used below.
    ''' </summary>
    Friend WithEvents dataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents pageHeaderSection As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Header of the outer group; its panel splits the 19 cm width at 1.2 cm, matching the detail
    ''' columns TextBox1 and TextBox2.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents itemsHeaderPanel As Telerik.Reporting.Panel
    Friend WithEvents ItemNoHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents descriptionHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Prints RowNumber() in the first 1.2 cm column under the row-number heading.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prefixes one space to Fields.Detail.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' With TextBox33 and TextBox36 this is placed at 17.253, 17.805 and 18.2 cm, so page 2 of 5
    ''' reads "2 / 5" after TextBox30's label.
    ''' </summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Nothing sets an image or value for these three here, so they print blank unless assigned
    ''' through these Friend fields.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_title As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the same Fields.Division expression that keys the inner group, so it prints once per
    ''' position.
    ''' </summary>
    Friend WithEvents Txt_Division As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection

    ''' <summary>
    ''' Sections, groups and the data source are only created inside InitializeComponent, so the
    ''' fields stay Nothing until it returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.itemsHeaderPanel = New Telerik.Reporting.Panel()
        Me.descriptionHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.ItemNoHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Txt_Division = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.dataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeaderSection = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.detailSection1 = New Telerik.Reporting.DetailSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.Txt_title = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.itemsHeaderPanel})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        '
        'itemsHeaderPanel
        '
        Me.itemsHeaderPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.descriptionHeaderTextBox, Me.ItemNoHeaderTextBox})
        Me.itemsHeaderPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.itemsHeaderPanel.Name = "itemsHeaderPanel"
        Me.itemsHeaderPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.itemsHeaderPanel.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.itemsHeaderPanel.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.itemsHeaderPanel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'descriptionHeaderTextBox
        '
        Me.descriptionHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.descriptionHeaderTextBox.Name = "descriptionHeaderTextBox"
        Me.descriptionHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.55R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.descriptionHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.descriptionHeaderTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.descriptionHeaderTextBox.Style.Color = System.Drawing.Color.DimGray
        Me.descriptionHeaderTextBox.Style.Font.Bold = True
        Me.descriptionHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.descriptionHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.descriptionHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.descriptionHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.descriptionHeaderTextBox.Value = "รายการ/รายละเอียด"
        '
        'ItemNoHeaderTextBox
        '
        Me.ItemNoHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ItemNoHeaderTextBox.Name = "ItemNoHeaderTextBox"
        Me.ItemNoHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.ItemNoHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ItemNoHeaderTextBox.Style.Color = System.Drawing.Color.DimGray
        Me.ItemNoHeaderTextBox.Style.Font.Bold = True
        Me.ItemNoHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.ItemNoHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.ItemNoHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.ItemNoHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.ItemNoHeaderTextBox.Value = "ลำดับ"
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Division, Me.TextBox3})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'Txt_Division
        '
        Me.Txt_Division.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Txt_Division.Name = "Txt_Division"
        Me.Txt_Division.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Txt_Division.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Txt_Division.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.Txt_Division.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Division.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Txt_Division.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Division.Style.Font.Bold = True
        Me.Txt_Division.Style.Font.Name = "Tahoma"
        Me.Txt_Division.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_Division.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Division.Value = "= Fields.Division"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "ตำแหน่งงาน"
        '
        'dataSource1
        '
        Me.dataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlMeip"
        Me.dataSource1.Name = "dataSource1"
        Me.dataSource1.SelectCommand = "select * from TB_Emproyee_interview"
        '
        'pageHeaderSection
        '
        Me.pageHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.TextBox36, Me.TextBox33, Me.TextBox30})
        Me.pageHeaderSection.Name = "pageHeaderSection"
        '
        'TextBox38
        '
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.253R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.805R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        'detailSection1
        '
        Me.detailSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.394R)
        Me.detailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2})
        Me.detailSection1.Name = "detailSection1"
        Me.detailSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detailSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detailSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.detailSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detailSection1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "=RowNumber()"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= "" ""+ Fields.Detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.092R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_title})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_shop_name
        '
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.085R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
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
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.085R), Telerik.Reporting.Drawing.Unit.Cm(2.27R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.438R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'Txt_title
        '
        Me.Txt_title.CanGrow = True
        Me.Txt_title.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.Txt_title.Name = "Txt_title"
        Me.Txt_title.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.67R))
        Me.Txt_title.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Txt_title.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_title.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_title.Style.Color = System.Drawing.Color.Black
        Me.Txt_title.Style.Font.Bold = True
        Me.Txt_title.Style.Font.Name = "Tahoma"
        Me.Txt_title.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_title.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_title.StyleName = "Data"
        Me.Txt_title.Value = "หัวข้อการสัมภาษณ์งาน"
        '
        'Preview_information
        '
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        Me.DataSource = Me.dataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Group2.GroupFooter = Me.groupFooterSection1
        Group2.GroupHeader = Me.groupHeaderSection1
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Division"))
        Group2.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection, Me.detailSection1, Me.pageFooterSection1, Me.ReportHeaderSection1})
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

End Class
