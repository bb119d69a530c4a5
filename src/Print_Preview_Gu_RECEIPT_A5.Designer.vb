Partial Class Print_Preview_Gu_RECEIPT_A5
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Gu_RECEIPT_A5))
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill_TH = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.T_Thai_Bath = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.Lbl_EM_RCV_Money = New Telerik.Reporting.TextBox()
        Me.Lbl_EM_Pay = New Telerik.Reporting.TextBox()
        Me.Txt_T_GFS_PriceCycle = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Txt_EM_Name_Money = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox29, Me.TextBox64, Me.p_IDCaptionTextBox, Me.TextBox66, Me.TextBox68, Me.TextBox70})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.96R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.968R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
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
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.361R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.599R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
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
        Me.TextBox29.Value = "ครบกำหนดชำระ"
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.429R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.247R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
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
        Me.TextBox64.Value = "รวมเงิน"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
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
        Me.p_IDCaptionTextBox.Value = "งวดที่"
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = True
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.929R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox66.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox66.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Name = "Tahoma"
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.StyleName = "Caption"
        Me.TextBox66.Value = "ล่าช้า(วัน)"
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = True
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.429R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox68.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox68.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox68.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Name = "Tahoma"
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.StyleName = "Caption"
        Me.TextBox68.Value = "ค่าปรับ"
        '
        'TextBox70
        '
        Me.TextBox70.CanGrow = True
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.929R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.FromArgb(238, 238, 238)
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox70.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox70.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox70.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Bold = True
        Me.TextBox70.Style.Font.Name = "Tahoma"
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.StyleName = "Caption"
        Me.TextBox70.Value = "ค่าติดตาม"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAgreement"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.462R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox, Me.TextBox17, Me.TextBox34, Me.TextBox37, Me.TextBox19, Me.TextBox25})
        Me.pageHeader.Name = "pageHeader"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Bold = False
        Me.pageInfoTextBox.Style.Font.Name = "Angsana New"
        Me.pageInfoTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.126R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Name = "Angsana New"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.914R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        'TextBox19
        '
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:s}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox19.Style.Font.Name = "Angsana New"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.StyleName = "PageInfo"
        Me.TextBox19.Value = "=NOW()"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.529R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.076R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox25.Style.Font.Name = "Angsana New"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "พิมพ์"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(5.038R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox16, Me.TextBox32, Me.TextBox33, Me.PictureBox1, Me.TextBox5, Me.TextBox6, Me.TextBox54, Me.TextBox55, Me.Txt_Barcode128, Me.TextBox2, Me.TextBox3, Me.Txt_Title_Bill_TH, Me.TextBox21, Me.TextBox18, Me.TextBox14, Me.TextBox20, Me.TextBox22, Me.TextBox23})
        Me.reportHeader.Name = "reportHeader"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.438R))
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
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.038R))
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
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.857R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Black
        Me.TextBox32.Style.Font.Name = "Angsana New"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "= Fields.Shop_Address+"" ""+Fields.Shop_Address2"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.009R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.857R), Telerik.Reporting.Drawing.Unit.Cm(0.429R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = "= Fields.Shop_Phone+""  ""+ Fields.Shop_Email"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.038R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.802R), Telerik.Reporting.Drawing.Unit.Cm(0.538R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Name = "Angsana New"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "วันที่ :"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.34R), Telerik.Reporting.Drawing.Unit.Cm(0.538R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.338R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Angsana New"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.Pay_DateTH"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.325R), Telerik.Reporting.Drawing.Unit.Cm(0.038R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.353R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Angsana New"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.StyleName = "Data"
        Me.TextBox54.Value = "= Fields.Pay_Bil_ID"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.802R), Telerik.Reporting.Drawing.Unit.Cm(0.038R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Name = "Angsana New"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = "Data"
        Me.TextBox55.Value = "เลขที่ใบเสร็จ :"
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Encoder = Code128Encoder1
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.738R), Telerik.Reporting.Drawing.Unit.Cm(1.574R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.938R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Value = "= Fields.GF_ID"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.802R), Telerik.Reporting.Drawing.Unit.Cm(1.038R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.427R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "เลขที่สัญญา :"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.34R), Telerik.Reporting.Drawing.Unit.Cm(1.038R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.338R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= Fields.GF_ID"
        '
        'Txt_Title_Bill_TH
        '
        Me.Txt_Title_Bill_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.202R), Telerik.Reporting.Drawing.Unit.Cm(2.674R))
        Me.Txt_Title_Bill_TH.Name = "Txt_Title_Bill_TH"
        Me.Txt_Title_Bill_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.476R), Telerik.Reporting.Drawing.Unit.Cm(0.935R))
        Me.Txt_Title_Bill_TH.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        Me.Txt_Title_Bill_TH.Style.Font.Name = "Angsana New"
        Me.Txt_Title_Bill_TH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.Txt_Title_Bill_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Title_Bill_TH.StyleName = "Title"
        Me.Txt_Title_Bill_TH.Value = "ใบเสร็จรับเงิน"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.502R), Telerik.Reporting.Drawing.Unit.Cm(4.074R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.176R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Name = "Angsana New"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "= Fields.CS_ad1+"" ""+ Fields.CS_ad2+"" ""+ Fields.CS_ad3+"" ""+ Fields.CS_ad4+"" ""+ Fields.CS_ad5+"" ""+ Fields.CS_ad6+"" ""+ Fields.CS_ad7"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.502R), Telerik.Reporting.Drawing.Unit.Cm(4.474R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.176R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Name = "Angsana New"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.CS_Phone"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.502R), Telerik.Reporting.Drawing.Unit.Cm(3.674R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.185R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Name = "Angsana New"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.CS_Name"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.202R), Telerik.Reporting.Drawing.Unit.Cm(4.074R))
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
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.202R), Telerik.Reporting.Drawing.Unit.Cm(4.474R))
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
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.202R), Telerik.Reporting.Drawing.Unit.Cm(3.674R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.085R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "Angsana New"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "ชื่อ :"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(2.968R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T_Thai_Bath, Me.TextBox45, Me.TextBox41, Me.Lbl_EM_RCV_Money, Me.Lbl_EM_Pay, Me.Txt_T_GFS_PriceCycle, Me.TextBox7, Me.TextBox8, Me.Txt_EM_Name_Money, Me.Txt_Total_Price, Me.TextBox9})
        Me.reportFooter.Name = "reportFooter"
        '
        'T_Thai_Bath
        '
        Me.T_Thai_Bath.CanGrow = True
        Me.T_Thai_Bath.Culture = New System.Globalization.CultureInfo("en")
        Me.T_Thai_Bath.Format = "{0:N2}"
        Me.T_Thai_Bath.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.255R), Telerik.Reporting.Drawing.Unit.Cm(0.195R))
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
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.894R), Telerik.Reporting.Drawing.Unit.Cm(1.814R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.594R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Name = "Angsana New"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.StyleName = "Data"
        Me.TextBox45.Value = "= Fields.Pay_DateTH"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.894R), Telerik.Reporting.Drawing.Unit.Cm(1.414R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.594R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Name = "Angsana New"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "= ""( "" + Fields.Pay_EM_Money+"" )"""
        '
        'Lbl_EM_RCV_Money
        '
        Me.Lbl_EM_RCV_Money.CanGrow = True
        Me.Lbl_EM_RCV_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.464R), Telerik.Reporting.Drawing.Unit.Cm(0.916R))
        Me.Lbl_EM_RCV_Money.Name = "Lbl_EM_RCV_Money"
        Me.Lbl_EM_RCV_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.Lbl_EM_RCV_Money.Style.Color = System.Drawing.Color.Black
        Me.Lbl_EM_RCV_Money.Style.Font.Bold = False
        Me.Lbl_EM_RCV_Money.Style.Font.Name = "Angsana New"
        Me.Lbl_EM_RCV_Money.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Lbl_EM_RCV_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_EM_RCV_Money.StyleName = "Data"
        Me.Lbl_EM_RCV_Money.Value = "ผู้รับเงิน"
        '
        'Lbl_EM_Pay
        '
        Me.Lbl_EM_Pay.CanGrow = True
        Me.Lbl_EM_Pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.209R), Telerik.Reporting.Drawing.Unit.Cm(0.995R))
        Me.Lbl_EM_Pay.Name = "Lbl_EM_Pay"
        Me.Lbl_EM_Pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.855R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.Lbl_EM_Pay.Style.Color = System.Drawing.Color.Black
        Me.Lbl_EM_Pay.Style.Font.Bold = False
        Me.Lbl_EM_Pay.Style.Font.Name = "Angsana New"
        Me.Lbl_EM_Pay.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Lbl_EM_Pay.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_EM_Pay.StyleName = "Data"
        Me.Lbl_EM_Pay.Value = "รวมยอดคงเหลือ :"
        '
        'Txt_T_GFS_PriceCycle
        '
        Me.Txt_T_GFS_PriceCycle.CanGrow = True
        Me.Txt_T_GFS_PriceCycle.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_GFS_PriceCycle.Format = "{0:N2}"
        Me.Txt_T_GFS_PriceCycle.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.064R), Telerik.Reporting.Drawing.Unit.Cm(0.995R))
        Me.Txt_T_GFS_PriceCycle.Name = "Txt_T_GFS_PriceCycle"
        Me.Txt_T_GFS_PriceCycle.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.Txt_T_GFS_PriceCycle.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_GFS_PriceCycle.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_GFS_PriceCycle.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_GFS_PriceCycle.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_GFS_PriceCycle.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_GFS_PriceCycle.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_T_GFS_PriceCycle.Style.Color = System.Drawing.Color.Black
        Me.Txt_T_GFS_PriceCycle.Style.Font.Bold = True
        Me.Txt_T_GFS_PriceCycle.Style.Font.Name = "Angsana New"
        Me.Txt_T_GFS_PriceCycle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_T_GFS_PriceCycle.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_T_GFS_PriceCycle.StyleName = "Data"
        Me.Txt_T_GFS_PriceCycle.Value = "0.00"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.064R), Telerik.Reporting.Drawing.Unit.Cm(0.995R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Name = "Angsana New"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "บาท"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.209R), Telerik.Reporting.Drawing.Unit.Cm(0.195R))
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
        'Txt_EM_Name_Money
        '
        Me.Txt_EM_Name_Money.CanGrow = True
        Me.Txt_EM_Name_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.164R), Telerik.Reporting.Drawing.Unit.Cm(0.895R))
        Me.Txt_EM_Name_Money.Name = "Txt_EM_Name_Money"
        Me.Txt_EM_Name_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.225R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.Txt_EM_Name_Money.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_EM_Name_Money.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_EM_Name_Money.Style.Color = System.Drawing.Color.Black
        Me.Txt_EM_Name_Money.Style.Font.Name = "Angsana New"
        Me.Txt_EM_Name_Money.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_EM_Name_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_EM_Name_Money.StyleName = "Data"
        Me.Txt_EM_Name_Money.Value = ""
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.CanGrow = True
        Me.Txt_Total_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Price.Format = "{0:N2}"
        Me.Txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.429R), Telerik.Reporting.Drawing.Unit.Cm(0.068R))
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.247R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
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
        Me.Txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Price.StyleName = "Data"
        Me.Txt_Total_Price.Value = "= SUM(Fields.GFS_TPriceCycle)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.829R), Telerik.Reporting.Drawing.Unit.Cm(0.065R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.627R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Angsana New"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "รวมสุทธิ :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.p_IDDataTextBox, Me.TextBox28, Me.TextBox65, Me.TextBox71, Me.TextBox69, Me.TextBox67})
        Me.detail.Name = "detail"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox40.Format = "{0:N2}"
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.96R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.968R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "ชำระค่างวด"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.p_IDDataTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.p_IDDataTextBox.Value = "= Fields.GFS_Cycle"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.361R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.599R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Name = "Tahoma"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "= ""  ""+ Fields.GFS_CycleDateTH"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox65.Format = "{0:N2}"
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.429R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.247R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Bold = True
        Me.TextBox65.Style.Font.Name = "Tahoma"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.StyleName = "Data"
        Me.TextBox65.Value = "= Fields.GFS_TPriceCycle"
        '
        'TextBox71
        '
        Me.TextBox71.CanGrow = True
        Me.TextBox71.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox71.Format = "{0:N2}"
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.929R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox71.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox71.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox71.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox71.Style.Color = System.Drawing.Color.Black
        Me.TextBox71.Style.Font.Name = "Tahoma"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.StyleName = "Data"
        Me.TextBox71.Value = "= Fields.GFS_Bath_Flo1"
        '
        'TextBox69
        '
        Me.TextBox69.CanGrow = True
        Me.TextBox69.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox69.Format = "{0:N2}"
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.429R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox69.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox69.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox69.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Name = "Tahoma"
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.StyleName = "Data"
        Me.TextBox69.Value = "= Fields.GFS_Bath_Chage"
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = True
        Me.TextBox67.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox67.Format = "{0:N2}"
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.929R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox67.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox67.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox67.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Name = "Tahoma"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.StyleName = "Data"
        Me.TextBox67.Value = "= Fields.GFS_Date_Over"
        '
        'Print_Preview_Gu_RECEIPT_A5
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Gu_RECEIPT_A5"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.894R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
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
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill_TH As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents T_Thai_Bath As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_EM_RCV_Money As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_EM_Pay As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_GFS_PriceCycle As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_EM_Name_Money As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
End Class
