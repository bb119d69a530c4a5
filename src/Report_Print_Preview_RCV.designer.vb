Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class Report_Print_Preview_RCV
    Inherits Telerik.Reporting.Report
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill_TH As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill_EN As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_EM_RCV_Money As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_EM_Pay As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents itemPrintHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents itemPrintFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents serialPrintHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents serialPrintFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TxtSerialCaption As Telerik.Reporting.TextBox
    Friend WithEvents TxtSerialLine As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Print_Preview_RCV))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As StyleRule = New StyleRule()
        Dim StyleRule2 As StyleRule = New StyleRule()
        Dim StyleRule3 As StyleRule = New StyleRule()
        Dim StyleRule4 As StyleRule = New StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill_TH = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill_EN = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.Lbl_EM_RCV_Money = New Telerik.Reporting.TextBox()
        Me.Lbl_EM_Pay = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.itemPrintHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.itemPrintFooter = New Telerik.Reporting.GroupFooterSection()
        Me.serialPrintHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.serialPrintFooter = New Telerik.Reporting.GroupFooterSection()
        Me.TxtSerialCaption = New Telerik.Reporting.TextBox()
        Me.TxtSerialLine = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Txt_Price = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Unit.Cm(0.106)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BorderStyle.Bottom = BorderType.Solid
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = BorderType.Solid
        Me.labelsGroupFooterSection.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Unit.Cm(0.694)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_IDCaptionTextBox, Me.TextBox21, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox64})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = BorderType.Double
        Me.labelsGroupHeaderSection.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New PointU(Unit.Cm(0.9), Unit.Cm(0R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New SizeU(Unit.Cm(3.2), Unit.Cm(0.594))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.p_IDCaptionTextBox.Style.BorderStyle.Bottom = BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Left = BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Right = BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Top = BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.Color = Color.Black
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDCaptionTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "รหัสสินค้า"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New PointU(Unit.Cm(4.1), Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(7.7), Unit.Cm(0.594))
        Me.TextBox21.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.TextBox21.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox21.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox21.Style.Color = Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "รายการสินค้า - Serial Number"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New PointU(Unit.Cm(11.8), Unit.Cm(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(1.6), Unit.Cm(0.594))
        Me.TextBox24.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.TextBox24.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox24.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox24.Style.Color = Color.Black
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "จำนวน"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New PointU(Unit.Cm(15.4), Unit.Cm(0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(2.2), Unit.Cm(0.594))
        Me.TextBox25.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.TextBox25.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox25.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox25.Style.Color = Color.Black
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "ราคา/หน่วย"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New PointU(Unit.Cm(17.6), Unit.Cm(0R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(2.315), Unit.Cm(0.594))
        Me.TextBox26.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.TextBox26.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox26.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox26.Style.Color = Color.Black
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Name = "Tahoma"
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = "รวมราคา "
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(0.9), Unit.Cm(0.594))
        Me.TextBox27.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.TextBox27.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox27.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox27.Style.Color = Color.Black
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "ลำดับ"
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New PointU(Unit.Cm(13.4), Unit.Cm(0R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.594))
        Me.TextBox64.Style.BackgroundColor = Color.FromArgb(235, 235, 235)
        Me.TextBox64.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox64.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox64.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox64.Style.Color = Color.Black
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Name = "Tahoma"
        Me.TextBox64.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox64.StyleName = "Caption"
        Me.TextBox64.Value = "หน่วยนับ"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Unit.Cm(6.3)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.pageInfoTextBox, Me.TextBox17, Me.TextBox34, Me.TextBox37, Me.PictureBox1, Me.TextBox16, Me.TextBox32, Me.TextBox33, Me.TextBox2, Me.TextBox4, Me.TextBox13, Me.TextBox5, Me.TextBox6, Me.TextBox54, Me.TextBox55, Me.Txt_Title_Bill_TH, Me.Txt_Title_Bill_EN, Me.TextBox14, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox22, Me.TextBox23, Me.TextBox38, Me.TextBox12})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(Unit.Cm(12.984), Unit.Cm(0.71))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(6.769), Unit.Cm(1.7))
        Me.TextBox1.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox1.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox1.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox1.Style.BorderWidth.Top = Unit.Pixel(1.0R)
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Unit.Point(22.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.StyleName = "Title"
        Me.TextBox1.Value = ""
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New PointU(Unit.Cm(18.277), Unit.Cm(0.209))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New SizeU(Unit.Cm(0.552), Unit.Cm(0.391))
        Me.pageInfoTextBox.Style.Font.Bold = True
        Me.pageInfoTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New PointU(Unit.Cm(19.103), Unit.Cm(0.209))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(0.55), Unit.Cm(0.391))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New PointU(Unit.Cm(18.891), Unit.Cm(0.209))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Cm(0.149), Unit.Cm(0.391))
        Me.TextBox34.Style.BackgroundColor = Color.Empty
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New PointU(Unit.Cm(17.6), Unit.Cm(0.209))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Cm(0.599), Unit.Cm(0.391))
        Me.TextBox37.Style.BackgroundColor = Color.Empty
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.209))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New SizeU(Unit.Cm(2.8), Unit.Cm(1.994))
        Me.PictureBox1.Sizing = ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New PointU(Unit.Cm(3.0R), Unit.Cm(0.7))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(9.857), Unit.Cm(0.57))
        Me.TextBox16.Style.Color = Color.Black
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Unit.Point(12.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= Fields.Shop_Name"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New PointU(Unit.Cm(3.0R), Unit.Cm(1.327))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(9.857), Unit.Cm(0.5))
        Me.TextBox32.Style.Color = Color.Black
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "= Fields.Shop_Address"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New PointU(Unit.Cm(0.102), Unit.Cm(2.327))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Cm(11.896), Unit.Cm(0.5))
        Me.TextBox33.Style.Color = Color.Black
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = "= Fields.Shop_Phone+""  ""+ Fields.Shop_Email"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New PointU(Unit.Cm(7.5), Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(5.1), Unit.Cm(0.6))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Unit.Point(14.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.StyleName = "Title"
        Me.TextBox2.Value = "ต้นฉบับ / ORIGINAL"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New PointU(Unit.Cm(0.102), Unit.Cm(2.827))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(11.896), Unit.Cm(0.5))
        Me.TextBox4.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox4.Style.Color = Color.Black
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= Fields.Shop_Taxid"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New PointU(Unit.Cm(3.0R), Unit.Cm(1.827))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(9.857), Unit.Cm(0.5))
        Me.TextBox13.Style.Color = Color.Black
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.Shop_Address2"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New PointU(Unit.Cm(12.1), Unit.Cm(3.447))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(3.204), Unit.Cm(0.5))
        Me.TextBox5.Style.Color = Color.Black
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "วันที่เอกสาร / DATE :"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New PointU(Unit.Cm(15.4), Unit.Cm(3.447))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(4.353), Unit.Cm(0.5))
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = Color.Black
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.Bil_DateTH"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New PointU(Unit.Cm(15.4), Unit.Cm(2.8))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New SizeU(Unit.Cm(4.353), Unit.Cm(0.5))
        Me.TextBox54.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox54.Style.Color = Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox54.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "= Fields.Bil_ID"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New PointU(Unit.Cm(12.1), Unit.Cm(2.8))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New SizeU(Unit.Cm(3.204), Unit.Cm(0.5))
        Me.TextBox55.Style.Color = Color.Black
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox55.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "เลขที่บิล / Bill NO :"
        '
        'Txt_Title_Bill_TH
        '
        Me.Txt_Title_Bill_TH.Location = New PointU(Unit.Cm(13.196), Unit.Cm(0.795))
        Me.Txt_Title_Bill_TH.Name = "Txt_Title_Bill_TH"
        Me.Txt_Title_Bill_TH.Size = New SizeU(Unit.Cm(6.326), Unit.Cm(0.935))
        Me.Txt_Title_Bill_TH.Style.Font.Name = "Angsana New"
        Me.Txt_Title_Bill_TH.Style.Font.Size = Unit.Point(22.0R)
        Me.Txt_Title_Bill_TH.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Title_Bill_TH.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Title_Bill_TH.StyleName = "Title"
        Me.Txt_Title_Bill_TH.Value = "ใบรับเข้าสินค้า"
        '
        'Txt_Title_Bill_EN
        '
        Me.Txt_Title_Bill_EN.Location = New PointU(Unit.Cm(13.196), Unit.Cm(1.581))
        Me.Txt_Title_Bill_EN.Name = "Txt_Title_Bill_EN"
        Me.Txt_Title_Bill_EN.Size = New SizeU(Unit.Cm(6.326), Unit.Cm(0.6))
        Me.Txt_Title_Bill_EN.Style.Font.Name = "Angsana New"
        Me.Txt_Title_Bill_EN.Style.Font.Size = Unit.Point(18.0R)
        Me.Txt_Title_Bill_EN.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Title_Bill_EN.Style.VerticalAlign = VerticalAlign.Middle
        Me.Txt_Title_Bill_EN.StyleName = "Title"
        Me.Txt_Title_Bill_EN.Value = "PRODUCT RECIVE"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New PointU(Unit.Cm(2.6), Unit.Cm(4.5))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(17.153), Unit.Cm(0.5))
        Me.TextBox14.Style.Color = Color.Black
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.DL_ad1+"" ""+ Fields.DL_ad2+"" ""+ Fields.DL_ad3+"" ""+ Fields.DL_ad4+"" ""+ Fields.DL_ad5+"" ""+ Fields.DL_ad6+"" ""+ Fields.DL_ad7"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New PointU(Unit.Cm(2.6), Unit.Cm(5.0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(17.153), Unit.Cm(0.5))
        Me.TextBox18.Style.Color = Color.Black
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.DL_Phone"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New PointU(Unit.Cm(2.6), Unit.Cm(4.0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(17.153), Unit.Cm(0.5))
        Me.TextBox19.Style.Color = Color.Black
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.DL_Name"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New PointU(Unit.Cm(0.102), Unit.Cm(4.5))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(2.399), Unit.Cm(0.5))
        Me.TextBox20.Style.Color = Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "ที่อยู่ :"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New PointU(Unit.Cm(0.102), Unit.Cm(5.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(2.399), Unit.Cm(0.5))
        Me.TextBox22.Style.Color = Color.Black
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "ข้อมูลติดต่อ :"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New PointU(Unit.Cm(0.102), Unit.Cm(4.0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(2.399), Unit.Cm(0.5))
        Me.TextBox23.Style.Color = Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "ชื่อผู้จำหน่าย :"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New PointU(Unit.Cm(0.102), Unit.Cm(5.5))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New SizeU(Unit.Cm(2.399), Unit.Cm(0.5))
        Me.TextBox38.Style.Color = Color.Black
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox38.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "เลขผู้เสียภาษี :"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New PointU(Unit.Cm(2.6), Unit.Cm(5.5))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(9.399), Unit.Cm(0.5))
        Me.TextBox12.Style.Color = Color.Black
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "= Fields.DL_Taxid"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Unit.Cm(0.461)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Unit.Cm(0.106)
        Me.reportHeader.Name = "reportHeader"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Unit.Cm(5.559)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox30, Me.TextBox36, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.Lbl_EM_RCV_Money, Me.Lbl_EM_Pay, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox31, Me.TextBox46, Me.TextBox47})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = BorderType.Double
        Me.reportFooter.Style.BorderWidth.Top = Unit.Pixel(1.0R)
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Location = New PointU(Unit.Cm(17.598), Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(2.32), Unit.Cm(0.53))
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox15.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox15.Style.Color = Color.Black
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= Fields.Bil_T_PriceC"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Location = New PointU(Unit.Cm(11.8), Unit.Cm(0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(1.6), Unit.Cm(0.5))
        Me.TextBox30.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox30.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox30.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox30.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox30.Style.Color = Color.Black
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "= SUM(Fields.BilS_Qty_in)"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Location = New PointU(Unit.Cm(13.4), Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(Unit.Cm(4.149), Unit.Cm(0.53))
        Me.TextBox36.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox36.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox36.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox36.Style.Color = Color.Black
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox36.StyleName = "Data"
        Me.TextBox36.Value = "รวมราคา :"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New PointU(Unit.Cm(11.2), Unit.Cm(4.359))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New SizeU(Unit.Cm(6.495), Unit.Cm(0.476))
        Me.TextBox40.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox40.Style.Color = Color.Black
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox40.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "= ""( "" +Fields.Bil_EM2+"" )"""
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New PointU(Unit.Cm(11.2), Unit.Cm(4.836))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New SizeU(Unit.Cm(6.495), Unit.Cm(0.5))
        Me.TextBox41.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox41.Style.Color = Color.Black
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox41.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "= Fields.Bil_DateTH"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New PointU(Unit.Cm(12.47), Unit.Cm(3.841))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New SizeU(Unit.Cm(4.4), Unit.Cm(0.487))
        Me.TextBox42.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox42.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox42.Style.Color = Color.Black
        Me.TextBox42.Style.Font.Name = "Tahoma"
        Me.TextBox42.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox42.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox42.StyleName = "Data"
        Me.TextBox42.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New PointU(Unit.Cm(3.858), Unit.Cm(3.862))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New SizeU(Unit.Cm(4.397), Unit.Cm(0.497))
        Me.TextBox43.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox43.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox43.Style.Color = Color.Black
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox43.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox43.StyleName = "Data"
        Me.TextBox43.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New PointU(Unit.Cm(2.5), Unit.Cm(4.857))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New SizeU(Unit.Cm(6.5), Unit.Cm(0.5))
        Me.TextBox44.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox44.Style.Color = Color.Black
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox44.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox44.StyleName = "Data"
        Me.TextBox44.Value = "= Fields.Bil_DateTH"
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New PointU(Unit.Cm(2.5), Unit.Cm(4.359))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New SizeU(Unit.Cm(6.5), Unit.Cm(0.487))
        Me.TextBox45.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox45.Style.Color = Color.Black
        Me.TextBox45.Style.Font.Name = "Tahoma"
        Me.TextBox45.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox45.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox45.StyleName = "Data"
        Me.TextBox45.Value = "= ""( "" +Fields.Bil_EM1+"" )"""
        '
        'Lbl_EM_RCV_Money
        '
        Me.Lbl_EM_RCV_Money.CanGrow = True
        Me.Lbl_EM_RCV_Money.Location = New PointU(Unit.Cm(9.5), Unit.Cm(3.862))
        Me.Lbl_EM_RCV_Money.Name = "Lbl_EM_RCV_Money"
        Me.Lbl_EM_RCV_Money.Size = New SizeU(Unit.Cm(2.877), Unit.Cm(0.489))
        Me.Lbl_EM_RCV_Money.Style.Color = Color.Black
        Me.Lbl_EM_RCV_Money.Style.Font.Bold = True
        Me.Lbl_EM_RCV_Money.Style.Font.Name = "Tahoma"
        Me.Lbl_EM_RCV_Money.Style.Font.Size = Unit.Point(10.0R)
        Me.Lbl_EM_RCV_Money.Style.TextAlign = HorizontalAlign.Right
        Me.Lbl_EM_RCV_Money.StyleName = "Data"
        Me.Lbl_EM_RCV_Money.Value = "ผู้รับสินค้า"
        '
        'Lbl_EM_Pay
        '
        Me.Lbl_EM_Pay.CanGrow = True
        Me.Lbl_EM_Pay.Location = New PointU(Unit.Cm(0.5), Unit.Cm(3.862))
        Me.Lbl_EM_Pay.Name = "Lbl_EM_Pay"
        Me.Lbl_EM_Pay.Size = New SizeU(Unit.Cm(3.358), Unit.Cm(0.497))
        Me.Lbl_EM_Pay.Style.Color = Color.Black
        Me.Lbl_EM_Pay.Style.Font.Bold = True
        Me.Lbl_EM_Pay.Style.Font.Name = "Tahoma"
        Me.Lbl_EM_Pay.Style.Font.Size = Unit.Point(10.0R)
        Me.Lbl_EM_Pay.Style.TextAlign = HorizontalAlign.Right
        Me.Lbl_EM_Pay.StyleName = "Data"
        Me.Lbl_EM_Pay.Value = "ผู้ออกเอกสาร"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New PointU(Unit.Cm(12.709), Unit.Cm(0.53))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Cm(4.84), Unit.Cm(0.53))
        Me.TextBox48.Style.Color = Color.Black
        Me.TextBox48.Style.Font.Bold = False
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox48.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "ส่วนลด :"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox49.Format = "{0:N2}"
        Me.TextBox49.Location = New PointU(Unit.Cm(17.6), Unit.Cm(0.53))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(Unit.Cm(2.32), Unit.Cm(0.53))
        Me.TextBox49.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox49.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox49.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox49.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox49.Style.Color = Color.Black
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "= Fields.Bil_Discount"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox50.Format = "{0:N2}"
        Me.TextBox50.Location = New PointU(Unit.Cm(17.597), Unit.Cm(1.061))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(Unit.Cm(2.32), Unit.Cm(0.53))
        Me.TextBox50.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox50.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox50.Style.Color = Color.Black
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox50.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= Fields.Bil_T_PriceCNext"
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox51.Format = "{0:N2}"
        Me.TextBox51.Location = New PointU(Unit.Cm(17.601), Unit.Cm(1.591))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New SizeU(Unit.Cm(2.32), Unit.Cm(0.53))
        Me.TextBox51.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox51.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox51.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox51.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox51.Style.Color = Color.Black
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.Font.Name = "Tahoma"
        Me.TextBox51.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox51.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox51.StyleName = "Data"
        Me.TextBox51.Value = "= Fields.Bil_T_PriceCExvat"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Location = New PointU(Unit.Cm(17.597), Unit.Cm(2.121))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(Unit.Cm(2.32), Unit.Cm(0.53))
        Me.TextBox52.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox52.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox52.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox52.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox52.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox52.Style.Color = Color.Black
        Me.TextBox52.Style.Font.Bold = False
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox52.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox52.StyleName = "Data"
        Me.TextBox52.Value = "= Fields.Bil_Vat"
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = True
        Me.TextBox53.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox53.Format = "{0:N2}"
        Me.TextBox53.Location = New PointU(Unit.Cm(17.601), Unit.Cm(2.651))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New SizeU(Unit.Cm(2.32), Unit.Cm(0.53))
        Me.TextBox53.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox53.Style.BorderWidth.Bottom = Unit.Pixel(1.0R)
        Me.TextBox53.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox53.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox53.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox53.Style.Color = Color.Black
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Name = "Tahoma"
        Me.TextBox53.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox53.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox53.StyleName = "Data"
        Me.TextBox53.Value = "= Fields.Bil_T_PriceCNext_Vat"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New PointU(Unit.Cm(12.709), Unit.Cm(1.061))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New SizeU(Unit.Cm(4.84), Unit.Cm(0.53))
        Me.TextBox56.Style.Color = Color.Black
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Name = "Tahoma"
        Me.TextBox56.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox56.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox56.StyleName = "Data"
        Me.TextBox56.Value = "ราคาหลังส่วนลด :"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Location = New PointU(Unit.Cm(12.709), Unit.Cm(1.591))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New SizeU(Unit.Cm(4.84), Unit.Cm(0.53))
        Me.TextBox57.Style.Color = Color.Black
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Name = "Tahoma"
        Me.TextBox57.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox57.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox57.StyleName = "Data"
        Me.TextBox57.Value = "ราคาก่อนภาษีมูลค่าเพิ่ม :"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New PointU(Unit.Cm(12.709), Unit.Cm(2.121))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(Unit.Cm(4.84), Unit.Cm(0.53))
        Me.TextBox58.Style.Color = Color.Black
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Name = "Tahoma"
        Me.TextBox58.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox58.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox58.StyleName = "Data"
        Me.TextBox58.Value = "ภาษีมูลค่าเพิ่ม 7 % :"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New PointU(Unit.Cm(12.709), Unit.Cm(2.651))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(Unit.Cm(4.84), Unit.Cm(0.53))
        Me.TextBox59.Style.Color = Color.Black
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox59.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "ราคารวมภาษีมูลค่าเพิ่ม :"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New PointU(Unit.Cm(0.042), Unit.Cm(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Cm(11.758), Unit.Cm(0.5))
        Me.TextBox31.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox31.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox31.Style.Color = Color.Black
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Name = "Tahoma"
        Me.TextBox31.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "                                                                         ยอดรวมสุทธิ "
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(0.65))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New SizeU(Unit.Cm(10.1), Unit.Cm(0.5))
        Me.TextBox46.Style.Color = Color.Black
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox46.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox46.StyleName = "Data"
        Me.TextBox46.Value = "= Fields.Bil_Remark"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New PointU(Unit.Cm(0.102), Unit.Cm(0.65))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Cm(1.698), Unit.Cm(0.5))
        Me.TextBox47.Style.Color = Color.Black
        Me.TextBox47.Style.Font.Bold = False
        Me.TextBox47.Style.Font.Name = "Tahoma"
        Me.TextBox47.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox47.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox47.StyleName = "Data"
        Me.TextBox47.Value = "หมายเหตุ :"
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.45)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtSerialLine})
        Me.detail.Name = "detail"
        Me.detail.KeepTogether = False
        Me.detail.Bindings.Add(New Telerik.Reporting.Binding("Visible", "=Fields.Print_Has_Serial"))
        '
        'itemPrintHeader
        '
        Me.itemPrintHeader.Name = "itemPrintHeader"
        Me.itemPrintHeader.Height = Unit.Cm(0.635)
        Me.itemPrintHeader.KeepTogether = True
        Me.itemPrintHeader.PrintOnEveryPage = False
        Me.itemPrintHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.p_IDDataTextBox, Me.Txt_T_Price, Me.TextBox29, Me.Txt_Price, Me.TextBox28, Me.TextBox65})
        '
        'itemPrintFooter
        '
        Me.itemPrintFooter.Name = "itemPrintFooter"
        Me.itemPrintFooter.Height = Unit.Cm(0R)
        Me.itemPrintFooter.Visible = False
        '
        'serialPrintHeader
        '
        Me.serialPrintHeader.Name = "serialPrintHeader"
        Me.serialPrintHeader.Height = Unit.Cm(0.4)
        Me.serialPrintHeader.PrintOnEveryPage = False
        Me.serialPrintHeader.Visible = False
        Me.serialPrintHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtSerialCaption})
        '
        'serialPrintFooter
        '
        Me.serialPrintFooter.Name = "serialPrintFooter"
        Me.serialPrintFooter.Height = Unit.Cm(0R)
        Me.serialPrintFooter.Visible = False
        '
        'TxtSerialCaption
        '
        Me.TxtSerialCaption.Name = "TxtSerialCaption"
        Me.TxtSerialCaption.Location = New PointU(Unit.Cm(4.1), Unit.Cm(0R))
        Me.TxtSerialCaption.Size = New SizeU(Unit.Cm(15.821), Unit.Cm(0.4))
        Me.TxtSerialCaption.CanGrow = True
        Me.TxtSerialCaption.Style.Font.Name = "Tahoma"
        Me.TxtSerialCaption.Style.Font.Size = Unit.Point(8.5)
        Me.TxtSerialCaption.Style.Color = Color.DarkSlateGray
        Me.TxtSerialCaption.Value = "Serial:"
        '
        'TxtSerialLine
        '
        Me.TxtSerialLine.Name = "TxtSerialLine"
        Me.TxtSerialLine.Location = New PointU(Unit.Cm(4.1), Unit.Cm(0R))
        Me.TxtSerialLine.Size = New SizeU(Unit.Cm(15.821), Unit.Cm(0.45))
        Me.TxtSerialLine.CanGrow = True
        Me.TxtSerialLine.CanShrink = True
        Me.TxtSerialLine.Style.Font.Name = "Tahoma"
        Me.TxtSerialLine.Style.Font.Size = Unit.Point(9.0R)
        Me.TxtSerialLine.Style.Color = Color.DarkSlateGray
        Me.TxtSerialLine.Value = "=Fields.Print_Serial_Line"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.1))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New SizeU(Unit.Cm(0.9), Unit.Cm(0.529))
        Me.TextBox35.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox35.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox35.Style.Color = Color.Black
        Me.TextBox35.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=Fields.Print_Item_Number"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Location = New PointU(Unit.Cm(0.9), Unit.Cm(0.1))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New SizeU(Unit.Cm(3.2), Unit.Cm(0.529))
        Me.p_IDDataTextBox.Style.BorderStyle.Left = BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderStyle.Right = BorderType.Solid
        Me.p_IDDataTextBox.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.Color = Color.Black
        Me.p_IDDataTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDDataTextBox.Style.Font.Size = Unit.Point(10.0R)
        Me.p_IDDataTextBox.Style.TextAlign = HorizontalAlign.Left
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "= Fields.BilS_Prd_ID"
        '
        'Txt_T_Price
        '
        Me.Txt_T_Price.CanGrow = True
        Me.Txt_T_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_Price.Format = "{0:N2}"
        Me.Txt_T_Price.Location = New PointU(Unit.Cm(17.6), Unit.Cm(0.1))
        Me.Txt_T_Price.Name = "Txt_T_Price"
        Me.Txt_T_Price.Size = New SizeU(Unit.Cm(2.315), Unit.Cm(0.529))
        Me.Txt_T_Price.Style.BorderStyle.Left = BorderType.Solid
        Me.Txt_T_Price.Style.BorderStyle.Right = BorderType.Solid
        Me.Txt_T_Price.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.Txt_T_Price.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.Txt_T_Price.Style.Color = Color.Black
        Me.Txt_T_Price.Style.Font.Name = "Tahoma"
        Me.Txt_T_Price.Style.Font.Size = Unit.Point(10.0R)
        Me.Txt_T_Price.Style.TextAlign = HorizontalAlign.Right
        Me.Txt_T_Price.StyleName = "Data"
        Me.Txt_T_Price.Value = "=Sum(Fields.Print_Line_Total)"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New PointU(Unit.Cm(11.8), Unit.Cm(0.1))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(1.6), Unit.Cm(0.529))
        Me.TextBox29.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox29.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox29.Style.Color = Color.Black
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "=Sum(Fields.BilS_Qty_in)"
        '
        'Txt_Price
        '
        Me.Txt_Price.CanGrow = True
        Me.Txt_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price.Format = "{0:N2}"
        Me.Txt_Price.Location = New PointU(Unit.Cm(15.4), Unit.Cm(0.1))
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New SizeU(Unit.Cm(2.2), Unit.Cm(0.529))
        Me.Txt_Price.Style.BorderStyle.Left = BorderType.Solid
        Me.Txt_Price.Style.BorderStyle.Right = BorderType.Solid
        Me.Txt_Price.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.Txt_Price.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.Txt_Price.Style.Color = Color.Black
        Me.Txt_Price.Style.Font.Name = "Tahoma"
        Me.Txt_Price.Style.Font.Size = Unit.Point(10.0R)
        Me.Txt_Price.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Price.StyleName = "Data"
        Me.Txt_Price.Value = "= Fields.BilS_PriceC"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New PointU(Unit.Cm(4.1), Unit.Cm(0.1))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(7.7), Unit.Cm(0.529))
        Me.TextBox28.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox28.Style.Color = Color.Black
        Me.TextBox28.Style.Font.Name = "Tahoma"
        Me.TextBox28.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "=Fields.P_Name"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Location = New PointU(Unit.Cm(13.4), Unit.Cm(0.1))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.529))
        Me.TextBox65.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox65.Style.BorderWidth.Left = Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Right = Unit.Pixel(1.0R)
        Me.TextBox65.Style.Color = Color.Black
        Me.TextBox65.Style.Font.Name = "Tahoma"
        Me.TextBox65.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox65.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox65.StyleName = "Data"
        Me.TextBox65.Value = "= Fields.P_Unit"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=report-host.example\SQLEXPRESS2016;Initial Catalog=Database_SP_Phone;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'Report_Print_Preview_RCV
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.Name = "itemPrintGroup"
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Print_Item_Key"))
        Group2.GroupHeader = Me.itemPrintHeader
        Group2.GroupFooter = Me.itemPrintFooter
        Group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Group3.Name = "serialPrintGroup"
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Print_Item_Key"))
        Group3.GroupHeader = Me.serialPrintHeader
        Group3.GroupFooter = Me.serialPrintFooter
        Group3.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.itemPrintHeader, Me.itemPrintFooter, Me.serialPrintHeader, Me.serialPrintFooter, Me.detail})
        Me.Name = "Report_Print_Preview_RCV"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = Color.White
        StyleRule1.Selectors.AddRange(New ISelector() {New StyleSelector("Title")})
        StyleRule1.Style.Color = Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New ISelector() {New StyleSelector("Caption")})
        StyleRule2.Style.Color = Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New ISelector() {New StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New ISelector() {New StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = VerticalAlign.Middle
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Unit.Cm(19.921)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
