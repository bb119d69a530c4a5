Partial Class Receipt
    Inherits Telerik.Reporting.Report
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents bill_NOGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents bill_NOGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Txt_TitleEN As Telerik.Reporting.TextBox
    Friend WithEvents Txt_TitleTH As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_ReceivedFrom As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents companyLogoPictureBox As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents itemsHeaderPanel As Telerik.Reporting.Panel
    Friend WithEvents ItemNoHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents descriptionHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents qtyHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unitPriceHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lineTotalHeaderTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_TH As Telerik.Reporting.TextBox
    Friend WithEvents totalPanel As Telerik.Reporting.Panel
    Friend WithEvents totalLabelTextBox As Telerik.Reporting.TextBox
    Friend WithEvents totalTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_M_RCV As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents itemNrTextBox As Telerik.Reporting.TextBox
    Friend WithEvents itemDescriptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unitPriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lineTotalTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Receipt))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.bill_NOGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.bill_NOGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.itemsHeaderPanel = New Telerik.Reporting.Panel()
        Me.ItemNoHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.descriptionHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.qtyHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.unitPriceHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.lineTotalHeaderTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_TitleEN = New Telerik.Reporting.TextBox()
        Me.Txt_TitleTH = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Lbl_ReceivedFrom = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.companyLogoPictureBox = New Telerik.Reporting.PictureBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.totalPanel = New Telerik.Reporting.Panel()
        Me.totalLabelTextBox = New Telerik.Reporting.TextBox()
        Me.totalTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_TH = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.Lbl_M_RCV = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.itemNrTextBox = New Telerik.Reporting.TextBox()
        Me.itemDescriptionTextBox = New Telerik.Reporting.TextBox()
        Me.qtyTextBox = New Telerik.Reporting.TextBox()
        Me.unitPriceTextBox = New Telerik.Reporting.TextBox()
        Me.lineTotalTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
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
        'bill_NOGroupFooterSection
        '
        Me.bill_NOGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.bill_NOGroupFooterSection.Name = "bill_NOGroupFooterSection"
        Me.bill_NOGroupFooterSection.Style.Visible = False
        '
        'bill_NOGroupHeaderSection
        '
        Me.bill_NOGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.bill_NOGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.itemsHeaderPanel})
        Me.bill_NOGroupHeaderSection.Name = "bill_NOGroupHeaderSection"
        '
        'itemsHeaderPanel
        '
        Me.itemsHeaderPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ItemNoHeaderTextBox, Me.descriptionHeaderTextBox, Me.qtyHeaderTextBox, Me.unitPriceHeaderTextBox, Me.lineTotalHeaderTextBox, Me.TextBox1})
        Me.itemsHeaderPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.itemsHeaderPanel.Name = "itemsHeaderPanel"
        Me.itemsHeaderPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.itemsHeaderPanel.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.itemsHeaderPanel.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.itemsHeaderPanel.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.itemsHeaderPanel.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.itemsHeaderPanel.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.itemsHeaderPanel.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.itemsHeaderPanel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.itemsHeaderPanel.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemsHeaderPanel.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemsHeaderPanel.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemsHeaderPanel.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'ItemNoHeaderTextBox
        '
        Me.ItemNoHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ItemNoHeaderTextBox.Name = "ItemNoHeaderTextBox"
        Me.ItemNoHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ItemNoHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ItemNoHeaderTextBox.Style.Color = System.Drawing.Color.Black
        Me.ItemNoHeaderTextBox.Style.Font.Bold = True
        Me.ItemNoHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.ItemNoHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.ItemNoHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.ItemNoHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.ItemNoHeaderTextBox.Value = "ลำดับ"
        '
        'descriptionHeaderTextBox
        '
        Me.descriptionHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.descriptionHeaderTextBox.Name = "descriptionHeaderTextBox"
        Me.descriptionHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.133R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.descriptionHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.descriptionHeaderTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.descriptionHeaderTextBox.Style.Color = System.Drawing.Color.Black
        Me.descriptionHeaderTextBox.Style.Font.Bold = True
        Me.descriptionHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.descriptionHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.descriptionHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.descriptionHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.descriptionHeaderTextBox.Value = "รายการ"
        '
        'qtyHeaderTextBox
        '
        Me.qtyHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.773R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.qtyHeaderTextBox.Name = "qtyHeaderTextBox"
        Me.qtyHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.qtyHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.qtyHeaderTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.qtyHeaderTextBox.Style.Color = System.Drawing.Color.Black
        Me.qtyHeaderTextBox.Style.Font.Bold = True
        Me.qtyHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.qtyHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.qtyHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.qtyHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.qtyHeaderTextBox.Value = "หน่วยนับ"
        '
        'unitPriceHeaderTextBox
        '
        Me.unitPriceHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.573R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.unitPriceHeaderTextBox.Name = "unitPriceHeaderTextBox"
        Me.unitPriceHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.376R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.unitPriceHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.unitPriceHeaderTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.unitPriceHeaderTextBox.Style.Color = System.Drawing.Color.Black
        Me.unitPriceHeaderTextBox.Style.Font.Bold = True
        Me.unitPriceHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.unitPriceHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.unitPriceHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.unitPriceHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.unitPriceHeaderTextBox.Value = "ราคา/หน่วย"
        '
        'lineTotalHeaderTextBox
        '
        Me.lineTotalHeaderTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.949R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lineTotalHeaderTextBox.Name = "lineTotalHeaderTextBox"
        Me.lineTotalHeaderTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.051R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lineTotalHeaderTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lineTotalHeaderTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lineTotalHeaderTextBox.Style.Color = System.Drawing.Color.Black
        Me.lineTotalHeaderTextBox.Style.Font.Bold = True
        Me.lineTotalHeaderTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.lineTotalHeaderTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.lineTotalHeaderTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lineTotalHeaderTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lineTotalHeaderTextBox.Value = "รวมยอดเงิน"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.334R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.439R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "จำนวน"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAccount"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox20, Me.TextBox18, Me.TextBox19})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox21
        '
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.088R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "PageInfo"
        Me.TextBox21.Value = "=PageNumber"
        '
        'TextBox20
        '
        Me.TextBox20.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.788R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.StyleName = "PageInfo"
        Me.TextBox20.Value = "หน้า"
        '
        'TextBox18
        '
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.962R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.806R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = "PageInfo"
        Me.TextBox18.Value = "=PageCount"
        '
        'TextBox19
        '
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.688R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "PageInfo"
        Me.TextBox19.Value = "/"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(5.4R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_TitleEN, Me.Txt_TitleTH, Me.TextBox9, Me.TextBox3, Me.TextBox2, Me.Lbl_ReceivedFrom, Me.TextBox16, Me.TextBox10, Me.TextBox33, Me.companyLogoPictureBox, Me.TextBox34, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox17})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_TitleEN
        '
        Me.Txt_TitleEN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.701R))
        Me.Txt_TitleEN.Name = "Txt_TitleEN"
        Me.Txt_TitleEN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.067R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.Txt_TitleEN.Style.Font.Bold = True
        Me.Txt_TitleEN.Style.Font.Name = "Arial"
        Me.Txt_TitleEN.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_TitleEN.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_TitleEN.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_TitleEN.Value = "RECIEPT "
        '
        'Txt_TitleTH
        '
        Me.Txt_TitleTH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_TitleTH.Name = "Txt_TitleTH"
        Me.Txt_TitleTH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.067R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Txt_TitleTH.Style.Font.Bold = True
        Me.Txt_TitleTH.Style.Font.Name = "Arial"
        Me.Txt_TitleTH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_TitleTH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_TitleTH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_TitleTH.Value = "ใบเสร็จรับเงิน"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.099R), Telerik.Reporting.Drawing.Unit.Cm(3.53R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(4.13R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "ที่อยู่"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.099R), Telerik.Reporting.Drawing.Unit.Cm(4.13R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2+"" ""+ Fields.Cus_Phone"
        '
        'Lbl_ReceivedFrom
        '
        Me.Lbl_ReceivedFrom.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(3.53R))
        Me.Lbl_ReceivedFrom.Name = "Lbl_ReceivedFrom"
        Me.Lbl_ReceivedFrom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_ReceivedFrom.Style.Font.Name = "Arial"
        Me.Lbl_ReceivedFrom.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Lbl_ReceivedFrom.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_ReceivedFrom.Value = "ลูกค้า"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(4.73R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.699R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.Cus_Tax_ID"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.Font.Name = "Arial"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.Shop_Tax_ID"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(1.339R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.461R))
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Name = "Arial"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.Shop_Name"
        '
        'companyLogoPictureBox
        '
        Me.companyLogoPictureBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(1.339R))
        Me.companyLogoPictureBox.MimeType = ""
        Me.companyLogoPictureBox.Name = "companyLogoPictureBox"
        Me.companyLogoPictureBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.398R), Telerik.Reporting.Drawing.Unit.Cm(1.861R))
        Me.companyLogoPictureBox.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.companyLogoPictureBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.companyLogoPictureBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.companyLogoPictureBox.Value = "= Fields.Shop_Pic"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.Font.Name = "Arial"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.199R), Telerik.Reporting.Drawing.Unit.Cm(1.368R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.477R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.Number_Print"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.199R), Telerik.Reporting.Drawing.Unit.Cm(1.98R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Arial"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "วันที่ "
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.199R), Telerik.Reporting.Drawing.Unit.Cm(1.354R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999R), Telerik.Reporting.Drawing.Unit.Cm(0.614R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Arial"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "เลขที่ "
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.199R), Telerik.Reporting.Drawing.Unit.Cm(1.968R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.477R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Style.Font.Name = "Arial"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.FT_DateTH"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.Font.Name = "Arial"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Shop_Phone"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.204R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.totalPanel, Me.TextBox27, Me.Lbl_M_RCV, Me.TextBox32, Me.TextBox7, Me.TextBox6, Me.TextBox29, Me.TextBox8})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.reportFooter.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'totalPanel
        '
        Me.totalPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.totalLabelTextBox, Me.totalTextBox, Me.TextBox5, Me.Txt_Total_TH})
        Me.totalPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.104R))
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.totalPanel.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.totalPanel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.totalPanel.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'totalLabelTextBox
        '
        Me.totalLabelTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.totalLabelTextBox.Name = "totalLabelTextBox"
        Me.totalLabelTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.totalLabelTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.totalLabelTextBox.Style.Font.Bold = True
        Me.totalLabelTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.totalLabelTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.totalLabelTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.totalLabelTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.totalLabelTextBox.Value = "รวมยอดเงิน"
        '
        'totalTextBox
        '
        Me.totalTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.totalTextBox.Format = "{0:#,##0.00}"
        Me.totalTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.959R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.totalTextBox.Name = "totalTextBox"
        Me.totalTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.041R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.totalTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.totalTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.totalTextBox.Style.Font.Bold = True
        Me.totalTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.totalTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.totalTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.totalTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.totalTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.totalTextBox.Value = "= SUM(Fields.Total_Money)"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.Font.Name = "Arial"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "รวมเป็นเงิน"
        '
        'Txt_Total_TH
        '
        Me.Txt_Total_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Total_TH.Name = "Txt_Total_TH"
        Me.Txt_Total_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Total_TH.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Txt_Total_TH.Style.Font.Bold = False
        Me.Txt_Total_TH.Style.Font.Name = "Arial"
        Me.Txt_Total_TH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_Total_TH.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.Txt_Total_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Total_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Total_TH.Value = "รวมจำนวนเงิน"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(1.904R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox27.Style.Font.Name = "Arial"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = ""
        '
        'Lbl_M_RCV
        '
        Me.Lbl_M_RCV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.315R), Telerik.Reporting.Drawing.Unit.Cm(1.904R))
        Me.Lbl_M_RCV.Name = "Lbl_M_RCV"
        Me.Lbl_M_RCV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.585R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_M_RCV.Style.Font.Name = "Arial"
        Me.Lbl_M_RCV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Lbl_M_RCV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_M_RCV.Value = "ผู้รับเงิน"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(2.504R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox32.Style.Font.Name = "Arial"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= ""( ""+Fields.EM_RCV+"" )"""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(1.904R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.Font.Name = "Arial"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.997R), Telerik.Reporting.Drawing.Unit.Cm(1.904R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.502R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "ผู้จัดทำ"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(2.504R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.Font.Name = "Arial"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= ""( ""+Fields.Username+"" )"""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.093R), Telerik.Reporting.Drawing.Unit.Cm(1.069R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.806R), Telerik.Reporting.Drawing.Unit.Cm(0.582R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Name = "Arial"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Remark_Bil"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.itemNrTextBox, Me.itemDescriptionTextBox, Me.qtyTextBox, Me.unitPriceTextBox, Me.lineTotalTextBox, Me.TextBox4})
        Me.detail.Name = "detail"
        '
        'itemNrTextBox
        '
        Me.itemNrTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.itemNrTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.itemNrTextBox.Name = "itemNrTextBox"
        Me.itemNrTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.itemNrTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.itemNrTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.itemNrTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemNrTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.itemNrTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.itemNrTextBox.Value = "=RowNumber()"
        '
        'itemDescriptionTextBox
        '
        Me.itemDescriptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.itemDescriptionTextBox.Name = "itemDescriptionTextBox"
        Me.itemDescriptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.133R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.itemDescriptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.itemDescriptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.itemDescriptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemDescriptionTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.itemDescriptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.itemDescriptionTextBox.Value = "= Fields.Detail"
        '
        'qtyTextBox
        '
        Me.qtyTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.qtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.334R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.qtyTextBox.Name = "qtyTextBox"
        Me.qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.439R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.qtyTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.qtyTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.qtyTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.qtyTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.qtyTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.qtyTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.qtyTextBox.Value = "= Fields.Qty"
        '
        'unitPriceTextBox
        '
        Me.unitPriceTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.unitPriceTextBox.Format = "{0:#,##0.00}"
        Me.unitPriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.573R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.unitPriceTextBox.Name = "unitPriceTextBox"
        Me.unitPriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.376R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.unitPriceTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.unitPriceTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.unitPriceTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.unitPriceTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.unitPriceTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.unitPriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.unitPriceTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.unitPriceTextBox.Value = "= Fields.Money_RCV"
        '
        'lineTotalTextBox
        '
        Me.lineTotalTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.lineTotalTextBox.Format = "{0:#,##0.00}"
        Me.lineTotalTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.949R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lineTotalTextBox.Name = "lineTotalTextBox"
        Me.lineTotalTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.051R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lineTotalTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lineTotalTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lineTotalTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lineTotalTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.lineTotalTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.lineTotalTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.lineTotalTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lineTotalTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lineTotalTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lineTotalTextBox.Value = "= Fields.Total_Money"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.773R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Unit"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(4.73R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.101R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.Font.Name = "Arial"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "เลขผู้เสียภาษี"
        '
        'Receipt
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.bill_NOGroupFooterSection
        Group2.GroupHeader = Me.bill_NOGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Bill_NO"))
        Group2.Name = "bill_NOGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.bill_NOGroupHeaderSection, Me.bill_NOGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Receipt"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Bold = True
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        StyleRule3.Style.Color = System.Drawing.Color.Black
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule5.Style.Font.Name = "Tahoma"
        StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4, StyleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
