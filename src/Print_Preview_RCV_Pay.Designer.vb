Partial Class Print_Preview_RCV_Pay
    Inherits Telerik.Reporting.Report

    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill_TH As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Cus As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents totalPanel As Telerik.Reporting.Panel
    Friend WithEvents T_Thai_Bath As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_EM_RCV_Money As Telerik.Reporting.TextBox
    Friend WithEvents Txt_EM_Name_Money As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_RCV_Pay))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill_TH = New Telerik.Reporting.TextBox()
        Me.Lbl_Cus = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.totalPanel = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.T_Thai_Bath = New Telerik.Reporting.TextBox()
        Me.Txt_EM_Name_Money = New Telerik.Reporting.TextBox()
        Me.Lbl_EM_RCV_Money = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAgreement"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox29, Me.TextBox64, Me.p_IDCaptionTextBox})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox17, Me.TextBox34, Me.TextBox37, Me.TextBox19, Me.TextBox25})
        Me.pageHeader.Name = "pageHeader"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(4.4R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox16, Me.TextBox32, Me.TextBox33, Me.PictureBox1, Me.TextBox5, Me.TextBox6, Me.TextBox54, Me.TextBox55, Me.Txt_Title_Bill_TH, Me.TextBox21, Me.TextBox18, Me.TextBox14, Me.TextBox20, Me.TextBox22, Me.Lbl_Cus})
        Me.reportHeader.Name = "reportHeader"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(2.267R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Total_Price, Me.TextBox9, Me.T_Thai_Bath, Me.TextBox8, Me.TextBox45, Me.Lbl_EM_RCV_Money, Me.Txt_EM_Name_Money, Me.TextBox7, Me.TextBox3, Me.TextBox2})
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.totalPanel})
        Me.detail.Name = "detail"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.229R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.076R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox25.Style.Font.Name = "Angsana New"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "พิมพ์"
        '
        'TextBox19
        '
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:s}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox19.Style.Font.Name = "Angsana New"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.StyleName = "PageInfo"
        Me.TextBox19.Value = "=NOW()"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.071R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.922R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Name = "Angsana New"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.114R), Telerik.Reporting.Drawing.Unit.Cm(0.071R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Name = "Angsana New"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.326R), Telerik.Reporting.Drawing.Unit.Cm(0.071R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Name = "Angsana New"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.5R), Telerik.Reporting.Drawing.Unit.Cm(0.071R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "=PageNumber"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.18R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Name = "Angsana New"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "เลขที่บิล :"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.776R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Angsana New"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "= Fields.Bil_ID"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.791R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.085R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Angsana New"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.Date1TH"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.18R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Name = "Angsana New"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "วันที่ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.053R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.551R), Telerik.Reporting.Drawing.Unit.Cm(1.071R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.857R), Telerik.Reporting.Drawing.Unit.Cm(0.429R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = "= Fields.Shop_Phone+""  ""+ Fields.Shop_Email"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.551R), Telerik.Reporting.Drawing.Unit.Cm(0.671R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.857R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Black
        Me.TextBox32.Style.Font.Name = "Angsana New"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "= Fields.Shop_Address+"" ""+Fields.Shop_Address2"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.551R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.857R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Angsana New"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= Fields.Shop_Name"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.551R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.038R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= Fields.Shop_Taxid"
        '
        'Txt_Title_Bill_TH
        '
        Me.Txt_Title_Bill_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Txt_Title_Bill_TH.Name = "Txt_Title_Bill_TH"
        Me.Txt_Title_Bill_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.876R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Txt_Title_Bill_TH.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Txt_Title_Bill_TH.Style.Font.Name = "Angsana New"
        Me.Txt_Title_Bill_TH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.Txt_Title_Bill_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Title_Bill_TH.StyleName = "Title"
        Me.Txt_Title_Bill_TH.Value = "ใบสำคัญรับ"
        '
        'Lbl_Cus
        '
        Me.Lbl_Cus.CanGrow = True
        Me.Lbl_Cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.Lbl_Cus.Name = "Lbl_Cus"
        Me.Lbl_Cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.085R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Cus.Style.Color = System.Drawing.Color.Black
        Me.Lbl_Cus.Style.Font.Bold = False
        Me.Lbl_Cus.Style.Font.Name = "Angsana New"
        Me.Lbl_Cus.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Lbl_Cus.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Cus.StyleName = "Data"
        Me.Lbl_Cus.Value = "รับจาก :"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.085R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Name = "Angsana New"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "ข้อมูลติดต่อ :"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.085R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "Angsana New"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "ที่อยู่ :"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.585R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Name = "Angsana New"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.CS_Name"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.576R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Name = "Angsana New"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.CS_Phone"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.576R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Name = "Angsana New"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "= Fields.CS_ad1+"" ""+ Fields.CS_ad2+"" ""+ Fields.CS_ad3+"" ""+ Fields.CS_ad4+"" ""+ F" &
    "ields.CS_ad5+"" ""+ Fields.CS_ad6+"" ""+ Fields.CS_ad7"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.p_IDCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "ลำดับ"
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.194R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.682R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Name = "Tahoma"
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.StyleName = "Caption"
        Me.TextBox64.Value = "            รวมเงิน"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.139R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.StyleName = "Caption"
        Me.TextBox29.Value = "อ้างอิงเลขบิล"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.894R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "รายการ"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox65.Format = "{0:N2}"
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.194R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.45R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Bold = False
        Me.TextBox65.Style.Font.Name = "Tahoma"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox65.StyleName = "Data"
        Me.TextBox65.Value = "= Fields.Total_M"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.139R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Name = "Tahoma"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "= ""  ""+Fields.Bil_Number"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.p_IDDataTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDDataTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.p_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "=RowNumber()"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox40.Format = "{0:N2}"
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.894R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox40.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox40.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox40.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "= ""     "" +Fields.Bil_Detail"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.576R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.703R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Angsana New"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "รวมสุทธิ :"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.CanGrow = True
        Me.Txt_Total_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Price.Format = "{0:N2}"
        Me.Txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.176R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.468R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_Price.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Total_Price.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Total_Price.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Total_Price.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Total_Price.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Txt_Total_Price.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Total_Price.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Total_Price.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Total_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_Total_Price.Style.Font.Bold = True
        Me.Txt_Total_Price.Style.Font.Name = "Tahoma"
        Me.Txt_Total_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Price.StyleName = "Data"
        Me.Txt_Total_Price.Value = "= SUM(Fields.Total_M)"
        '
        'totalPanel
        '
        Me.totalPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox65, Me.TextBox28, Me.TextBox40, Me.p_IDDataTextBox})
        Me.totalPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.876R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.totalPanel.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.totalPanel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.totalPanel.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.053R), Telerik.Reporting.Drawing.Unit.Cm(0.167R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.855R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Name = "Angsana New"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "รวมเป็นเงิน :"
        '
        'T_Thai_Bath
        '
        Me.T_Thai_Bath.CanGrow = True
        Me.T_Thai_Bath.Culture = New System.Globalization.CultureInfo("en")
        Me.T_Thai_Bath.Format = "{0:N2}"
        Me.T_Thai_Bath.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.099R), Telerik.Reporting.Drawing.Unit.Cm(0.167R))
        Me.T_Thai_Bath.Name = "T_Thai_Bath"
        Me.T_Thai_Bath.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.309R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.T_Thai_Bath.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_Thai_Bath.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_Thai_Bath.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_Thai_Bath.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T_Thai_Bath.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T_Thai_Bath.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T_Thai_Bath.Style.Color = System.Drawing.Color.Black
        Me.T_Thai_Bath.Style.Font.Bold = True
        Me.T_Thai_Bath.Style.Font.Name = "Angsana New"
        Me.T_Thai_Bath.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.T_Thai_Bath.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T_Thai_Bath.StyleName = "Data"
        Me.T_Thai_Bath.Value = ""
        '
        'Txt_EM_Name_Money
        '
        Me.Txt_EM_Name_Money.CanGrow = True
        Me.Txt_EM_Name_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.197R), Telerik.Reporting.Drawing.Unit.Cm(1.167R))
        Me.Txt_EM_Name_Money.Name = "Txt_EM_Name_Money"
        Me.Txt_EM_Name_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.066R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.Txt_EM_Name_Money.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_EM_Name_Money.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_EM_Name_Money.Style.Color = System.Drawing.Color.Black
        Me.Txt_EM_Name_Money.Style.Font.Name = "Angsana New"
        Me.Txt_EM_Name_Money.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_EM_Name_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_EM_Name_Money.StyleName = "Data"
        Me.Txt_EM_Name_Money.Value = ""
        '
        'Lbl_EM_RCV_Money
        '
        Me.Lbl_EM_RCV_Money.CanGrow = True
        Me.Lbl_EM_RCV_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.497R), Telerik.Reporting.Drawing.Unit.Cm(1.188R))
        Me.Lbl_EM_RCV_Money.Name = "Lbl_EM_RCV_Money"
        Me.Lbl_EM_RCV_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.Lbl_EM_RCV_Money.Style.Color = System.Drawing.Color.Black
        Me.Lbl_EM_RCV_Money.Style.Font.Bold = False
        Me.Lbl_EM_RCV_Money.Style.Font.Name = "Angsana New"
        Me.Lbl_EM_RCV_Money.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Lbl_EM_RCV_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_EM_RCV_Money.StyleName = "Data"
        Me.Lbl_EM_RCV_Money.Value = "ผู้จ่ายเงิน"
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.197R), Telerik.Reporting.Drawing.Unit.Cm(1.678R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.066R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Name = "Angsana New"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.StyleName = "Data"
        Me.TextBox45.Value = "= Fields.Date1TH"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.178R), Telerik.Reporting.Drawing.Unit.Cm(1.144R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.066R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.478R), Telerik.Reporting.Drawing.Unit.Cm(1.165R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "ผู้รับเงิน"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.178R), Telerik.Reporting.Drawing.Unit.Cm(1.655R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.066R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Name = "Angsana New"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.Date1TH"
        '
        'Print_Preview_RCV_Pay
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_RCV_Pay"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.Color = System.Drawing.Color.Black
        styleRule1.Style.Font.Bold = True
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule5.Style.Font.Name = "Tahoma"
        styleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule4, styleRule1, styleRule2, styleRule3, styleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
